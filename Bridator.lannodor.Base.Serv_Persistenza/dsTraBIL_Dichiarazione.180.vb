' Exposes one record of the BIL_301 table as typed properties on a nested row class inside a
' partial typed DataSet. Every property follows the same round trip. The getter reads the raw cell
' through the DataRow indexer, keyed by a column object taken from dtBIL_301, and hands it with
' that column's name to a typed GetField helper in DataRowBase. The setter passes the cell, the
' new value and the same name to SetField. The row holds no state of its own; every read and write
' goes to the table row that dtBIL_301 describes.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "    classe _BIL_301Row"

    Partial Public Class _BIL_301Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase



        ''' <summary>
        ''' Filler21 is the only Short property in the class; every other field is a String.
        ''' Changing its type means swapping GetFieldShort for another helper and keeping the
        ''' column's DataType in line with it.
        ''' </summary>
        Public Property Filler21() As Short
            Get
                ' Me(column) returns the cell as Object through the DataRow indexer. The Short
                ' conversion, and whatever happens for a DBNull cell, is up to GetFieldShort, not
                ' this getter.
                Return MyBase.GetFieldShort(Me(Me.dtBIL_301.Filler21Column), Me.dtBIL_301.Filler21Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The cell and bridator column name are passed as two separate arguments, and both
                ' must refer to the same column. When copying this pattern for a new field,
                ' change both references, or the value lands in one column while the other
                ' name is reported.
                Me.SetField(Me(Me.dtBIL_301.Filler21Column), value, Me.dtBIL_301.Filler21Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Escludi_NI is the first of five exclusion flags, with the suffixes NI, VA, VP, AA and
        ''' AI. Each flag is bound to its own column, so setting one never changes the others.
        ''' </summary>
        Public Property Escludi_NI() As String
            Get
                ' MyBase binds this call to the DataRowBase implementation of GetFieldString, so
                ' an override of it in this class would not be used here. The setters instead call
                ' through Me.
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.Escludi_NIColumn), Me.dtBIL_301.Escludi_NIColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The name argument travels with the cell so the base helper can name the column
                ' in its own handling. Keep it on the same column as the indexer.
                Me.SetField(Me(Me.dtBIL_301.Escludi_NIColumn), value, Me.dtBIL_301.Escludi_NIColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Same read and write shape as Escludi_NI, bound to Escludi_VAColumn. No value is
        ''' validated here, so any string, including an empty one, is stored as given.
        ''' </summary>
        Public Property Escludi_VA() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.Escludi_VAColumn), Me.dtBIL_301.Escludi_VAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_301.Escludi_VAColumn), value, Me.dtBIL_301.Escludi_VAColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Escludi_VP has its own column, and no rule here ties it to the other exclusion flags.
        ''' </summary>
        Public Property Escludi_VP() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.Escludi_VPColumn), Me.dtBIL_301.Escludi_VPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_301.Escludi_VPColumn), value, Me.dtBIL_301.Escludi_VPColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Escludi_AA, like the other flags, is typed String rather than Boolean. Callers must
        ''' agree on the text that means "excluded".
        ''' </summary>
        Public Property Escludi_AA() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.Escludi_AAColumn), Me.dtBIL_301.Escludi_AAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_301.Escludi_AAColumn), value, Me.dtBIL_301.Escludi_AAColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Escludi_AI is the last exclusion flag. The test-company marker at the end of the class
        ''' uses the same String-flag convention.
        ''' </summary>
        Public Property Escludi_AI() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.Escludi_AIColumn), Me.dtBIL_301.Escludi_AIColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_301.Escludi_AIColumn), value, Me.dtBIL_301.Escludi_AIColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The approval date is held as a String, not a Date, so bridator format is whatever the
        ''' caller writes. Nothing in this property parses or checks it, and readers must expect
        ''' the same text layout the writer used.
        ''' </summary>
        Public Property DataApproBil() As String
            Get
                ' The getter returns the stored text unchanged, with no date parsing, so a
                ' malformed date only shows up in the code that later interprets it.
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.DataApproBilColumn), Me.dtBIL_301.DataApproBilColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Any string is accepted here, including one that is not a date.
                Me.SetField(Me(Me.dtBIL_301.DataApproBilColumn), value, Me.dtBIL_301.DataApproBilColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Qualifica is free text held in its own column, with no list of allowed values in this
        ''' class.
        ''' </summary>
        Public Property Qualifica() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.QualificaColumn), Me.dtBIL_301.QualificaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_301.QualificaColumn), value, Me.dtBIL_301.QualificaColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Filler22 is a String while Filler21 is a Short. Don't assume that the filler columns
        ''' share a type when adding another one.
        ''' </summary>
        Public Property Filler22() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.Filler22Column), Me.dtBIL_301.Filler22Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_301.Filler22Column), value, Me.dtBIL_301.Filler22Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The currency code is stored as plain text and is not checked against any list of codes
        ''' here.
        ''' </summary>
        Public Property CodiceValuta() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.CodiceValutaColumn), Me.dtBIL_301.CodiceValutaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_301.CodiceValutaColumn), value, Me.dtBIL_301.CodiceValutaColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Five numbered groups follow, from 1 to 5, each made of a surname, a first name and a
        ''' code (Cogn, Nome, CodAna). Every group is three separate columns, not a collection.
        ''' Nothing here requires lower-numbered groups to be filled first, so group 3 can hold data
        ''' while group 1 is empty.
        ''' </summary>
        Public Property CognColleLiqui1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.CognColleLiqui1Column), Me.dtBIL_301.CognColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_301.CognColleLiqui1Column), value, Me.dtBIL_301.CognColleLiqui1Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' This name belongs to group 1. It is separate from the surname column, so each half can
        ''' be set without the other.
        ''' </summary>
        Public Property NomeColleLiqui1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.NomeColleLiqui1Column), Me.dtBIL_301.NomeColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_301.NomeColleLiqui1Column), value, Me.dtBIL_301.NomeColleLiqui1Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The code is a String, so the text is kept exactly as written, with no numeric
        ''' conversion.
        ''' </summary>
        Public Property CodAnaColleLiqui1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.CodAnaColleLiqui1Column), Me.dtBIL_301.CodAnaColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_301.CodAnaColleLiqui1Column), value, Me.dtBIL_301.CodAnaColleLiqui1Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Group 2 repeats group 1's pattern on the columns that end in 2. A copy-paste slip that
        ''' leaves a 1 in either reference would read or write group 1 instead.
        ''' </summary>
        Public Property CognColleLiqui2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.CognColleLiqui2Column), Me.dtBIL_301.CognColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_301.CognColleLiqui2Column), value, Me.dtBIL_301.CognColleLiqui2Column.ColumnName)
            End Set
        End Property


        Public Property NomeColleLiqui2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.NomeColleLiqui2Column), Me.dtBIL_301.NomeColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_301.NomeColleLiqui2Column), value, Me.dtBIL_301.NomeColleLiqui2Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Group 2's code column. As in group 1, nothing checks that it matches the names stored
        ''' next to it.
        ''' </summary>
        Public Property CodAnaColleLiqui2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.CodAnaColleLiqui2Column), Me.dtBIL_301.CodAnaColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_301.CodAnaColleLiqui2Column), value, Me.dtBIL_301.CodAnaColleLiqui2Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Group 3 repeats the pattern with the suffix 3 in both the indexer and the name argument.
        ''' </summary>
        Public Property CognColleLiqui3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.CognColleLiqui3Column), Me.dtBIL_301.CognColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_301.CognColleLiqui3Column), value, Me.dtBIL_301.CognColleLiqui3Column.ColumnName)
            End Set
        End Property


        Public Property NomeColleLiqui3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.NomeColleLiqui3Column), Me.dtBIL_301.NomeColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_301.NomeColleLiqui3Column), value, Me.dtBIL_301.NomeColleLiqui3Column.ColumnName)
            End Set
        End Property


        Public Property CodAnaColleLiqui3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.CodAnaColleLiqui3Column), Me.dtBIL_301.CodAnaColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_301.CodAnaColleLiqui3Column), value, Me.dtBIL_301.CodAnaColleLiqui3Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Group 4 repeats the pattern with the suffix 4.
        ''' </summary>
        Public Property CognColleLiqui4() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.CognColleLiqui4Column), Me.dtBIL_301.CognColleLiqui4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_301.CognColleLiqui4Column), value, Me.dtBIL_301.CognColleLiqui4Column.ColumnName)
            End Set
        End Property


        Public Property NomeColleLiqui4() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.NomeColleLiqui4Column), Me.dtBIL_301.NomeColleLiqui4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_301.NomeColleLiqui4Column), value, Me.dtBIL_301.NomeColleLiqui4Column.ColumnName)
            End Set
        End Property


        Public Property CodAnaColleLiqui4() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.CodAnaColleLiqui4Column), Me.dtBIL_301.CodAnaColleLiqui4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_301.CodAnaColleLiqui4Column), value, Me.dtBIL_301.CodAnaColleLiqui4Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Group 5 is the highest slot. Adding a sixth needs three new properties here and three
        ''' matching columns on dtBIL_301.
        ''' </summary>
        Public Property CognColleLiqui5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.CognColleLiqui5Column), Me.dtBIL_301.CognColleLiqui5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_301.CognColleLiqui5Column), value, Me.dtBIL_301.CognColleLiqui5Column.ColumnName)
            End Set
        End Property


        Public Property NomeColleLiqui5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.NomeColleLiqui5Column), Me.dtBIL_301.NomeColleLiqui5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_301.NomeColleLiqui5Column), value, Me.dtBIL_301.NomeColleLiqui5Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' This is the last field of the liquidator groups. The test-company marker that follows is
        ''' independent of them.
        ''' </summary>
        Public Property CodAnaColleLiqui5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.CodAnaColleLiqui5Column), Me.dtBIL_301.CodAnaColleLiqui5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_301.CodAnaColleLiqui5Column), value, Me.dtBIL_301.CodAnaColleLiqui5Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The test-company marker is a String like the exclusion flags, so bridator meaning depends
        ''' on the text callers agree to write, not on a Boolean type.
        ''' </summary>
        Public Property AziendaDiProva() As String
            Get
                ' The raw cell goes to GetFieldString just as for the exclusion flags, so a caller
                ' testing this marker must compare against the exact text the writer stored.
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.AziendaDiProvaColumn), Me.dtBIL_301.AziendaDiProvaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The text is written unchanged, and no allowed values are enforced here.
                Me.SetField(Me(Me.dtBIL_301.AziendaDiProvaColumn), value, Me.dtBIL_301.AziendaDiProvaColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region


End Class
