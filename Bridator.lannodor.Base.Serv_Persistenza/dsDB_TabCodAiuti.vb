' Defines a typed DataSet holding one table, DB_TabCodAiuti, with a nested typed table class and a
' typed row class. The dataset creates or rebuilds the table, keeps it in a field and exposes it
' through a property. The table keeps its DataColumn objects in fields, and the row properties
' read those fields on every get and set. The fields are filled in one of two ways: by building
' the columns in code, or by looking them up by name through the InitVars methods after
' deserialization or cloning. In the second case InitVars must run before any row property is
' used, and Codice is the key FindByKey searches.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization

''' <summary>
''' Serializable through a custom deserialization constructor, while the public parameterless
''' constructor builds the whole schema from code.
''' </summary>
<Serializable(), DebuggerStepThrough()> Public Class dsDB_TabCodAiuti
    Inherits DataSetBase

    ''' <summary>
    ''' Typed reference to the single table, set only by InitClass or InitVars; the _DB_TabCodAiuti
    ''' property returns it, so it is Nothing until one of them has run.
    ''' </summary>
    Private dtDB_TabCodAiuti As _DB_TabCodAiutiDataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path: the table is rebuilt from the XmlSchema string in the serialization
    ''' info when that entry is present, otherwise from code.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet()
            Dim schemaReader As New Xml.XmlTextReader(New System.IO.StringReader(strSchema))
            ' With no resolver, reading the schema string resolves no external references.
            schemaReader.XmlResolver = Nothing
            ds.ReadXmlSchema(schemaReader)
            ' This table constructor adds no columns. Bridator columns come from the Merge below, so
            ' InitVars must run after Merge or every column field stays Nothing.
            If Not ds.Tables("DB_TabCodAiuti") Is Nothing Then Tables.Add(New _DB_TabCodAiutiDataTable(ds.Tables("DB_TabCodAiuti")))
            ' The name and the constraint setting come from the deserialized schema, not from the
            ' code defaults that InitClass would set.
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the schema's columns and constraints into the table
            ' added above; ds holds only a schema, so no rows arrive here.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            ' Without a schema entry, the table and its columns are built from code, as in the
            ' public constructor.
            InitClass()
        End If
        ' Runs in both branches, once the tables are in place.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks the table up again by name; if it is absent the field stays Nothing, the table step is
    ''' skipped and _DB_TabCodAiuti returns Nothing.
    ''' </summary>
    Friend Sub InitVars()
        dtDB_TabCodAiuti = CType(Tables("DB_TabCodAiuti"), _DB_TabCodAiutiDataTable)
        If Not dtDB_TabCodAiuti Is Nothing Then dtDB_TabCodAiuti.InitVars()
    End Sub

    Private Sub InitClass()
        ' Code-built schema: sets the defaults, then adds one table whose parameterless
        ' constructor creates all ten columns and the key.
        DataSetName = "dsDB_TabCodAiuti"
        EnforceConstraints = True

        dtDB_TabCodAiuti = New _DB_TabCodAiutiDataTable
        Tables.Add(dtDB_TabCodAiuti)

    End Sub

    ''' <summary>
    ''' Returning False here and for Relations keeps the schema out of property-by-property
    ''' serialization; the deserialization constructor rebuilds it from the XmlSchema string
    ''' instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    '************************************************
    '* function GetTabellaByType - ver. 1.0.0
    '* gets one table in dataset
    '************************************************
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim objTable As DataTable
        For Each objTable In Tables
            ' Matching uses exact type equality, so a table of a derived type does not match. The
            ' first match wins, and Nothing is returned when none matches; with Option Strict Off
            ' the DataTable is converted to DataTableBase implicitly on return.
            If Object.Equals(objTable.GetType(), objtype) Then
                Return objTable
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _DB_TabCodAiuti() As _DB_TabCodAiutiDataTable
        Get
            Return dtDB_TabCodAiuti
        End Get
    End Property


    Public Overrides Function Clone() As System.Data.DataSet
        ' The base clone yields a new instance with copied table structure, so the table field
        ' must be read again by name or it would not refer to the clone's own table.
        Dim obj As dsDB_TabCodAiuti = CType(MyBase.Clone, dsDB_TabCodAiuti)
        obj.InitVars()
        Return obj
    End Function

    <DebuggerStepThrough()> Public Class _DB_TabCodAiutiDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields read by the row accessors; all ten stay Nothing after the table-taking
        ''' constructor until InitVars runs.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcCodice As DataColumn
        Private dcDescr As DataColumn
        Private dcNorma As DataColumn
        Private dcManuale As DataColumn
        Private dcDataVar As DataColumn
        Private dcSys_Identity As DataColumn

        Friend Sub New()
            ' Used by the dataset's InitClass: the columns are built first, then the base-class
            ' settings are assigned.
            MyBase.New("DB_TabCodAiuti")
            InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            ' Copies only the name from the given table; the columns and key come later through
            ' the dataset's Merge. The settings below must match those in the parameterless
            ' constructor.
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Looks each column up by name; a missing name leaves its field Nothing, and the row
        ''' accessor for that column then raises an error when it indexes the row.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcCodice = Columns("Codice")
            dcDescr = Columns("Descr")
            dcNorma = Columns("Norma")
            dcManuale = Columns("Manuale")
            dcDataVar = Columns("DataVar")
            dcSys_Identity = Columns("Sys_Identity")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)

            dcCodice = New DataColumn("Codice", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength makes the column reject longer strings; for example, Codice holds at most
            ' three characters, so "ABC" is accepted and "ABCD" is refused.
            dcCodice.MaxLength = 3
            Columns.Add(dcCodice)

            dcDescr = New DataColumn("Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDescr.MaxLength = 60
            Columns.Add(dcDescr)

            dcNorma = New DataColumn("Norma", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNorma.MaxLength = 40
            Columns.Add(dcNorma)

            dcManuale = New DataColumn("Manuale", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcManuale.MaxLength = 1
            Columns.Add(dcManuale)

            dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataVar.MaxLength = 8
            Columns.Add(dcDataVar)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' With seed 1 and step 1, rows in this table get 1, 2, 3 in creation order, assigned
            ' when NewRow creates them; AllowDBNull False means the value cannot be cleared.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            ' The True argument makes Codice the primary key, which FindByKey needs; while
            ' EnforceConstraints is on, adding a second row with an existing code raises a
            ' constraint error.
            Constraints.Add(New UniqueConstraint("UqcDB_TabCodAiuti", New DataColumn() {dcCodice}, True))

        End Sub

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property CodiceColumn() As DataColumn
            Get
                Return dcCodice
            End Get
        End Property

        Public ReadOnly Property DescrColumn() As DataColumn
            Get
                Return dcDescr
            End Get
        End Property

        Public ReadOnly Property NormaColumn() As DataColumn
            Get
                Return dcNorma
            End Get
        End Property

        Public ReadOnly Property ManualeColumn() As DataColumn
            Get
                Return dcManuale
            End Get
        End Property

        Public ReadOnly Property DataVarColumn() As DataColumn
            Get
                Return dcDataVar
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked deleted but not yet
                ' accepted.
                Return Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _DB_TabCodAiutiRow
            Get
                ' The index goes straight to Rows, so an out-of-range value throws; the cast holds
                ' because NewRowFromBuilder creates only typed rows.
                Return CType(Rows(index), _DB_TabCodAiutiRow)
            End Get
        End Property


        Public Overrides Function Clone() As System.Data.DataTable
            Dim obj As _DB_TabCodAiutiDataTable = CType(MyBase.Clone, _DB_TabCodAiutiDataTable)
            ' Reads the column fields again from the clone's own Columns, so its typed accessors
            ' do not point at this table's columns.
            obj.InitVars()
            Return obj
        End Function

        Public Function New_DB_TabCodAiutiRow() As _DB_TabCodAiutiRow
            ' The row stays detached until Add_DB_TabCodAiutiRow, but its Sys_Identity number is
            ' already assigned at this point.
            Return CType(NewRow, _DB_TabCodAiutiRow)
        End Function

        Public Sub Remove_DB_TabCodAiutiRow(ByVal row As _DB_TabCodAiutiRow)
            ' Rows.Remove drops the row outright rather than marking it deleted, so no pending
            ' deletion is left for a later save to see.
            Rows.Remove(row)
        End Sub

        Public Sub Add_DB_TabCodAiutiRow(ByVal row As _DB_TabCodAiutiRow)
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields DataRow objects, so callers cast each item to the typed row.
            Return Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' The base table calls this for every new row, and that is what makes the typed casts
            ' elsewhere in this class valid.
            Return New _DB_TabCodAiutiRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Gives the row type the base table uses when it builds row arrays.
            Return GetType(_DB_TabCodAiutiRow)
        End Function


        Public Function FindByKey(ByVal Codice As System.String) As _DB_TabCodAiutiRow
            ' Searches by the primary key and returns Nothing when no row has that code; Rows.Find
            ' needs the key set by the UniqueConstraint in InitClass or by the merged schema.
            Return CType(Rows.Find(New Object() {Codice}), _DB_TabCodAiutiRow)
        End Function


    End Class

    <DebuggerStepThrough()> Public Class _DB_TabCodAiutiRow
        Inherits DataRowBase
        ''' <summary>
        ''' The owning table, captured when the row is created; every property reaches its column
        ''' object through this field, so the table's column fields must already be set.
        ''' </summary>
        Private dtDB_TabCodAiuti As _DB_TabCodAiutiDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dtDB_TabCodAiuti = CType(Table, _DB_TabCodAiutiDataTable)
        End Sub

        Public Property FLAG() As System.String
            Get
                ' Each accessor passes the row's value for a column together with that column's
                ' name to the base-class helpers, which perform the actual read or write.
                Return GetFieldString(Me(dtDB_TabCodAiuti.FLAGColumn), dtDB_TabCodAiuti.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtDB_TabCodAiuti.FLAGColumn), Value, dtDB_TabCodAiuti.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me(dtDB_TabCodAiuti.DatVarColumn), dtDB_TabCodAiuti.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtDB_TabCodAiuti.DatVarColumn), Value, dtDB_TabCodAiuti.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me(dtDB_TabCodAiuti.OraVarColumn), dtDB_TabCodAiuti.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtDB_TabCodAiuti.OraVarColumn), Value, dtDB_TabCodAiuti.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Me(dtDB_TabCodAiuti.FlagEditColumn), dtDB_TabCodAiuti.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtDB_TabCodAiuti.FlagEditColumn), Value, dtDB_TabCodAiuti.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property Codice() As System.String
            Get
                Return GetFieldString(Me(dtDB_TabCodAiuti.CodiceColumn), dtDB_TabCodAiuti.CodiceColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtDB_TabCodAiuti.CodiceColumn), Value, dtDB_TabCodAiuti.CodiceColumn.ColumnName)
            End Set
        End Property

        Public Property Descr() As System.String
            Get
                Return GetFieldString(Me(dtDB_TabCodAiuti.DescrColumn), dtDB_TabCodAiuti.DescrColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtDB_TabCodAiuti.DescrColumn), Value, dtDB_TabCodAiuti.DescrColumn.ColumnName)
            End Set
        End Property

        Public Property Norma() As System.String
            Get
                Return GetFieldString(Me(dtDB_TabCodAiuti.NormaColumn), dtDB_TabCodAiuti.NormaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtDB_TabCodAiuti.NormaColumn), Value, dtDB_TabCodAiuti.NormaColumn.ColumnName)
            End Set
        End Property

        Public Property Manuale() As System.String
            Get
                Return GetFieldString(Me(dtDB_TabCodAiuti.ManualeColumn), dtDB_TabCodAiuti.ManualeColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtDB_TabCodAiuti.ManualeColumn), Value, dtDB_TabCodAiuti.ManualeColumn.ColumnName)
            End Set
        End Property

        Public Property DataVar() As System.String
            Get
                Return GetFieldString(Me(dtDB_TabCodAiuti.DataVarColumn), dtDB_TabCodAiuti.DataVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtDB_TabCodAiuti.DataVarColumn), Value, dtDB_TabCodAiuti.DataVarColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                Return GetFieldInt(Me(dtDB_TabCodAiuti.Sys_IdentityColumn), dtDB_TabCodAiuti.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                ' Writing here replaces the number that auto-increment assigned when NewRow
                ' created the row.
                SetField(Me(dtDB_TabCodAiuti.Sys_IdentityColumn), Value, dtDB_TabCodAiuti.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
