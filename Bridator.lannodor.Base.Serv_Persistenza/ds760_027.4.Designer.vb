Option Strict Off
Option Explicit On

Partial Public Class ds760_027
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_027Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property N26DaRG As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26DaRGColumn), Me.dt760_027.N26DaRGColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N26DaRGColumn), value, Me.dt760_027.N26DaRGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N26DaRG(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26DaRGColumn), Me.dt760_027.N26DaRGColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N26DaRD As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26DaRDColumn), Me.dt760_027.N26DaRDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N26DaRDColumn), value, Me.dt760_027.N26DaRDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N26DaRD(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26DaRDColumn), Me.dt760_027.N26DaRDColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N26DaRC As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26DaRCColumn), Me.dt760_027.N26DaRCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N26DaRCColumn), value, Me.dt760_027.N26DaRCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N26DaRC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26DaRCColumn), Me.dt760_027.N26DaRCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N26T As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26TColumn), Me.dt760_027.N26TColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N26TColumn), value, Me.dt760_027.N26TColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N26T(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26TColumn), Me.dt760_027.N26TColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N26DaRS As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26DaRSColumn), Me.dt760_027.N26DaRSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N26DaRSColumn), value, Me.dt760_027.N26DaRSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N26DaRS(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26DaRSColumn), Me.dt760_027.N26DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N26RitNonUt As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26RitNonUtColumn), Me.dt760_027.N26RitNonUtColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N26RitNonUtColumn), value, Me.dt760_027.N26RitNonUtColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N26RitNonUt(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26RitNonUtColumn), Me.dt760_027.N26RitNonUtColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N26 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26Column), Me.dt760_027.N26Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N26Column), value, Me.dt760_027.N26Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N26(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26Column), Me.dt760_027.N26Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N27 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N27Column), Me.dt760_027.N27Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N27Column), value, Me.dt760_027.N27Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N27(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N27Column), Me.dt760_027.N27Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N28 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N28Column), Me.dt760_027.N28Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N28Column), value, Me.dt760_027.N28Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N28(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N28Column), Me.dt760_027.N28Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N29Rip As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N29RipColumn), Me.dt760_027.N29RipColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N29RipColumn), value, Me.dt760_027.N29RipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N29Rip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N29RipColumn), Me.dt760_027.N29RipColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N29 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N29Column), Me.dt760_027.N29Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N29Column), value, Me.dt760_027.N29Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N29(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N29Column), Me.dt760_027.N29Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N30Man As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30ManColumn), Me.dt760_027.N30ManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N30ManColumn), value, Me.dt760_027.N30ManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N30Man(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30ManColumn), Me.dt760_027.N30ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N30DaRF As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30DaRFColumn), Me.dt760_027.N30DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N30DaRFColumn), value, Me.dt760_027.N30DaRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N30DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30DaRFColumn), Me.dt760_027.N30DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N30DaRG As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30DaRGColumn), Me.dt760_027.N30DaRGColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N30DaRGColumn), value, Me.dt760_027.N30DaRGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N30DaRG(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30DaRGColumn), Me.dt760_027.N30DaRGColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N30DaRL As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30DaRLColumn), Me.dt760_027.N30DaRLColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N30DaRLColumn), value, Me.dt760_027.N30DaRLColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N30DaRL(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30DaRLColumn), Me.dt760_027.N30DaRLColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N30DaRH As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30DaRHColumn), Me.dt760_027.N30DaRHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N30DaRHColumn), value, Me.dt760_027.N30DaRHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N30DaRH(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30DaRHColumn), Me.dt760_027.N30DaRHColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N30DaRX As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30DaRXColumn), Me.dt760_027.N30DaRXColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N30DaRXColumn), value, Me.dt760_027.N30DaRXColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N30DaRX(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30DaRXColumn), Me.dt760_027.N30DaRXColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N30 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30Column), Me.dt760_027.N30Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N30Column), value, Me.dt760_027.N30Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N30(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30Column), Me.dt760_027.N30Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N31 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N31Column), Me.dt760_027.N31Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N31Column), value, Me.dt760_027.N31Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N31(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N31Column), Me.dt760_027.N31Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N32 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N32Column), Me.dt760_027.N32Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N32Column), value, Me.dt760_027.N32Column.ColumnName)
            End Set
        End Property

    End Class

End Class
