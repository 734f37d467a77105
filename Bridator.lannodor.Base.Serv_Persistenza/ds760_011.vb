' Holds a typed ADO.NET dataset with one table, "760_011", whose rows are read and written through
' strongly typed properties. A new instance builds the table, its columns and a three-column
' primary key in code. The serialization constructor instead rebuilds the same shape from a stored
' XML schema and then rebinds the cached column fields by name. Row properties reach their values
' through the table's cached column fields, so InitClass or InitVars must have run before any row
' is used. FindByKey, the indexer and enumeration all read the same underlying row collection.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data
Imports System.Xml

''' <summary>
''' Serializable works with the protected constructor below, which receives the SerializationInfo.
''' DebuggerStepThrough makes the debugger step over this code when stepping in.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds760_011
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the only typed table. InitClass assigns it for a new instance, and
    ''' InitVars assigns it after deserialization or cloning. It stays Nothing when a deserialized
    ''' schema has no "760_011" table, and the _760_011 property then returns Nothing.
    ''' </summary>
    Dim dt760_011 As _760_011DataTable

#Region " Costruttori "

    ''' <summary>
    ''' A new instance always starts with one empty "760_011" table and with constraint checking
    ''' enabled.
    ''' </summary>
    Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds in two stages. The schema comes first, from the "XmlSchema" entry or from
    ''' InitClass. The row data follows through GetSerializationData, which reads it into the tables
    ''' already in place, so the schema must be complete before that call.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' Ricrea lo schema
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' info.GetValue throws when the entry does not exist at all, so the Else branch runs only
        ' when the entry holds Nothing.
        If Not (strSchema Is Nothing) Then
            ' The scratch dataset receives only the schema text: ReadXmlSchema loads tables,
            ' columns and constraints but no rows.
            Dim ds As New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Only a table named exactly "760_011" gets the typed class. Any other table in the
            ' schema reaches this dataset through Merge as a plain DataTable.
            If Not (ds.Tables("760_011") Is Nothing) Then
                ' The typed table must already be in Tables before Merge runs, so that Merge finds
                ' it by name and fills it rather than adding a second, untyped table.
                Me.Tables.Add(New _760_011DataTable(ds.Tables("760_011")))
            End If
            ' The name and constraint setting are taken from the serialized schema, because
            ' InitClass does not run on this branch to set them.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, every column, constraint and
            ' relation of the scratch schema is added here. The scratch dataset holds no rows, so
            ' only schema moves.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must run after Merge. The table added above was built only from the schema
            ' table's name, so bridator columns exist only once Merge has added them, and InitVars
            ' looks each one up by name.
            InitVars()
        Else
            ' With no schema text, the table is built in code exactly as for a new instance.
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Binds the cached table by name and then its column fields. It is needed whenever table
    ''' objects were created without InitClass, as after deserialization or cloning; otherwise the
    ''' typed accessors would return Nothing or columns that are not in this dataset.
    ''' </summary>
    Friend Sub InitVars()
        dt760_011 = CType(Me.Tables("760_011"), _760_011DataTable)
        If Not (dt760_011 Is Nothing) Then
            ' Skipped when the table is absent, which leaves the dataset usable but with _760_011
            ' returning Nothing.
            dt760_011.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Names the dataset and turns on constraint checking, so the table's unique key is enforced on
    ''' every add and change. It then adds a fresh typed table whose own InitClass creates all the
    ''' columns.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_011"
        Me.EnforceConstraints = True
        dt760_011 = New _760_011DataTable()
        Me.Tables.Add(dt760_011)
    End Sub

    ''' <summary>
    ''' Returning False reports the Tables collection as not needing serialization as a property.
    ''' The tables are rebuilt instead, either by InitClass or from the "XmlSchema" entry.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The same applies to Relations; no relation is defined in code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches on exact runtime type, because Object.Equals on two Type objects is true only for
    ''' the identical type, never for a base or derived one. The first match in Tables order is
    ''' returned, or Nothing when none matches. For example, GetType(_760_011DataTable) returns the
    ''' typed table, while a matching table that does not derive from DataTableBase makes the cast
    ''' throw.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim objtable As System.Data.DataTable
        For Each objtable In Me.Tables
            If Object.Equals(objtable.GetType(), objtype) Then
                Return CType(objtable, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region " Tabelle "

    ''' <summary>
    ''' Returns the cached field rather than looking the table up, so it reflects InitClass or the
    ''' last InitVars call.
    ''' </summary>
    Public ReadOnly Property _760_011() As _760_011DataTable
        Get
            Return dt760_011
        End Get
    End Property

#End Region

#Region " Clone "

    ''' <summary>
    ''' MyBase.Clone builds a new ds760_011 that carries the schema but no rows. InitVars then makes
    ''' the copy's cached table and column fields refer to the tables actually in the copy's own
    ''' Tables collection.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim objds As ds760_011 = CType(MyBase.Clone, ds760_011)
        objds.InitVars()
        Return objds
    End Function

#End Region

#Region " Eventi strongly-typed "

    ' non utilizzati

#End Region

#Region "_760_011DataTable"

    ''' <summary>
    ''' This is the typed table for "760_011". Bridator rows are unique on ChiavePadre, ChiaveCustom and
    ''' Sys_NumArc, and it exposes bridator columns, indexed row access and lookup by key.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_011DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Column fields cached so the typed properties avoid lookups by name. They are set by
        ''' InitClass when the table is built in code, or by InitVars once the columns exist, and
        ''' each stays Nothing until then.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcTR_Calcolo As DataColumn
        Private dcStabOrg As DataColumn
        Private dcTR01_TotReddRic As DataColumn
        Private dcTR01_Redditi As DataColumn
        Private dcTR01_NumMod As DataColumn
        Private dcTR_NumMod As DataColumn
        Private dcTR_TotRatIres As DataColumn
        Private dcTR_TotRatMagg As DataColumn
        Private dcTR_TotRatAddIres As DataColumn
        Private dcTR03_NumMod As DataColumn
        Private dcTR00405_NumMod As DataColumn
        Private dcTR11TR20_NumMod As DataColumn
        Private dcProvenienza As DataColumn
        Private dcForzaDati As DataColumn
        Private dcTR_TotRatIresTrust As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the full column set in code and is used by the dataset's InitClass. The base
        ''' properties assigned afterwards take the same values in both constructors.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_011")
            InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Copies nothing but the name from the given table. No columns are created here, and the
        ''' column fields stay Nothing until Merge adds the columns and InitVars binds them.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Columns(name) returns Nothing for a name that is not present. A schema lacking one of
        ''' these columns therefore leaves that field Nothing, and the matching row property fails
        ''' only when it is used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcTR_Calcolo = MyBase.Columns("TR_Calcolo")
            dcStabOrg = MyBase.Columns("StabOrg")
            dcTR01_TotReddRic = MyBase.Columns("TR01_TotReddRic")
            dcTR01_Redditi = MyBase.Columns("TR01_Redditi")
            dcTR01_NumMod = MyBase.Columns("TR01_NumMod")
            dcTR_NumMod = MyBase.Columns("TR_NumMod")
            dcTR_TotRatIres = MyBase.Columns("TR_TotRatIres")
            dcTR_TotRatMagg = MyBase.Columns("TR_TotRatMagg")
            dcTR_TotRatAddIres = MyBase.Columns("TR_TotRatAddIres")
            dcTR03_NumMod = MyBase.Columns("TR03_NumMod")
            dcTR00405_NumMod = MyBase.Columns("TR00405_NumMod")
            dcTR11TR20_NumMod = MyBase.Columns("TR11TR20_NumMod")
            dcProvenienza = MyBase.Columns("Provenienza")
            dcForzaDati = MyBase.Columns("ForzaDati")
            dcTR_TotRatIresTrust = MyBase.Columns("TR_TotRatIresTrust")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Each column has no expression, so it stores its value rather than computing it, and uses
        ''' MappingType.Element, so it is written as an XML element. The order of the Add calls
        ''' fixes each column's ordinal position.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            '#Edit
            dcFLAG.MaxLength = 1
            '#EndEdit
            MyBase.Columns.Add(dcFLAG)
            ' MaxLength caps the string length. DatVar takes at most 6 characters, so assigning
            ' "ABCDEFG" (7 characters) is rejected with an exception instead of being truncated.
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            '#Edit
            dcDatVar.MaxLength = 6
            '#EndEdit
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            '#Edit
            dcOraVar.MaxLength = 4
            '#EndEdit
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            '#Edit
            dcFlagEdit.MaxLength = 1
            '#EndEdit
            MyBase.Columns.Add(dcFlagEdit)
            ' ChiavePadre (up to 4 characters) and ChiaveCustom (up to 3) carry a "PK" extended
            ' property, a plain key/value tag stored with the column. Sys_NumArc is part of the
            ' unique key below but has no such tag.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            '#Edit
            dcChiavePadre.MaxLength = 4
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            '#EndEdit
            MyBase.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            '#Edit
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            '#EndEdit
            MyBase.Columns.Add(dcChiaveCustom)
            ' Int16 columns such as this one hold whole numbers from -32768 to 32767. MaxLength
            ' applies only to the string columns.
            dcTR_Calcolo = New DataColumn("TR_Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR_Calcolo)
            dcStabOrg = New DataColumn("StabOrg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            '#Edit
            dcStabOrg.MaxLength = 1
            '#EndEdit
            MyBase.Columns.Add(dcStabOrg)
            dcTR01_TotReddRic = New DataColumn("TR01_TotReddRic", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR01_TotReddRic)
            dcTR01_Redditi = New DataColumn("TR01_Redditi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR01_Redditi)
            dcTR01_NumMod = New DataColumn("TR01_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR01_NumMod)
            dcTR_NumMod = New DataColumn("TR_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR_NumMod)
            dcTR_TotRatIres = New DataColumn("TR_TotRatIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR_TotRatIres)
            dcTR_TotRatMagg = New DataColumn("TR_TotRatMagg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR_TotRatMagg)
            dcTR_TotRatAddIres = New DataColumn("TR_TotRatAddIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR_TotRatAddIres)
            dcTR03_NumMod = New DataColumn("TR03_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR03_NumMod)
            dcTR00405_NumMod = New DataColumn("TR00405_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR00405_NumMod)
            dcTR11TR20_NumMod = New DataColumn("TR11TR20_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR11TR20_NumMod)
            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcProvenienza)
            dcForzaDati = New DataColumn("ForzaDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
            '#Edit
            dcForzaDati.MaxLength = 1
            '#EndEdit
            MyBase.Columns.Add(dcForzaDati)
            dcTR_TotRatIresTrust = New DataColumn("TR_TotRatIresTrust", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR_TotRatIresTrust)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            '#Edit
            dcSys_NumArc.MaxLength = 3
            '#EndEdit
            MyBase.Columns.Add(dcSys_NumArc)
            ' Values are assigned at row creation, starting at 1 and rising by 1, so three new
            ' rows in a fresh table get 1, 2 and 3. Null is not allowed.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' The column has no default and does not allow null, so it must be set before the row
            ' is added, or the add fails with NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The final True makes this constraint the table's primary key, which Rows.Find in
            ' FindByKey requires. With constraints enforced, rows ("A","B","001") and
            ' ("A","B","002") can coexist, but a second ("A","B","001") throws
            ' ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_011", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub

        ''' <summary>
        ''' Each column accessor returns its cached field, not a lookup by name. It is therefore
        ''' Nothing until InitClass or InitVars has run, and every typed row property depends on it.
        ''' </summary>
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

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property TR_CalcoloColumn() As DataColumn
            Get
                Return dcTR_Calcolo
            End Get
        End Property

        Public ReadOnly Property StabOrgColumn() As DataColumn
            Get
                Return dcStabOrg
            End Get
        End Property

        Public ReadOnly Property TR01_TotReddRicColumn() As DataColumn
            Get
                Return dcTR01_TotReddRic
            End Get
        End Property

        Public ReadOnly Property TR01_RedditiColumn() As DataColumn
            Get
                Return dcTR01_Redditi
            End Get
        End Property

        Public ReadOnly Property TR01_NumModColumn() As DataColumn
            Get
                Return dcTR01_NumMod
            End Get
        End Property

        Public ReadOnly Property TR_NumModColumn() As DataColumn
            Get
                Return dcTR_NumMod
            End Get
        End Property

        Public ReadOnly Property TR_TotRatIresColumn() As DataColumn
            Get
                Return dcTR_TotRatIres
            End Get
        End Property

        Public ReadOnly Property TR_TotRatMaggColumn() As DataColumn
            Get
                Return dcTR_TotRatMagg
            End Get
        End Property

        Public ReadOnly Property TR_TotRatAddIresColumn() As DataColumn
            Get
                Return dcTR_TotRatAddIres
            End Get
        End Property

        Public ReadOnly Property TR03_NumModColumn() As DataColumn
            Get
                Return dcTR03_NumMod
            End Get
        End Property

        Public ReadOnly Property TR00405_NumModColumn() As DataColumn
            Get
                Return dcTR00405_NumMod
            End Get
        End Property

        Public ReadOnly Property TR11TR20_NumModColumn() As DataColumn
            Get
                Return dcTR11TR20_NumMod
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
            End Get
        End Property

        Public ReadOnly Property ForzaDatiColumn() As DataColumn
            Get
                Return dcForzaDati
            End Get
        End Property

        Public ReadOnly Property TR_TotRatIresTrustColumn() As DataColumn
            Get
                Return dcTR_TotRatIresTrust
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
        ''' Counts every row in the collection, including rows marked Deleted that are still waiting
        ''' for AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index runs from 0 to Count - 1, and any other value throws. A row returned here may
        ''' be in the Deleted state, and reading bridator fields then throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_011Row
            Get
                Return CType(MyBase.Rows(index), _760_011Row)
            End Get
        End Property

        ''' <summary>
        ''' InitVars rebinds the column fields on the copy so bridator accessors refer to bridator own
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable

            Dim objdt As _760_011DataTable = CType(MyBase.Clone(), _760_011DataTable)
            objdt.InitVars()
            Return objdt

        End Function

        ''' <summary>
        ''' Returns a detached row created through NewRowFromBuilder, so it is already a _760_011Row
        ''' and already has its Sys_Identity value. It joins the table only through Add_760_011Row.
        ''' </summary>
        Public Function New_760_011Row() As _760_011Row
            Return CType(MyBase.NewRow, _760_011Row)
        End Function

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change at once, so no Deleted row is left
        ''' for later change tracking. Passing a row that is not in this table throws.
        ''' </summary>
        Public Sub Remove_760_011Row(ByVal row As _760_011Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks MaxLength, the non-null columns and the three-column key. A row created by
        ''' a different table cannot be added here.
        ''' </summary>
        Public Sub Add_760_011Row(ByVal row As _760_011Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying rows in collection order, Deleted ones included. Callers must
        ''' cast each item to _760_011Row, and changing Rows during the loop makes the enumeration
        ''' throw.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Every row this table creates, whether through NewRow, Merge or data loading, comes from
        ''' this factory. That is what lets the casts to _760_011Row in Item, FindByKey and
        ''' New_760_011Row succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_011Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class it produces and must stay in step with
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_011Row)
        End Function

        ''' <summary>
        ''' Arguments follow the key's column order: ChiavePadre, ChiaveCustom, Sys_NumArc.
        ''' FindByKey("A","B","001") returns the matching row, or Nothing when no row has that key;
        ''' it throws when the table has no primary key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String) As _760_011Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_011Row)
        End Function

    End Class

#End Region

#Region " _760_011Row "

    ''' <summary>
    ''' This is the typed row. Each property reads and writes bridator column through the owning table's
    ''' column fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_011Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Read once from Me.Table when the row is built, and used by every property to reach its
        ''' column field.
        ''' </summary>
        Private dt760_011 As _760_011DataTable

        ''' <summary>
        ''' The owning table is cached here because every property reaches bridator column through it, so
        ''' bridator column fields must already be bound.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_011 = CType(Me.Table, _760_011DataTable)
        End Sub

        ''' <summary>
        ''' The getter passes the raw column value, which may be DBNull, together with the column
        ''' name to GetFieldString. The setter passes the current value, the new value and the name
        ''' to SetField. The property does no null handling of its own.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_011.FLAGColumn), dt760_011.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_011.FLAGColumn), Value, dt760_011.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_011.DatVarColumn), dt760_011.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_011.DatVarColumn), Value, dt760_011.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_011.OraVarColumn), dt760_011.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_011.OraVarColumn), Value, dt760_011.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_011.FlagEditColumn), dt760_011.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_011.FlagEditColumn), Value, dt760_011.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre, ChiaveCustom and Sys_NumArc together form the primary key searched by
        ''' FindByKey, so their combination must stay unique within the table.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_011.ChiavePadreColumn), dt760_011.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_011.ChiavePadreColumn), Value, dt760_011.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_011.ChiaveCustomColumn), dt760_011.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_011.ChiaveCustomColumn), Value, dt760_011.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TR_Calcolo is the only property in the row whose setter checks the value; every other
        ''' setter passes its value straight to SetField.
        ''' </summary>
        Public Property TR_Calcolo() As Short
            Get
                Return GetFieldShort(Me(dt760_011.TR_CalcoloColumn), dt760_011.TR_CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring test on the text "0|1", so a Short passes only when bridator
                ' string form is "0" or "1". Any other value shows a message box and leaves the
                ' property without writing, so the field keeps bridator previous value and the caller
                ' gets no exception.
                If "0|1".Contains(Value.ToString) = False Then
                    ' MsgBox waits until the user closes the message, so the setter returns only
                    ' after that.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TR_Calcolo della tabella 760_011", Value.ToString))
                    Exit Property
                End If

                SetField(Me(dt760_011.TR_CalcoloColumn), Value, dt760_011.TR_CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property StabOrg() As String
            Get
                Return GetFieldString(Me(dt760_011.StabOrgColumn), dt760_011.StabOrgColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_011.StabOrgColumn), Value, dt760_011.StabOrgColumn.ColumnName)
            End Set
        End Property

        Public Property TR01_TotReddRic() As Long
            Get
                Return GetFieldLong(Me(dt760_011.TR01_TotReddRicColumn), dt760_011.TR01_TotReddRicColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_011.TR01_TotReddRicColumn), Value, dt760_011.TR01_TotReddRicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only the Long properties get this read-only overload, which forwards bolNegative
        ''' unchanged to the three-argument GetFieldLong. The Short, Int32 and String properties
        ''' have none.
        ''' </summary>
        Public ReadOnly Property TR01_TotReddRic(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_011.TR01_TotReddRicColumn), dt760_011.TR01_TotReddRicColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR01_Redditi() As Long
            Get
                Return GetFieldLong(Me(dt760_011.TR01_RedditiColumn), dt760_011.TR01_RedditiColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_011.TR01_RedditiColumn), Value, dt760_011.TR01_RedditiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as TR01_TotReddRic: the parameterless property reads and writes, and this
        ''' overload only reads with the extra flag.
        ''' </summary>
        Public ReadOnly Property TR01_Redditi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_011.TR01_RedditiColumn), dt760_011.TR01_RedditiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR01_NumMod() As Short
            Get
                Return GetFieldShort(Me(dt760_011.TR01_NumModColumn), dt760_011.TR01_NumModColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_011.TR01_NumModColumn), Value, dt760_011.TR01_NumModColumn.ColumnName)
            End Set
        End Property

        Public Property TR_NumMod() As Short
            Get
                Return GetFieldShort(Me(dt760_011.TR_NumModColumn), dt760_011.TR_NumModColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_011.TR_NumModColumn), Value, dt760_011.TR_NumModColumn.ColumnName)
            End Set
        End Property

        Public Property TR_TotRatIres() As Long
            Get
                Return GetFieldLong(Me(dt760_011.TR_TotRatIresColumn), dt760_011.TR_TotRatIresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_011.TR_TotRatIresColumn), Value, dt760_011.TR_TotRatIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR_TotRatIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_011.TR_TotRatIresColumn), dt760_011.TR_TotRatIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR_TotRatMagg() As Long
            Get
                Return GetFieldLong(Me(dt760_011.TR_TotRatMaggColumn), dt760_011.TR_TotRatMaggColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_011.TR_TotRatMaggColumn), Value, dt760_011.TR_TotRatMaggColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR_TotRatMagg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_011.TR_TotRatMaggColumn), dt760_011.TR_TotRatMaggColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR_TotRatAddIres() As Long
            Get
                Return GetFieldLong(Me(dt760_011.TR_TotRatAddIresColumn), dt760_011.TR_TotRatAddIresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_011.TR_TotRatAddIresColumn), Value, dt760_011.TR_TotRatAddIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR_TotRatAddIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_011.TR_TotRatAddIresColumn), dt760_011.TR_TotRatAddIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR03_NumMod() As Short
            Get
                Return GetFieldShort(Me(dt760_011.TR03_NumModColumn), dt760_011.TR03_NumModColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_011.TR03_NumModColumn), Value, dt760_011.TR03_NumModColumn.ColumnName)
            End Set
        End Property

        Public Property TR00405_NumMod() As Short
            Get
                Return GetFieldShort(Me(dt760_011.TR00405_NumModColumn), dt760_011.TR00405_NumModColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_011.TR00405_NumModColumn), Value, dt760_011.TR00405_NumModColumn.ColumnName)
            End Set
        End Property

        Public Property TR11TR20_NumMod() As Short
            Get
                Return GetFieldShort(Me(dt760_011.TR11TR20_NumModColumn), dt760_011.TR11TR20_NumModColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_011.TR11TR20_NumModColumn), Value, dt760_011.TR11TR20_NumModColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Provenienza is a Short like the NumMod columns but has no value check in its setter,
        ''' unlike TR_Calcolo.
        ''' </summary>
        Public Property Provenienza() As Short
            Get
                Return GetFieldShort(Me(dt760_011.ProvenienzaColumn), dt760_011.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_011.ProvenienzaColumn), Value, dt760_011.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property ForzaDati() As String
            Get
                Return GetFieldString(Me(dt760_011.ForzaDatiColumn), dt760_011.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_011.ForzaDatiColumn), Value, dt760_011.ForzaDatiColumn.ColumnName)
            End Set
        End Property

        Public Property TR_TotRatIresTrust() As Long
            Get
                Return GetFieldLong(Me(dt760_011.TR_TotRatIresTrustColumn), dt760_011.TR_TotRatIresTrustColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_011.TR_TotRatIresTrustColumn), Value, dt760_011.TR_TotRatIresTrustColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR_TotRatIresTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_011.TR_TotRatIresTrustColumn), dt760_011.TR_TotRatIresTrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Third part of the primary key, and like the other two a string, limited to 3 characters.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_011.Sys_NumArcColumn), dt760_011.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_011.Sys_NumArcColumn), Value, dt760_011.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally filled by auto-increment when the row is created. The setter still accepts an
        ''' explicit value and passes it to SetField like any other field.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dt760_011.Sys_IdentityColumn), dt760_011.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_011.Sys_IdentityColumn), Value, dt760_011.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column rejects null, so this must hold a value before the row is added to the table.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(dt760_011.Sys_NumDicColumn), dt760_011.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_011.Sys_NumDicColumn), Value, dt760_011.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
