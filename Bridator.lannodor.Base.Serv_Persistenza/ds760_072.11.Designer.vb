Option Strict Off
Option Explicit On


Partial Public Class ds760_072
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_072Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Overloads Property F122_ROLRes() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F122_ROLResColumn), Me.dt760_072.F122_ROLResColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_072.F122_ROLResColumn), value, Me.dt760_072.F122_ROLResColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property F122_ROLRes(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F122_ROLResColumn), Me.dt760_072.F122_ROLResColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Overloads Property F122_IntPass() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F122_IntPassColumn), Me.dt760_072.F122_IntPassColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_072.F122_IntPassColumn), value, Me.dt760_072.F122_IntPassColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property F122_IntPass(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F122_IntPassColumn), Me.dt760_072.F122_IntPassColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Overloads Property F122_IntPassDed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F122_IntPassDedColumn), Me.dt760_072.F122_IntPassDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_072.F122_IntPassDedColumn), value, Me.dt760_072.F122_IntPassDedColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property F122_IntPassDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F122_IntPassDedColumn), Me.dt760_072.F122_IntPassDedColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Overloads Property F122_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F122_EccColumn), Me.dt760_072.F122_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_072.F122_EccColumn), value, Me.dt760_072.F122_EccColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property F122_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F122_EccColumn), Me.dt760_072.F122_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumModECred() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_072.NumModECredColumn), Me.dt760_072.NumModECredColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_072.NumModECredColumn), value, Me.dt760_072.NumModECredColumn.ColumnName)
            End Set
        End Property

        Public Property NumModStrumFin() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_072.NumModStrumFinColumn), Me.dt760_072.NumModStrumFinColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_072.NumModStrumFinColumn), value, Me.dt760_072.NumModStrumFinColumn.ColumnName)
            End Set
        End Property

        Public Overloads Property MaggIVATot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.MaggIVATotColumn), Me.dt760_072.MaggIVATotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_072.MaggIVATotColumn), value, Me.dt760_072.MaggIVATotColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property MaggIVATot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.MaggIVATotColumn), Me.dt760_072.MaggIVATotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property MaggIVAPar() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.MaggIVAParColumn), Me.dt760_072.MaggIVAParColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_072.MaggIVAParColumn), value, Me.dt760_072.MaggIVAParColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property MaggIVAPar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.MaggIVAParColumn), Me.dt760_072.MaggIVAParColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property ReddAgriturismo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddAgriturismoColumn), Me.dt760_072.ReddAgriturismoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_072.ReddAgriturismoColumn), value, Me.dt760_072.ReddAgriturismoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ReddAgriturismo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddAgriturismoColumn), Me.dt760_072.ReddAgriturismoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AttAgr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.AttAgrColumn), Me.dt760_072.AttAgrColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_072.AttAgrColumn), value, Me.dt760_072.AttAgrColumn.ColumnName)
            End Set
        End Property

        Public Property AttEnoEleo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.AttEnoEleoColumn), Me.dt760_072.AttEnoEleoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_072.AttEnoEleoColumn), value, Me.dt760_072.AttEnoEleoColumn.ColumnName)
            End Set
        End Property

        Public Property AssFisc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.AssFiscColumn), Me.dt760_072.AssFiscColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_072.AssFiscColumn), value, Me.dt760_072.AssFiscColumn.ColumnName)
            End Set
        End Property

        Public Overloads Property TotOnPas() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TotOnPasColumn), Me.dt760_072.TotOnPasColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_072.TotOnPasColumn), value, Me.dt760_072.TotOnPasColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TotOnPas(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TotOnPasColumn), Me.dt760_072.TotOnPasColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property TotRicComp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TotRicCompColumn), Me.dt760_072.TotRicCompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_072.TotRicCompColumn), value, Me.dt760_072.TotRicCompColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TotRicComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TotRicCompColumn), Me.dt760_072.TotRicCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property TotRicNoTas() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TotRicNoTasColumn), Me.dt760_072.TotRicNoTasColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_072.TotRicNoTasColumn), value, Me.dt760_072.TotRicNoTasColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TotRicNoTas(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TotRicNoTasColumn), Me.dt760_072.TotRicNoTasColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property RappDed() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.RappDedColumn), Me.dt760_072.RappDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_072.RappDedColumn), value, Me.dt760_072.RappDedColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property RappDed(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.RappDedColumn), Me.dt760_072.RappDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property TotOnPasDed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TotOnPasDedColumn), Me.dt760_072.TotOnPasDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_072.TotOnPasDedColumn), value, Me.dt760_072.TotOnPasDedColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TotOnPasDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TotOnPasDedColumn), Me.dt760_072.TotOnPasDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property TotOnPasInd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TotOnPasIndColumn), Me.dt760_072.TotOnPasIndColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_072.TotOnPasIndColumn), value, Me.dt760_072.TotOnPasIndColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TotOnPasInd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TotOnPasIndColumn), Me.dt760_072.TotOnPasIndColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpEccQuoDed_Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_072.SpEccQuoDed_FlagColumn), Me.dt760_072.SpEccQuoDed_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_072.SpEccQuoDed_FlagColumn), value, Me.dt760_072.SpEccQuoDed_FlagColumn.ColumnName)
            End Set
        End Property

        Public Property VarAumCod27() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarAumCod27Column), Me.dt760_072.VarAumCod27Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_072.VarAumCod27Column), value, Me.dt760_072.VarAumCod27Column.ColumnName)
            End Set
        End Property

        Public Overloads Property VarAumVal27() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal27Column), Me.dt760_072.VarAumVal27Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_072.VarAumVal27Column), value, Me.dt760_072.VarAumVal27Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property VarAumVal27(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal27Column), Me.dt760_072.VarAumVal27Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod61() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarAumCod61Column), Me.dt760_072.VarAumCod61Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_072.VarAumCod61Column), value, Me.dt760_072.VarAumCod61Column.ColumnName)
            End Set
        End Property

    End Class

End Class
