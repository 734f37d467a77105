Option Strict Off
Option Explicit On

Partial Public Class ds760_023
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_023Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_023 As _760_023DataTable

        Public Property Q9ImponNetto() As Long
            Get
                Return CType(Me(Me.dt760_023.Q9ImponNettoColumn),Long)
            End Get
            Set(ByVal value As Long)
                Me(Me.dt760_023.Q9ImponNettoColumn) = value
            End Set
        End Property

        Public ReadOnly Property Q9ImponNetto(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q9ImponNettoColumn), _
                    Me.dt760_023.Q9ImponNettoColumn.ColumnName, _
                    bolNegative)
            End Get
        End Property

        Public Property Q9Imposta() As Long
            Get
                Return CType(Me(Me.dt760_023.Q9ImpostaColumn), Long)
            End Get
            Set(ByVal value As Long)
                Me(Me.dt760_023.Q9ImpostaColumn) = value
            End Set
        End Property

        Public ReadOnly Property Q9Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q9ImpostaColumn), _
                    Me.dt760_023.Q9ImpostaColumn.ColumnName, _
                    bolNegative)
            End Get
        End Property

        Public Property Q9NumRate() As Short
            Get
                Return CType(Me(Me.dt760_023.Q9NumRateColumn), Short)
            End Get
            Set(ByVal value As Short)
                Me(Me.dt760_023.Q9NumRateColumn) = value
            End Set
        End Property

        Public Property Q9RataAnn() As Long
            Get
                Return CType(Me(Me.dt760_023.Q9RataAnnColumn), Long)
            End Get
            Set(ByVal value As Long)
                Me(Me.dt760_023.Q9RataAnnColumn) = value
            End Set
        End Property

        Public ReadOnly Property Q9RataAnn(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q9RataAnnColumn), _
                    Me.dt760_023.Q9RataAnnColumn.ColumnName, _
                    bolNegative)
            End Get
        End Property

        Public Property Q9IIRata() As Decimal
            Get
                Return CType(Me(Me.dt760_023.Q9IIRataColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.dt760_023.Q9IIRataColumn) = value
            End Set
        End Property

        Public ReadOnly Property Q9IIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_023.Q9IIRataColumn), _
                    Me.dt760_023.Q9IIRataColumn.ColumnName, _
                    bolNegative)
            End Get
        End Property

        Public Property Q9IIRataInt() As Decimal
            Get
                Return CType(Me(Me.dt760_023.Q9IIRataIntColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.dt760_023.Q9IIRataIntColumn) = value
            End Set
        End Property

        Public ReadOnly Property Q9IIRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_023.Q9IIRataIntColumn), _
                    Me.dt760_023.Q9IIRataIntColumn.ColumnName, _
                    bolNegative)
            End Get
        End Property

        Public Property Q9IIRataTot() As Decimal
            Get
                Return CType(Me(Me.dt760_023.Q9IIRataTotColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.dt760_023.Q9IIRataTotColumn) = value
            End Set
        End Property

        Public ReadOnly Property Q9IIRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_023.Q9IIRataTotColumn), _
                    Me.dt760_023.Q9IIRataTotColumn.ColumnName, _
                    bolNegative)
            End Get
        End Property

        Public Property Q9IIIRata() As Decimal
            Get
                Return CType(Me(Me.dt760_023.Q9IIIRataColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.dt760_023.Q9IIIRataColumn) = value
            End Set
        End Property

        Public ReadOnly Property Q9IIIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_023.Q9IIIRataColumn), _
                    Me.dt760_023.Q9IIIRataColumn.ColumnName, _
                    bolNegative)
            End Get
        End Property

        Public Property Q9IIIRataInt() As Decimal
            Get
                Return CType(Me(Me.dt760_023.Q9IIIRataIntColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.dt760_023.Q9IIIRataIntColumn) = value
            End Set
        End Property

        Public ReadOnly Property Q9IIIRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_023.Q9IIIRataIntColumn), _
                    Me.dt760_023.Q9IIIRataIntColumn.ColumnName, _
                    bolNegative)
            End Get
        End Property

        Public Property Q9IIIRataTot() As Decimal
            Get
                Return CType(Me(Me.dt760_023.Q9IIIRataTotColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.dt760_023.Q9IIIRataTotColumn) = value
            End Set
        End Property

        Public ReadOnly Property Q9IIIRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_023.Q9IIIRataTotColumn), _
                    Me.dt760_023.Q9IIIRataTotColumn.ColumnName, _
                    bolNegative)
            End Get
        End Property

        Public Property Q9IVRata() As Decimal
            Get
                Return CType(Me(Me.dt760_023.Q9IVRataColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.dt760_023.Q9IVRataColumn) = value
            End Set
        End Property

        Public ReadOnly Property Q9IVRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_023.Q9IVRataColumn), _
                    Me.dt760_023.Q9IVRataColumn.ColumnName, _
                    bolNegative)
            End Get
        End Property

        Public Property Q9IVRataInt() As Decimal
            Get
                Return CType(Me(Me.dt760_023.Q9IVRataIntColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.dt760_023.Q9IVRataIntColumn) = value
            End Set
        End Property

        Public ReadOnly Property Q9IVRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_023.Q9IVRataIntColumn), _
                    Me.dt760_023.Q9IVRataIntColumn.ColumnName, _
                    bolNegative)
            End Get
        End Property

        Public Property Q9IVRataTot() As Decimal
            Get
                Return CType(Me(Me.dt760_023.Q9IVRataTotColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.dt760_023.Q9IVRataTotColumn) = value
            End Set
        End Property

        Public ReadOnly Property Q9IVRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_023.Q9IVRataTotColumn), _
                    Me.dt760_023.Q9IVRataTotColumn.ColumnName, _
                    bolNegative)
            End Get
        End Property

        Public Property Q9VRata() As Decimal
            Get
                Return CType(Me(Me.dt760_023.Q9VRataColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.dt760_023.Q9VRataColumn) = value
            End Set
        End Property

        Public ReadOnly Property Q9VRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_023.Q9VRataColumn), _
                    Me.dt760_023.Q9VRataColumn.ColumnName, _
                    bolNegative)
            End Get
        End Property

        Public Property Q9VRataInt() As Decimal
            Get
                Return CType(Me(Me.dt760_023.Q9VRataIntColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.dt760_023.Q9VRataIntColumn) = value
            End Set
        End Property

        Public ReadOnly Property Q9VRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_023.Q9VRataIntColumn), _
                    Me.dt760_023.Q9VRataIntColumn.ColumnName, _
                    bolNegative)
            End Get
        End Property

        Public Property Q9VRataTot() As Decimal
            Get
                Return CType(Me(Me.dt760_023.Q9VRataTotColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.dt760_023.Q9VRataTotColumn) = value
            End Set
        End Property

        Public ReadOnly Property Q9VRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_023.Q9VRataTotColumn), _
                    Me.dt760_023.Q9VRataTotColumn.ColumnName, _
                    bolNegative)
            End Get
        End Property

        Public Property Q10c1() As Long
            Get
                Return CType(Me(Me.dt760_023.Q10c1Column), Long)
            End Get
            Set(ByVal value As Long)
                Me(Me.dt760_023.Q10c1Column) = value
            End Set
        End Property

        Public ReadOnly Property Q10c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q10c1Column), _
                    Me.dt760_023.Q10c1Column.ColumnName, _
                    bolNegative)
            End Get
        End Property

        Public Property Q10c2() As Long
            Get
                Return CType(Me(Me.dt760_023.Q10c2Column), Long)
            End Get
            Set(ByVal value As Long)
                Me(Me.dt760_023.Q10c2Column) = value
            End Set
        End Property

        Public ReadOnly Property Q10c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q10c2Column), _
                    Me.dt760_023.Q10c2Column.ColumnName, _
                    bolNegative)
            End Get
        End Property

        Public Property NumMod_III() As Short
            Get
                Return CType(Me(Me.dt760_023.NumMod_IIIColumn), Short)
            End Get
            Set(ByVal value As Short)
                Me(Me.dt760_023.NumMod_IIIColumn) = value
            End Set
        End Property

        Public Property Q13c1() As Long
            Get
                Return CType(Me(Me.dt760_023.Q13c1Column), Long)
            End Get
            Set(ByVal value As Long)
                Me(Me.dt760_023.Q13c1Column) = value
            End Set
        End Property

    End Class

End Class
