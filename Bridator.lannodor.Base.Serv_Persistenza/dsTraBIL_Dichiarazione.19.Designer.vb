Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property RiepAltreAVI14() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreAVI14Column), dtBIL_006.RiepAltreAVI14Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dtBIL_006.RiepAltreAVI14Column), value, dtBIL_006.RiepAltreAVI14Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreAVI14(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreAVI14Column), dtBIL_006.RiepAltreAVI14Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RiepAltreIAVI14() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAVI14Column), dtBIL_006.RiepAltreIAVI14Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dtBIL_006.RiepAltreIAVI14Column), value, dtBIL_006.RiepAltreIAVI14Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIAVI14(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAVI14Column), dtBIL_006.RiepAltreIAVI14Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RiepAltreIIAVI14() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAVI14Column), dtBIL_006.RiepAltreIIAVI14Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dtBIL_006.RiepAltreIIAVI14Column), value, dtBIL_006.RiepAltreIIAVI14Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIIAVI14(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAVI14Column), dtBIL_006.RiepAltreIIAVI14Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RiepAltreIIIAVI14() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAVI14Column), dtBIL_006.RiepAltreIIIAVI14Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dtBIL_006.RiepAltreIIIAVI14Column), value, dtBIL_006.RiepAltreIIIAVI14Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIIIAVI14(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAVI14Column), dtBIL_006.RiepAltreIIIAVI14Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property OrigineAVII() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_006.OrigineAVIIColumn), dtBIL_006.OrigineAVIIColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_006.OrigineAVIIColumn), value, dtBIL_006.OrigineAVIIColumn.ColumnName)
            End Set
        End Property

        Public Property PossibAVII() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_006.PossibAVIIColumn), dtBIL_006.PossibAVIIColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_006.PossibAVIIColumn), value, dtBIL_006.PossibAVIIColumn.ColumnName)
            End Set
        End Property

        Public Property QuotaAVII() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.QuotaAVIIColumn), dtBIL_006.QuotaAVIIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dtBIL_006.QuotaAVIIColumn), value, dtBIL_006.QuotaAVIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property QuotaAVII(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.QuotaAVIIColumn), dtBIL_006.QuotaAVIIColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RiepCopPerdAVII() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdAVIIColumn), dtBIL_006.RiepCopPerdAVIIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dtBIL_006.RiepCopPerdAVIIColumn), value, dtBIL_006.RiepCopPerdAVIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdAVII(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdAVIIColumn), dtBIL_006.RiepCopPerdAVIIColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RiepCopPerdIAVII() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIAVIIColumn), dtBIL_006.RiepCopPerdIAVIIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dtBIL_006.RiepCopPerdIAVIIColumn), value, dtBIL_006.RiepCopPerdIAVIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIAVII(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIAVIIColumn), dtBIL_006.RiepCopPerdIAVIIColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RiepCopPerdIIAVII() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIAVIIColumn), dtBIL_006.RiepCopPerdIIAVIIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dtBIL_006.RiepCopPerdIIAVIIColumn), value, dtBIL_006.RiepCopPerdIIAVIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIIAVII(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIAVIIColumn), dtBIL_006.RiepCopPerdIIAVIIColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RiepCopPerdIIIAVII() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIIAVIIColumn), dtBIL_006.RiepCopPerdIIIAVIIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dtBIL_006.RiepCopPerdIIIAVIIColumn), value, dtBIL_006.RiepCopPerdIIIAVIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIIIAVII(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIIAVIIColumn), dtBIL_006.RiepCopPerdIIIAVIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RiepAltreAVII() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreAVIIColumn), dtBIL_006.RiepAltreAVIIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dtBIL_006.RiepAltreAVIIColumn), value, dtBIL_006.RiepAltreAVIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreAVII(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreAVIIColumn), dtBIL_006.RiepAltreAVIIColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RiepAltreIAVII() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAVIIColumn), dtBIL_006.RiepAltreIAVIIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dtBIL_006.RiepAltreIAVIIColumn), value, dtBIL_006.RiepAltreIAVIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIAVII(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAVIIColumn), dtBIL_006.RiepAltreIAVIIColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RiepAltreIIAVII() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAVIIColumn), dtBIL_006.RiepAltreIIAVIIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dtBIL_006.RiepAltreIIAVIIColumn), value, dtBIL_006.RiepAltreIIAVIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIIAVII(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAVIIColumn), dtBIL_006.RiepAltreIIAVIIColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RiepAltreIIIAVII() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAVIIColumn), dtBIL_006.RiepAltreIIIAVIIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dtBIL_006.RiepAltreIIIAVIIColumn), value, dtBIL_006.RiepAltreIIIAVIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIIIAVII(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAVIIColumn), dtBIL_006.RiepAltreIIIAVIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImportoAVIII() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.ImportoAVIIIColumn), dtBIL_006.ImportoAVIIIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dtBIL_006.ImportoAVIIIColumn), value, dtBIL_006.ImportoAVIIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImportoAVIII(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.ImportoAVIIIColumn), dtBIL_006.ImportoAVIIIColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property OrigineAVIII() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_006.OrigineAVIIIColumn), dtBIL_006.OrigineAVIIIColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_006.OrigineAVIIIColumn), value, dtBIL_006.OrigineAVIIIColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
