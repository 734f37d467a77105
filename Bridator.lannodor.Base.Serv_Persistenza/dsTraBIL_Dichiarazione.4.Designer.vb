Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase


    Partial Public Class _BIL_001Row
        Inherits DataRowBase


        Public Property Escludi_NI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.Escludi_NIColumn), Me.dtBIL_001.Escludi_NIColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.Escludi_NIColumn), value, Me.dtBIL_001.Escludi_NIColumn.ColumnName)
            End Set
        End Property

        Public Property Escludi_VA() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.Escludi_VAColumn), Me.dtBIL_001.Escludi_VAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.Escludi_VAColumn), value, Me.dtBIL_001.Escludi_VAColumn.ColumnName)
            End Set
        End Property

        Public Property Escludi_VP() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.Escludi_VPColumn), Me.dtBIL_001.Escludi_VPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.Escludi_VPColumn), value, Me.dtBIL_001.Escludi_VPColumn.ColumnName)
            End Set
        End Property

        Public Property Escludi_AA() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.Escludi_AAColumn), Me.dtBIL_001.Escludi_AAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.Escludi_AAColumn), value, Me.dtBIL_001.Escludi_AAColumn.ColumnName)
            End Set
        End Property

        Public Property Escludi_AI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.Escludi_AIColumn), Me.dtBIL_001.Escludi_AIColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.Escludi_AIColumn), value, Me.dtBIL_001.Escludi_AIColumn.ColumnName)
            End Set
        End Property

        Public Property DataApproBil() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DataApproBilColumn), Me.dtBIL_001.DataApproBilColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.DataApproBilColumn), value, Me.dtBIL_001.DataApproBilColumn.ColumnName)
            End Set
        End Property

        Public Property Qualifica() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.QualificaColumn), Me.dtBIL_001.QualificaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.QualificaColumn), value, Me.dtBIL_001.QualificaColumn.ColumnName)
            End Set
        End Property

        Public Property Filler22() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.Filler22Column), Me.dtBIL_001.Filler22Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.Filler22Column), value, Me.dtBIL_001.Filler22Column.ColumnName)
            End Set
        End Property

        Public Property CodiceValuta() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodiceValutaColumn), Me.dtBIL_001.CodiceValutaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CodiceValutaColumn), value, Me.dtBIL_001.CodiceValutaColumn.ColumnName)
            End Set
        End Property

        Public Property CognColleLiqui1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CognColleLiqui1Column), Me.dtBIL_001.CognColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CognColleLiqui1Column), value, Me.dtBIL_001.CognColleLiqui1Column.ColumnName)
            End Set
        End Property

        Public Property NomeColleLiqui1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.NomeColleLiqui1Column), Me.dtBIL_001.NomeColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.NomeColleLiqui1Column), value, Me.dtBIL_001.NomeColleLiqui1Column.ColumnName)
            End Set
        End Property

        Public Property CodAnaColleLiqui1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodAnaColleLiqui1Column), Me.dtBIL_001.CodAnaColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CodAnaColleLiqui1Column), value, Me.dtBIL_001.CodAnaColleLiqui1Column.ColumnName)
            End Set
        End Property

        Public Property CognColleLiqui2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CognColleLiqui2Column), Me.dtBIL_001.CognColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CognColleLiqui2Column), value, Me.dtBIL_001.CognColleLiqui2Column.ColumnName)
            End Set
        End Property

        Public Property NomeColleLiqui2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.NomeColleLiqui2Column), Me.dtBIL_001.NomeColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.NomeColleLiqui2Column), value, Me.dtBIL_001.NomeColleLiqui2Column.ColumnName)
            End Set
        End Property

        Public Property CodAnaColleLiqui2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodAnaColleLiqui2Column), Me.dtBIL_001.CodAnaColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CodAnaColleLiqui2Column), value, Me.dtBIL_001.CodAnaColleLiqui2Column.ColumnName)
            End Set
        End Property


        Public Property CognColleLiqui3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CognColleLiqui3Column), Me.dtBIL_001.CognColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CognColleLiqui3Column), value, Me.dtBIL_001.CognColleLiqui3Column.ColumnName)
            End Set
        End Property

        Public Property NomeColleLiqui3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.NomeColleLiqui3Column), Me.dtBIL_001.NomeColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.NomeColleLiqui3Column), value, Me.dtBIL_001.NomeColleLiqui3Column.ColumnName)
            End Set
        End Property

        Public Property CodAnaColleLiqui3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodAnaColleLiqui3Column), Me.dtBIL_001.CodAnaColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CodAnaColleLiqui3Column), value, Me.dtBIL_001.CodAnaColleLiqui3Column.ColumnName)
            End Set
        End Property

        Public Property CognColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CognColleLiqui4Column), Me.dtBIL_001.CognColleLiqui4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CognColleLiqui4Column), value, Me.dtBIL_001.CognColleLiqui4Column.ColumnName)
            End Set
        End Property

        Public Property NomeColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.NomeColleLiqui4Column), Me.dtBIL_001.NomeColleLiqui4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.NomeColleLiqui4Column), value, Me.dtBIL_001.NomeColleLiqui4Column.ColumnName)
            End Set
        End Property

        Public Property CodAnaColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodAnaColleLiqui4Column), Me.dtBIL_001.CodAnaColleLiqui4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CodAnaColleLiqui4Column), value, Me.dtBIL_001.CodAnaColleLiqui4Column.ColumnName)
            End Set
        End Property

        Public Property CognColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CognColleLiqui5Column), Me.dtBIL_001.CognColleLiqui5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CognColleLiqui5Column), value, Me.dtBIL_001.CognColleLiqui5Column.ColumnName)
            End Set
        End Property

        Public Property NomeColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.NomeColleLiqui5Column), Me.dtBIL_001.NomeColleLiqui5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.NomeColleLiqui5Column), value, Me.dtBIL_001.NomeColleLiqui5Column.ColumnName)
            End Set
        End Property

        Public Property CodAnaColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodAnaColleLiqui5Column), Me.dtBIL_001.CodAnaColleLiqui5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CodAnaColleLiqui5Column), value, Me.dtBIL_001.CodAnaColleLiqui5Column.ColumnName)
            End Set
        End Property

        Public Property AziendaDiProva() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.AziendaDiProvaColumn), Me.dtBIL_001.AziendaDiProvaColumn.ColumnName)


            End Get

            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.AziendaDiProvaColumn), value, Me.dtBIL_001.AziendaDiProvaColumn.ColumnName)
            End Set
        End Property
        Public Property FirmaPDFLiqui01() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.FirmaPDFLiqui01Column), Me.dtBIL_001.FirmaPDFLiqui01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.FirmaPDFLiqui01Column), value, Me.dtBIL_001.FirmaPDFLiqui01Column.ColumnName)
            End Set
        End Property
    End Class
End Class
