' Defines a typed ADO.NET data set with a single table and a row class that reads and writes each
' column through typed properties. A new ds760_030 builds the table in code through InitClass with
' seventeen columns. The serialization constructor instead rebuilds the table from the XML schema
' stored under "XmlSchema", merges it in, and then calls InitVars so the cached column fields
' point at the merged columns. Both Clone overrides repeat that rebinding step. The table creates
' its rows through NewRowFromBuilder, so every row it holds is a _760_030Row, and FindByKey
' depends on the five-column primary key set up in InitClass.
Imports System
Imports System.IO
Imports System.Xml
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed data set holding the single table "760_030". It can be rebuilt from bridator serialized XML
''' schema.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds760_030
    Inherits DataSetBase
    ''' <summary>
    ''' Cached typed reference to the table named "760_030". InitClass or InitVars assigns it, and
    ''' the _760_030 property returns it.
    ''' </summary>
    Dim dt760_030 As _760_030DataTable

    ''' <summary>
    ''' Path for a fresh, empty data set: InitClass creates the table and all its columns, so no
    ''' later InitVars call is needed.
    ''' </summary>
    Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path. The schema comes first so the typed table and its columns exist before
    ''' GetSerializationData loads the serialized contents into them.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        'Deserializzazione dello schema
        Dim Schema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' With no stored schema, the table is built from code exactly as the parameterless
        ' constructor builds it.
        If Not (Schema Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(Schema)))
            If Not (ds.Tables("760_030") Is Nothing) Then
                ' The table constructor used here copies only the table name. The columns and
                ' constraints are added by the Merge below, which is why InitVars must come after
                ' it.
                Tables.Add(New _760_030DataTable(ds.Tables("760_030")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge create, in the empty typed table, every
            ' column and constraint the schema describes. The False argument means existing
            ' changes are not preserved, which does not matter here because the tables hold no
            ' data yet.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Binds dt760_030 and the table's column fields to the objects the merge just created.
            ' Without this, the typed properties would return Nothing.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks the table up by name. If the schema had no "760_030" table, dt760_030 stays Nothing
    ''' and the _760_030 property returns Nothing.
    ''' </summary>
    Friend Overloads Sub InitVars()
        dt760_030 = CType(Tables("760_030"), _760_030DataTable)
        If Not (dt760_030 Is Nothing) Then
            dt760_030.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Sets EnforceConstraints to True so that the unique primary key declared in the table's
    ''' InitClass is checked when rows are added or changed.
    ''' </summary>
    Private Overloads Sub InitClass()
        DataSetName = "ds760_030"
        EnforceConstraints = True
        dt760_030 = New _760_030DataTable()
        Tables.Add(dt760_030)
    End Sub

    ''' <summary>
    ''' Returning False keeps Tables and Relations from being serialized as separate properties, so
    ''' the schema travels only through the "XmlSchema" value the constructor reads.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares exact runtime types, so a table of a derived type does not match. Returns Nothing
    ''' when no table matches, including when objtype is Nothing. Passing GetType(_760_030DataTable)
    ''' returns the single typed table.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim tb As DataTable
        For Each tb In Tables
            If Object.Equals(tb.GetType(), objtype) Then Return tb
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_030() As _760_030DataTable
        Get
            Return Me.dt760_030
        End Get
    End Property

    ''' <summary>
    ''' Binds the copy's table field to bridator own "760_030" table rather than leaving it on the
    ''' source's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' The base clone copies the schema into a new instance, but the dt760_030 field in that
        ' instance is not yet bound to its own table.
        Dim cln As ds760_030 = CType(MyBase.Clone, ds760_030)
        cln.InitVars()
        Return cln
    End Function

    <DebuggerStepThrough()> _
    Public Class _760_030DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Cached column objects, filled either by InitClass, which creates them, or by InitVars,
        ''' which finds them by name. The public ...Column properties and every row property read
        ''' them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcProvenienza As DataColumn
        Private dcDisapplicazione As DataColumn
        Private dcDataInizio As DataColumn
        Private dcDataFine As DataColumn
        Private dcRedditoDichiarato As DataColumn
        Private dcRedditoMinimo As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used for a fresh table and when cloning. Columns come from InitClass, then the
        ''' base-class settings are fixed to constant values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_030")
            InitClass
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the TableName from the given table and creates no columns, so the caller must
        ''' supply the schema (here, by Merge) and then call InitVars.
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
        ''' Columns are looked up by name. A name missing from the table leaves bridator field
        ''' Nothing, and the matching row property then fails when used.
        ''' </summary>
        Friend Overloads Sub InitVars
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalcolo = MyBase.Columns("Calcolo")
            dcProvenienza = MyBase.Columns("Provenienza")
            dcDisapplicazione = MyBase.Columns("Disapplicazione")
            dcDataInizio = MyBase.Columns("DataInizio")
            dcDataFine = MyBase.Columns("DataFine")
            dcRedditoDichiarato = MyBase.Columns("RedditoDichiarato")
            dcRedditoMinimo = MyBase.Columns("RedditoMinimo")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Order matters: each field is assigned before its column is added, and the constraint at
        ''' the end needs all five key columns to be already in the table.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A longer string is rejected by ADO.NET with an ArgumentException when assigned. For
            ' example, a two-character FLAG fails.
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
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is set only on the three Chiave columns, although the
            ' primary key declared below also includes Sys_NumArc and Sys_Identity.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)
            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcProvenienza)
            dcDisapplicazione = New DataColumn("Disapplicazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDisapplicazione.MaxLength = 1
            MyBase.Columns.Add(dcDisapplicazione)
            dcDataInizio = New DataColumn("DataInizio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataInizio.MaxLength = 8
            MyBase.Columns.Add(dcDataInizio)
            dcDataFine = New DataColumn("DataFine", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataFine.MaxLength = 8
            MyBase.Columns.Add(dcDataFine)
            dcRedditoDichiarato = New DataColumn("RedditoDichiarato", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedditoDichiarato)
            dcRedditoMinimo = New DataColumn("RedditoMinimo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedditoMinimo)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Seed 1 and step 1 make the generated values 1, 2, 3 and so on for successive rows in
            ' this table, so Sys_Identity keeps key tuples distinct even when the other four key
            ' values repeat.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Has no default value, so a row must have Sys_NumDic set before it is added, or
            ' ADO.NET raises a NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The True argument makes these five columns the table's primary key. That lets
            ' Rows.Find work and makes ADO.NET disallow nulls in them, and a duplicate five-value
            ' tuple raises a ConstraintException while EnforceConstraints is on.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_030", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
            End Get
        End Property

        Public ReadOnly Property DisapplicazioneColumn() As DataColumn
            Get
                Return dcDisapplicazione
            End Get
        End Property

        Public ReadOnly Property DataInizioColumn() As DataColumn
            Get
                Return dcDataInizio
            End Get
        End Property

        Public ReadOnly Property DataFineColumn() As DataColumn
            Get
                Return dcDataFine
            End Get
        End Property

        Public ReadOnly Property RedditoDichiaratoColumn() As DataColumn
            Get
                Return dcRedditoDichiarato
            End Get
        End Property

        Public ReadOnly Property RedditoMinimoColumn() As DataColumn
            Get
                Return dcRedditoMinimo
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Zero-based index into Rows. An index outside 0 to Count-1 throws from the underlying
        ''' collection. The cast always succeeds because NewRowFromBuilder makes each row typed.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_030Row
            Get
                Return CType(MyBase.Rows(index), _760_030Row)
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The base clone copies columns into a new instance, and InitVars then rebinds the field
        ''' members to that instance's own columns by name, so the clone does not point at the
        ''' source's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_030DataTable = CType(MyBase.Clone, _760_030DataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached. It reaches the table and gets bridator Sys_Identity only through
        ''' Add_760_030Row.
        ''' </summary>
        Public Function New_760_030Row() As _760_030Row
            Return CType(Me.NewRow, _760_030Row)
        End Function

        ''' <summary>
        ''' Removes the row from the collection entirely, unlike Delete, so no Deleted state remains
        ''' for a later update to see.
        ''' </summary>
        Public Sub Remove_760_030Row(ByVal row As _760_030Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding runs the constraint checks: a duplicate primary key or a null Sys_NumDic makes
        ''' this call throw and leaves the row detached.
        ''' </summary>
        Public Sub Add_760_030Row(ByVal row As _760_030Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows directly, so For Each over the table yields _760_030Row objects that
        ''' need a cast from Object.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            GetEnumerator = MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Every NewRow and every row loaded into this table is created here, which is what allows
        ''' the casts to _760_030Row throughout the file.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_030Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_030Row)
        End Function

        ''' <summary>
        ''' The values must follow the primary key's column order from InitClass. Returns Nothing
        ''' when no row matches, and Find throws if the table has no primary key, as happens with a
        ''' schema lacking the constraint.
        ''' </summary>
        Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, Sys_NumArc As String, Sys_Identity As Integer) As _760_030Row
            Return Rows.Find({ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity})
        End Function

    End Class

    <DebuggerStepThrough()> _
    Public Class _760_030Row
        Inherits DataRowBase

        Private dt760_030 As _760_030DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' A row belongs to one table for bridator whole life, so the typed table is cached once
            ' here.
            dt760_030 = CType(Me.Table, _760_030DataTable)
        End Sub

        ''' <summary>
        ''' Each property passes the current cell value and the column name to base-class helpers.
        ''' The getter helper chosen matches the column type: String, short, long or int.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                Return GetFieldString(Me(dt760_030.FLAGColumn), dt760_030.FLAGColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_030.FLAGColumn), Value, dt760_030.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me(dt760_030.DatVarColumn), dt760_030.DatVarColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_030.DatVarColumn), Value, dt760_030.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me(dt760_030.OraVarColumn), dt760_030.OraVarColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_030.OraVarColumn), Value, dt760_030.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Me(dt760_030.FlagEditColumn), dt760_030.FlagEditColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_030.FlagEditColumn), Value, dt760_030.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            Get
                Return GetFieldString(Me(dt760_030.ChiavePadreDicColumn), dt760_030.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_030.ChiavePadreDicColumn), Value, dt760_030.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Return GetFieldString(Me(dt760_030.ChiavePadreCustomColumn), dt760_030.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_030.ChiavePadreCustomColumn), Value, dt760_030.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return GetFieldString(Me(dt760_030.ChiaveCustomColumn), dt760_030.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_030.ChiaveCustomColumn), Value, dt760_030.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As System.Int16
            Get
                Return GetFieldshort(Me(dt760_030.CalcoloColumn), dt760_030.CalcoloColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_030.CalcoloColumn), Value, dt760_030.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property Provenienza() As System.Int16
            Get
                Return GetFieldshort(Me(dt760_030.ProvenienzaColumn), dt760_030.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Only 0 and 1 pass, because an Int16 rendered as text is a substring of "0|1"
                ' only for those values. Any other value, such as 2, shows a message box and
                ' leaves the field unchanged without throwing, so the caller continues.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 760_030")
                Else
                    SetField(Me(dt760_030.ProvenienzaColumn), Value, dt760_030.ProvenienzaColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Disapplicazione() As System.String
            Get
                Return GetFieldString(Me(dt760_030.DisapplicazioneColumn), dt760_030.DisapplicazioneColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_030.DisapplicazioneColumn), Value, dt760_030.DisapplicazioneColumn.ColumnName)
            End Set
        End Property

        Public Property DataInizio() As System.String
            Get
                Return GetFieldString(Me(dt760_030.DataInizioColumn), dt760_030.DataInizioColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_030.DataInizioColumn), Value, dt760_030.DataInizioColumn.ColumnName)
            End Set
        End Property

        Public Property DataFine() As System.String
            Get
                Return GetFieldString(Me(dt760_030.DataFineColumn), dt760_030.DataFineColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_030.DataFineColumn), Value, dt760_030.DataFineColumn.ColumnName)
            End Set
        End Property

        Public Property RedditoDichiarato() As System.Int64
            Get
                ' The plain getter always passes False as the last helper argument. The indexed
                ' RedditoDichiarato(bolNegative) overload below lets the caller choose that flag.
                Return GetFieldlong(Me(dt760_030.RedditoDichiaratoColumn), dt760_030.RedditoDichiaratoColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_030.RedditoDichiaratoColumn), Value, dt760_030.RedditoDichiaratoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that forwards bolNegative to GetFieldlong. Writes go through the
        ''' plain RedditoDichiarato property.
        ''' </summary>
        Public ReadOnly Property RedditoDichiarato(bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_030.RedditoDichiaratoColumn), dt760_030.RedditoDichiaratoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedditoMinimo() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_030.RedditoMinimoColumn), dt760_030.RedditoMinimoColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_030.RedditoMinimoColumn), Value, dt760_030.RedditoMinimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedditoMinimo(bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_030.RedditoMinimoColumn), dt760_030.RedditoMinimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As System.String
            Get
                Return GetFieldString(Me(dt760_030.Sys_NumArcColumn), dt760_030.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_030.Sys_NumArcColumn), Value, dt760_030.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter overwrites the auto-increment value. A value already used by another row with
        ''' the same other four key values raises a ConstraintException.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return GetFieldint(Me(dt760_030.Sys_IdentityColumn), dt760_030.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_030.Sys_IdentityColumn), Value, dt760_030.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As System.Int32
            Get
                Return GetFieldint(Me(dt760_030.Sys_NumDicColumn), dt760_030.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_030.Sys_NumDicColumn), Value, dt760_030.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
