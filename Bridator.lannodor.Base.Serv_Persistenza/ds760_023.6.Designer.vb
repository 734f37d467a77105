Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_023
    Inherits DataSetBase

    Partial Public Class _760_023Row
        Inherits DataRowBase

        Public Property Q52IIRataTot() As Decimal

            Get
                Return GetFieldDec(Me(dt760_023.Q52IIRataTotColumn), dt760_023.Q52IIRataTotColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_023.Q52IIRataTotColumn), value, dt760_023.Q52IIRataTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q52IIRataTot(ByVal bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me(dt760_023.Q52IIRataTotColumn), dt760_023.Q52IIRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q52IIIRata() As Decimal

            Get
                Return GetFieldDec(Me(dt760_023.Q52IIIRataColumn), dt760_023.Q52IIIRataColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_023.Q52IIIRataColumn), value, dt760_023.Q52IIIRataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q52IIIRata(ByVal bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me(dt760_023.Q52IIIRataColumn), dt760_023.Q52IIIRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q52IIIRataInt() As Decimal

            Get
                Return GetFieldDec(Me(dt760_023.Q52IIIRataIntColumn), dt760_023.Q52IIIRataIntColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_023.Q52IIIRataIntColumn), value, dt760_023.Q52IIIRataIntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q52IIIRataInt(ByVal bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me(dt760_023.Q52IIIRataIntColumn), dt760_023.Q52IIIRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q52IIIRataTot() As Decimal

            Get
                Return GetFieldDec(Me(dt760_023.Q52IIIRataTotColumn), dt760_023.Q52IIIRataTotColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_023.Q52IIIRataTotColumn), value, dt760_023.Q52IIIRataTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q52IIIRataTot(ByVal bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me(dt760_023.Q52IIIRataTotColumn), dt760_023.Q52IIIRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q53c1() As Long

            Get
                Return GetFieldlong(Me(dt760_023.Q53c1Column), dt760_023.Q53c1Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_023.Q53c1Column), value, dt760_023.Q53c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q53c1(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt760_023.Q53c1Column), dt760_023.Q53c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q53c2() As Long

            Get
                Return GetFieldlong(Me(dt760_023.Q53c2Column), dt760_023.Q53c2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_023.Q53c2Column), value, dt760_023.Q53c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q53c2(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt760_023.Q53c2Column), dt760_023.Q53c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q53NoComp() As Long

            Get
                Return GetFieldlong(Me(dt760_023.Q53NoCompColumn), dt760_023.Q53NoCompColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_023.Q53NoCompColumn), value, dt760_023.Q53NoCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q53NoComp(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt760_023.Q53NoCompColumn), dt760_023.Q53NoCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q53c3() As Long

            Get
                Return GetFieldlong(Me(dt760_023.Q53c3Column), dt760_023.Q53c3Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_023.Q53c3Column), value, dt760_023.Q53c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q53c3(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt760_023.Q53c3Column), dt760_023.Q53c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumMod_Q58() As Short

            Get
                Return GetFieldShort(Me(dt760_023.NumMod_Q58Column), dt760_023.NumMod_Q58Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_023.NumMod_Q58Column), value, dt760_023.NumMod_Q58Column.ColumnName)
            End Set
        End Property

        Public Property Q58_Imposta() As Long

            Get
                Return GetFieldlong(Me(dt760_023.Q58_ImpostaColumn), dt760_023.Q58_ImpostaColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_023.Q58_ImpostaColumn), value, dt760_023.Q58_ImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q58_Imposta(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt760_023.Q58_ImpostaColumn), dt760_023.Q58_ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q58_RataI() As Long

            Get
                Return GetFieldlong(Me(dt760_023.Q58_RataIColumn), dt760_023.Q58_RataIColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_023.Q58_RataIColumn), value, dt760_023.Q58_RataIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q58_RataI(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt760_023.Q58_RataIColumn), dt760_023.Q58_RataIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q58_RataII() As Decimal

            Get
                Return GetFieldDec(Me(dt760_023.Q58_RataIIColumn), dt760_023.Q58_RataIIColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_023.Q58_RataIIColumn), value, dt760_023.Q58_RataIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q58_RataII(ByVal bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me(dt760_023.Q58_RataIIColumn), dt760_023.Q58_RataIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q58_RataIII() As Decimal

            Get
                Return GetFieldDec(Me(dt760_023.Q58_RataIIIColumn), dt760_023.Q58_RataIIIColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_023.Q58_RataIIIColumn), value, dt760_023.Q58_RataIIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q58_RataIII(ByVal bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me(dt760_023.Q58_RataIIIColumn), dt760_023.Q58_RataIIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q58_RataI_2() As Long

            Get
                Return GetFieldlong(Me(dt760_023.Q58_RataI_2Column), dt760_023.Q58_RataI_2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_023.Q58_RataI_2Column), value, dt760_023.Q58_RataI_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q58_RataI_2(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt760_023.Q58_RataI_2Column), dt760_023.Q58_RataI_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q58_RataII_2() As Decimal

            Get
                Return GetFieldDec(Me(dt760_023.Q58_RataII_2Column), dt760_023.Q58_RataII_2Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_023.Q58_RataII_2Column), value, dt760_023.Q58_RataII_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q58_RataII_2(ByVal bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me(dt760_023.Q58_RataII_2Column), dt760_023.Q58_RataII_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q58_RataIII_2() As Decimal

            Get
                Return GetFieldDec(Me(dt760_023.Q58_RataIII_2Column), dt760_023.Q58_RataIII_2Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_023.Q58_RataIII_2Column), value, dt760_023.Q58_RataIII_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q58_RataIII_2(ByVal bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me(dt760_023.Q58_RataIII_2Column), dt760_023.Q58_RataIII_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumMod_Q60() As Short

            Get
                Return GetFieldShort(Me(dt760_023.NumMod_Q60Column), dt760_023.NumMod_Q60Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_023.NumMod_Q60Column), value, dt760_023.NumMod_Q60Column.ColumnName)
            End Set
        End Property

        Public Property Q60_Imposta() As Long

            Get
                Return GetFieldlong(Me(dt760_023.Q60_ImpostaColumn), dt760_023.Q60_ImpostaColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_023.Q60_ImpostaColumn), value, dt760_023.Q60_ImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q60_Imposta(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt760_023.Q60_ImpostaColumn), dt760_023.Q60_ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q60_RataI() As Long

            Get
                Return GetFieldlong(Me(dt760_023.Q60_RataIColumn), dt760_023.Q60_RataIColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_023.Q60_RataIColumn), value, dt760_023.Q60_RataIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q60_RataI(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt760_023.Q60_RataIColumn), dt760_023.Q60_RataIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q60_RataII() As Decimal

            Get
                Return GetFieldDec(Me(dt760_023.Q60_RataIIColumn), dt760_023.Q60_RataIIColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_023.Q60_RataIIColumn), value, dt760_023.Q60_RataIIColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
