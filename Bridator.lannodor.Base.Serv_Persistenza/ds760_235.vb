' Defines a typed DataSet with one table named "760_235", a typed table class that builds its
' seventeen columns and a three-column primary key, and a typed row class that reads and writes
' each column through the DataRowBase field helpers. A new instance builds the schema from code in
' InitClass. A deserialized instance rebuilds it from the XML schema text in the serialization
' data, merges it in, and only then calls InitVars to bind the cached table and column fields by
' name. Both Clone overrides call InitVars for the same reason. The table creates rows through
' NewRowFromBuilder, so its rows are _760_235Row objects that cache their typed table.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<DebuggerStepThrough(),  _
 Serializable()>  _
Public Class ds760_235
    Inherits DataSetBase

    ''' <summary>
    ''' Cached typed table, set by InitClass or InitVars; it stays Nothing if a deserialized schema
    ''' holds no table named "760_235".
    ''' </summary>
    Private dt760_235 As _760_235DataTable

    ''' <summary>
    ''' Builds the schema from code, so the table and all its columns exist as soon as construction
    ''' ends.
    ''' </summary>
    Public Sub New()
        MyBase.New

        Me.InitClass
    End Sub

    ''' <summary>
    ''' Deserialization constructor: the schema is restored first and the rows after it, because
    ''' rows can only load into columns that already exist.
    ''' </summary>
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        MyBase.New

        ' The schema arrives as XML text under the "XmlSchema" key; when that entry is Nothing the
        ' schema is built from code instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
            ' The typed table is added before the merge with no columns, since its table-copy
            ' constructor does not call InitClass; Merge then matches it by name and fills this
            ' typed instance rather than adding a plain DataTable.
            If (Not (ds.Tables("760_235")) Is Nothing) Then _
              Tables.Add(New _760_235DataTable(ds.Tables("760_235")))

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, the merge copies the read
            ' schema's columns and constraints into the tables already present here.
            Me.Merge(ds, False, MissingSchemaAction.Add)
            ' InitVars must come after the merge, because only then do the columns it looks up by
            ' name exist.
            Me.InitVars
        Else
            Me.InitClass
        End If
        ' Loads the serialized rows into the tables that the steps above have set up.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached fields by name after a schema arrives from outside InitClass; with no
    ''' "760_235" table the field becomes Nothing and the table's own rebinding is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_235 = CType(Tables("760_235"), _760_235DataTable)
        If (Not (Me.dt760_235) Is Nothing) Then Me.dt760_235.InitVars
    End Sub

    ''' <summary>
    ''' Schema built from code; EnforceConstraints True makes the table's unique key and column
    ''' limits apply as rows are added or changed.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_235"
        Me.EnforceConstraints = True
        Me.dt760_235 = New _760_235DataTable
        Tables.Add(Me.dt760_235)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection itself out of serialization; the schema travels
    ''' as the XML text that the protected constructor reads.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as for Tables; this set defines no relations anyway.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' datatables
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        ' With the single table here, passing GetType(_760_235DataTable) returns it, and any other
        ' type ends the loop and returns Nothing.
        For Each tbl As DataTable In Tables
            ' Only the exact runtime type matches, so a table of a derived type is not
            ' returned when bridator base type is asked for. The first matching table wins.
            If Equals(tbl.GetType, objtype) Then Return tbl
        Next
        'se ho passato un tipo non previsto ritorno Nothing
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, so it can be Nothing after a deserialization whose schema lacked
    ''' the table.
    ''' </summary>
    Public ReadOnly Property _760_235() As _760_235DataTable
        Get
            Return Me.dt760_235
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' The copy's cached field would not point at the copy's own table, so InitVars rebinds it
        ' by name before the copy is returned.
        Dim cln As ds760_235 = CType(MyBase.Clone, ds760_235)
        cln.InitVars
        Return cln
    End Function

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <DebuggerStepThrough()>  _
    Public Class _760_235DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Column objects cached so the column properties and row accessors avoid name lookups;
        ''' InitClass fills them for a new table and InitVars for a copied or merged one.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_MR As DataColumn
        Private dcTotSezII_Est As DataColumn
        Private dcTotSezII_Cap As DataColumn
        Private dcTotSezII_Cre As DataColumn
        Private dcNumSezI_A As DataColumn
        Private dcNumSezI_B As DataColumn
        Private dcNumSezII As DataColumn
        Private dcArt8 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the columns first, then sets the same base properties as the copy constructor
        ''' below.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_235")
            Me.InitClass
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name from the given table; columns arrive later by merge, and InitVars
        ''' must run before the column properties are used or they return Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Each lookup by name gives Nothing for a column the current schema does not have.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_MR = MyBase.Columns("Calc_MR")
            dcTotSezII_Est = MyBase.Columns("TotSezII_Est")
            dcTotSezII_Cap = MyBase.Columns("TotSezII_Cap")
            dcTotSezII_Cre = MyBase.Columns("TotSezII_Cre")
            dcNumSezI_A = MyBase.Columns("NumSezI_A")
            dcNumSezI_B = MyBase.Columns("NumSezI_B")
            dcNumSezII = MyBase.Columns("NumSezII")
            dcArt8 = MyBase.Columns("Art8")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is checked by the DataColumn, so assigning a string of two or more
            ' characters to FLAG is rejected.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" extended property is metadata on the column; the table's primary key itself
            ' is set by the constraint at the end of InitClass.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            ' Calc_MR and the three NumSez columns are Int16, matching the Short row properties;
            ' the TotSezII columns are Int64, matching Long.
            dcCalc_MR = New DataColumn("Calc_MR", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_MR)
            dcTotSezII_Est = New DataColumn("TotSezII_Est", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotSezII_Est)
            dcTotSezII_Cap = New DataColumn("TotSezII_Cap", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotSezII_Cap)
            dcTotSezII_Cre = New DataColumn("TotSezII_Cre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotSezII_Cre)
            dcNumSezI_A = New DataColumn("NumSezI_A", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumSezI_A)
            dcNumSezI_B = New DataColumn("NumSezI_B", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumSezI_B)
            dcNumSezII = New DataColumn("NumSezII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumSezII)
            dcArt8 = New DataColumn("Art8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcArt8.MaxLength = 1
            MyBase.Columns.Add(dcArt8)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = false
            ' Seed 1 and step 1 number new rows 1, 2, 3 in creation order; AllowDBNull False means
            ' the value can never be cleared.
            dcSys_Identity.AutoIncrement = true
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' No default value is given, so a row added without Sys_NumDic set fails with a
            ' null-value error.
            dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(dcSys_NumDic)
            ' With isPrimaryKey True this constraint becomes the table's primary key in the order
            ' ChiavePadre, ChiaveCustom, Sys_NumArc, which FindByKey depends on. Two rows that
            ' match in all three values clash while constraints are enforced, but rows that differ
            ' only in Sys_NumArc, such as "001" and "002", are both accepted.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_235", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, true))
        End Sub

        ''' <summary>
        ''' Column properties return the cached fields and are Nothing until InitClass or InitVars
        ''' has bound them.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property Calc_MRColumn() As DataColumn
            Get
                Return Me.dcCalc_MR
            End Get
        End Property

        Public ReadOnly Property TotSezII_EstColumn() As DataColumn
            Get
                Return Me.dcTotSezII_Est
            End Get
        End Property

        Public ReadOnly Property TotSezII_CapColumn() As DataColumn
            Get
                Return Me.dcTotSezII_Cap
            End Get
        End Property

        Public ReadOnly Property TotSezII_CreColumn() As DataColumn
            Get
                Return Me.dcTotSezII_Cre
            End Get
        End Property

        Public ReadOnly Property NumSezI_AColumn() As DataColumn
            Get
                Return Me.dcNumSezI_A
            End Get
        End Property

        Public ReadOnly Property NumSezI_BColumn() As DataColumn
            Get
                Return Me.dcNumSezI_B
            End Get
        End Property

        Public ReadOnly Property NumSezIIColumn() As DataColumn
            Get
                Return Me.dcNumSezII
            End Get
        End Property

        Public ReadOnly Property Art8Column() As DataColumn
            Get
                Return Me.dcArt8
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count also counts rows marked Deleted whose change has not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_235Row
            Get
                ' An index outside 0 to Count-1 throws, and the cast holds because this table
                ' builds its rows as _760_235Row.
                Return CType(Me.Rows(index), _760_235Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' The clone's column fields are rebound by name to its own columns; without this its
            ' column properties would be unusable.
            Dim cln As _760_235DataTable = CType(MyBase.Clone, _760_235DataTable)
            cln.InitVars
            Return cln
        End Function

        Public Function New_760_235Row() As _760_235Row
            ' NewRow goes through NewRowFromBuilder below, so the cast succeeds; the row stays
            ' detached until Add_760_235Row.
            Return CType(Me.NewRow, _760_235Row)
        End Function

        Public Sub Remove_760_235Row(ByVal row As _760_235Row)
            ' Rows.Remove drops the row at once, leaving no Deleted state for later change
            ' tracking.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_235Row(ByVal row As _760_235Row)
            ' Adding checks column lengths, the non-null Sys_NumDic and the three-column key, and
            ' throws if any fails.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As Collections.IEnumerator Implements IEnumerable.GetEnumerator
            ' Items come back typed as Object, so callers cast each one to _760_235Row.
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Called by the base whenever the table creates a row, which makes every row it
            ' creates a _760_235Row.
            Return New _760_235Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base which row class to use when it builds typed row arrays.
            Return GetType(_760_235Row)
        End Function

        '======================================
        '=== FUNZIONI CREATE DALL'UTENTE
        '======================================
        ''' <summary>
        ''' Return the Row by Key field(s)
        ''' </summary>
        Public Function FindByKey(ChiavePadre As String, ChiaveCustom As String, Sys_NumArc As String) As _760_235Row
            ' The values must follow the key column order; when no row matches, Find returns
            ' Nothing, and so does this method.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_235Row)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <DebuggerStepThrough()>  _
    Public Class _760_235Row
        Inherits DataRowBase

        ''' <summary>
        ''' Typed owning table, used to reach each column object.
        ''' </summary>
        Private dt760_235 As _760_235DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The typed table is cached once per row, so each property reaches bridator column
            ' objects without casting Me.Table again.
            Me.dt760_235 = CType(Me.Table, _760_235DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Each getter indexes the row by its column object and passes that raw value and
                ' the column name to the DataRowBase helper for the column's type; each setter
                ' passes the new value the same way.
                Return MyBase.GetFieldString(Me(Me.dt760_235.FLAGColumn), Me.dt760_235.FLAGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_235.FLAGColumn), value, Me.dt760_235.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_235.DatVarColumn), Me.dt760_235.DatVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_235.DatVarColumn), value, Me.dt760_235.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_235.OraVarColumn), Me.dt760_235.OraVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_235.OraVarColumn), value, Me.dt760_235.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_235.FlagEditColumn), Me.dt760_235.FlagEditColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_235.FlagEditColumn), value, Me.dt760_235.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_235.ChiavePadreColumn), Me.dt760_235.ChiavePadreColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_235.ChiavePadreColumn), value, Me.dt760_235.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_235.ChiaveCustomColumn), Me.dt760_235.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_235.ChiaveCustomColumn), value, Me.dt760_235.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_MR() As Short
            Get
                ' Reads with no range check; only the setter limits the value to 0 or 1.
                Return MyBase.GetFieldShort(Me(Me.dt760_235.Calc_MRColumn), Me.dt760_235.Calc_MRColumn.ColumnName)
            End Get
            Set
                ' Value is a Short, so bridator text is a substring of "0|1" only for 0 and 1. For
                ' example, 2 gives "2" and -1 gives "-1", and both are rejected.
                If Not (("0|1").Contains(value.ToString)) Then
                    ' A rejected value only shows a message box. The field keeps bridator previous
                    ' value and no exception reaches the caller.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_MR della tabella 760_235",value.ToString))
                Else
                   ' Reached only for 0 or 1.
                   MyBase.SetField(Me(Me.dt760_235.Calc_MRColumn), value, Me.dt760_235.Calc_MRColumn.ColumnName)
                End If
               
            End Set
        End Property

        Public Property TotSezII_Est() As Long
            Get
                ' The plain form always passes False as the last argument of GetFieldLong.
                Return MyBase.GetFieldLong(Me(Me.dt760_235.TotSezII_EstColumn), Me.dt760_235.TotSezII_EstColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_235.TotSezII_EstColumn), value, Me.dt760_235.TotSezII_EstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotSezII_Est(ByVal bolNegative As Boolean) As Long
            Get
                ' Indexed read-only overload that passes the caller's flag through instead of
                ' False; the Cap and Cre pairs below follow the same pattern.
                Return MyBase.GetFieldLong(Me(Me.dt760_235.TotSezII_EstColumn), Me.dt760_235.TotSezII_EstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotSezII_Cap() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_235.TotSezII_CapColumn), Me.dt760_235.TotSezII_CapColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_235.TotSezII_CapColumn), value, Me.dt760_235.TotSezII_CapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotSezII_Cap(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_235.TotSezII_CapColumn), Me.dt760_235.TotSezII_CapColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotSezII_Cre() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_235.TotSezII_CreColumn), Me.dt760_235.TotSezII_CreColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_235.TotSezII_CreColumn), value, Me.dt760_235.TotSezII_CreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotSezII_Cre(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_235.TotSezII_CreColumn), Me.dt760_235.TotSezII_CreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumSezI_A() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_235.NumSezI_AColumn), Me.dt760_235.NumSezI_AColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_235.NumSezI_AColumn), value, Me.dt760_235.NumSezI_AColumn.ColumnName)
            End Set
        End Property

        Public Property NumSezI_B() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_235.NumSezI_BColumn), Me.dt760_235.NumSezI_BColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_235.NumSezI_BColumn), value, Me.dt760_235.NumSezI_BColumn.ColumnName)
            End Set
        End Property

        Public Property NumSezII() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_235.NumSezIIColumn), Me.dt760_235.NumSezIIColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_235.NumSezIIColumn), value, Me.dt760_235.NumSezIIColumn.ColumnName)
            End Set
        End Property

        Public Property Art8() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_235.Art8Column), Me.dt760_235.Art8Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_235.Art8Column), value, Me.dt760_235.Art8Column.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_235.Sys_NumArcColumn), Me.dt760_235.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                ' Sys_NumArc is the third key column, so changing it on an added row must not make
                ' its key equal another row's.
                MyBase.SetField(Me(Me.dt760_235.Sys_NumArcColumn), value, Me.dt760_235.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_235.Sys_IdentityColumn), Me.dt760_235.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                ' Overwrites the auto-numbered value; no constraint in this table includes
                ' Sys_Identity, so a duplicate is not rejected here.
                MyBase.SetField(Me(Me.dt760_235.Sys_IdentityColumn), value, Me.dt760_235.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_235.Sys_NumDicColumn), Me.dt760_235.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                ' Must be set before the row is added, since the column forbids nulls and has no
                ' default.
                MyBase.SetField(Me(Me.dt760_235.Sys_NumDicColumn), value, Me.dt760_235.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
