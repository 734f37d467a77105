' Defines a serializable typed DataSet that holds one table, named "760_319", along with its typed
' table class and typed row class. The outer set either builds that table from scratch or rebuilds
' it from a serialized schema, and keeps a cached reference to it. The table class creates
' fifty-seven columns, keeps each in a field, and keys rows on five of them through a unique
' constraint. The row class exposes each column as a property whose reads and writes go through
' helpers inherited from DataRowBase. Those cached column fields are the shared state: whenever a
' table comes from cloning or deserialization rather than from InitClass, InitVars must run before
' any column accessor or row property is used.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
Imports System.Runtime.Serialization

''' <summary>
''' Serializable lets instances pass through .NET serialization, and the protected constructor below
''' rebuilds them. DebuggerStepThrough makes the debugger step over these members instead of into
''' them, so breakpoints set inside them are not reached by stepping.
''' </summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds760_319
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the set's only typed table. It is filled by InitClass for new sets and
    ''' by InitVars after deserialization or cloning, and read back through the _760_319 property.
    ''' It stays Nothing when a deserialized schema contained no table of that name, and every
    ''' caller of the property then gets Nothing.
    ''' </summary>
    Private dt760_319 As _760_319DataTable


#Region "Metodi New"

    ''' <summary>
    ''' Builds an empty set: InitClass adds the typed table with all its columns and the unique
    ''' constraint, and turns constraint enforcement on. Rows are added later through the table's
    ''' own methods.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path. If the incoming data carries a schema, the table is recreated from it.
    ''' Otherwise the default structure is built. In both cases the row data is loaded last by
    ''' GetSerializationData, so the rows always land in a table that already has its columns.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        Dim xmlSchema As String

        ' SerializationInfo.GetValue throws when no entry of that name exists. The Else branch is
        ' therefore reached only when the entry is present but holds Nothing, not when it is
        ' missing.
        xmlSchema = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (xmlSchema Is Nothing) = False Then
            Dim ds As New DataSet
            Dim reader As New Xml.XmlTextReader(New IO.StringReader(xmlSchema))
            ' With DTD processing prohibited, a DOCTYPE in the schema text makes reading fail
            ' instead of being processed.
            reader.DtdProcessing = Xml.DtdProcessing.Prohibit
            ' With no resolver, the reader fetches no external entity or include while it reads
            ' the schema text.
            reader.XmlResolver = Nothing
            ' Loads structure only into a temporary set: tables, columns and whatever constraints
            ' the schema declares. No rows are read here, because they come later from
            ' GetSerializationData.
            ds.ReadXmlSchema(reader)

            ' The typed table is registered before the merge so that Merge finds a table named
            ' "760_319" and adds the schema's columns to it. Without this step Merge would add a
            ' plain DataTable under that name, and the cast in InitVars could not convert it. The
            ' typed constructor used here copies only the name, so at this point the table has no
            ' columns.
            If Not (ds.Tables("760_319") Is Nothing) Then Me.Tables.Add(New _760_319DataTable(ds.Tables("760_319")))

            ' The name and the enforcement setting come from the serialized schema, not from the
            ' fixed values InitClass would set. A set that was serialized with constraints off
            ' comes back with them off.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge pairs tables by name. MissingSchemaAction.Add copies into the typed table
            ' every column it lacks, which after the step above means all of them. Passing False
            ' for preserveChanges has no effect on data here, because the temporary set holds no
            ' rows.
            Me.Merge(ds, False, MissingSchemaAction.Add)
            ' Must follow the merge: only now does the typed table own its columns, so the
            ' per-column fields can be bound by name.
            InitVars()
        Else
            ' Without a schema the standard structure is built, exactly as the parameterless
            ' constructor does, before any data is read into it.
            InitClass()
        End If
        ' DataSet.GetSerializationData reads the row data from the same SerializationInfo into the
        ' tables now in place. It has to come after the structure is built, or there would be no
        ' typed table and no columns for the rows to go into.
        GetSerializationData(info, context)

    End Sub
#End Region

#Region "Init Vars"

    ' initialize member variables
    Friend Sub InitVars()
        ' Looks up the table by the fixed name "760_319". If the table is absent, both the field
        ' and the table-level rebinding stay unset. If a table of that name exists but is a plain
        ' DataTable, CType throws InvalidCastException.
        dt760_319 = CType(Tables("760_319"), _760_319DataTable)
        If (Not dt760_319 Is Nothing) Then dt760_319.InitVars()
    End Sub

#End Region

#Region "Init Class"
    ''' <summary>
    ''' Used only for sets built from scratch, never after a schema was read. It creates exactly one
    ''' table and turns constraint enforcement on, so the unique constraint and the non-null columns
    ''' are checked whenever a row is added or changed.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_319"
        EnforceConstraints = True

        dt760_319 = New _760_319DataTable()
        Tables.Add(dt760_319)

    End Sub
#End Region

#Region "ShouldSerialize"
    ''' <summary>
    ''' Returning False tells the DataSet serialization machinery that the Tables collection needs
    ''' no separate handling as a property. The typed table is recreated by InitClass or by the
    ''' deserialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ShouldSerializeTables = False
    End Function

    ''' <summary>
    ''' Relations are excluded the same way. No relation is created anywhere in this class.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ShouldSerializeRelations = False
    End Function
#End Region

#Region "GetTabellaByType"
    ''' <summary>
    ''' Walks the Tables collection and returns the first table whose runtime type equals objtype
    ''' exactly, so a subclass or base type does not match. For example, passing
    ''' GetType(_760_319DataTable) returns the one typed table. Passing GetType(DataTable) returns
    ''' Nothing, because the table's runtime type is the typed class. With no match, the loop ends
    ''' and Nothing is returned.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim obj As DataTable
        For Each obj In Tables
            If obj.GetType.Equals(objtype) Then
                ' With Option Strict Off, the DataTable is narrowed to DataTableBase at runtime. A
                ' matching table that did not derive from DataTableBase would throw
                ' InvalidCastException here.
                Return obj
            End If

        Next
        Return Nothing
    End Function
#End Region

#Region "Tabelle del DataSet"
    ''' <summary>
    ''' Returns the cached field, not a fresh lookup in Tables. After deserialization from a schema
    ''' without this table, or before InitVars rebinds a clone, it returns Nothing or a stale
    ''' reference.
    ''' </summary>
    Public ReadOnly Property _760_319() As _760_319DataTable
        Get
            Return dt760_319
        End Get
    End Property

#End Region

    ''' <summary>
    ''' The base Clone builds new tables in the copy, so the copy's cached field is re-pointed at
    ''' bridator own table here. Without this it would still reach the original's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' The cast relies on the base Clone producing an object of this same class. Like every
        ' DataSet.Clone, it copies structure but no rows.
        Dim cln As ds760_319 = CType(MyBase.Clone(), ds760_319)
        cln.InitVars()
        Return cln
    End Function

#Region "Classe per la creazione del schema"
    ''' <summary>
    ''' Typed table with fifty-seven columns. Implementing IEnumerable lets For Each run over the
    ''' table itself and yields its DataRow objects in Rows order. Every row created for it is a
    ''' _760_319Row, because NewRowFromBuilder is overridden below.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_319DataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region "Variabili di classe"
        ''' <summary>
        ''' Each field caches one column of this table so that the column accessors and row
        ''' properties avoid name lookups. InitClass sets them when it creates the columns, and
        ''' InitVars rebinds them by name when the columns came from somewhere else. A field left
        ''' Nothing makes the matching row property fail when it is used.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodEst As DataColumn
        Private dcRipAutomatico As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCasiPar As DataColumn
        Private dcME10_EccImpNazc1 As DataColumn
        Private dcME10_EccImpNazc2 As DataColumn
        Private dcME10_EccImpNazc3 As DataColumn
        Private dcME10_EccImpNazc4 As DataColumn
        Private dcME10_EccImpNazc5 As DataColumn
        Private dcME10_EccImpNazc6 As DataColumn
        Private dcME10_EccImpNazc7 As DataColumn
        Private dcME10_EccImpNazc8 As DataColumn
        Private dcME10_EccImpNazc9 As DataColumn
        Private dcME11_EccImpEstc1 As DataColumn
        Private dcME11_EccImpEstc2 As DataColumn
        Private dcME11_EccImpEstc3 As DataColumn
        Private dcME11_EccImpEstc4 As DataColumn
        Private dcME11_EccImpEstc5 As DataColumn
        Private dcME11_EccImpEstc6 As DataColumn
        Private dcME11_EccImpEstc7 As DataColumn
        Private dcME11_EccImpEstc8 As DataColumn
        Private dcME11_EccImpEstc9 As DataColumn
        Private dcME12_ImpNazResc2 As DataColumn
        Private dcME12_ImpNazResc3 As DataColumn
        Private dcME12_ImpNazResc4 As DataColumn
        Private dcME12_ImpNazResc5 As DataColumn
        Private dcME12_ImpNazResc6 As DataColumn
        Private dcME12_ImpNazResc7 As DataColumn
        Private dcME12_ImpNazResc8 As DataColumn
        Private dcME12_ImpNazResc9 As DataColumn
        Private dcME13_ImpEstResc2 As DataColumn
        Private dcME13_ImpEstResc3 As DataColumn
        Private dcME13_ImpEstResc4 As DataColumn
        Private dcME13_ImpEstResc5 As DataColumn
        Private dcME13_ImpEstResc6 As DataColumn
        Private dcME13_ImpEstResc7 As DataColumn
        Private dcME13_ImpEstResc8 As DataColumn
        Private dcME13_ImpEstResc9 As DataColumn
        Private dcME14_TotNaz As DataColumn
        Private dcME14_TotEst As DataColumn
        Private dcME14_Cred As DataColumn
        Private dcME14_Flag As DataColumn
        Private dcME14_ValRif As DataColumn
        Private dcEccImpNaz_IB As DataColumn
        Private dcEccImpEst_IB As DataColumn
        Private dcArt168Ter As DataColumn
        Private dcME14_QuoBranch As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#End Region

#Region "Metodi New"
        Friend Sub New()
            ' The name passed to the base must stay identical to the key the outer set uses in
            ' Tables("760_319") and in its deserialization constructor. Renaming it here alone
            ' would leave both lookups returning Nothing.
            MyBase.New("760_319")
            ' Columns and the unique constraint are created before the framework properties below
            ' are assigned, so the table is fully shaped when this constructor returns.
            InitClass()
            'campi per il db unico
            NomeDatabase = "BNSTUDIO-2023" 'lo trovo nel file di configurazione
            YearForDbUnico = "2023" 'anno da considerare per identificare i db per gia migrati
            'tipo dati
            Schema = ""
            OrdineAggiornamento = 0 'a seconda della priorità in cui si vogliono predimensionare le 
            'tabelle rispetto ad un'altra.
            ProgramNs = "lannodor" 'è il prefisso che si usa per tutte le dll caricabili che utilizzano il ns framework (es.:PST, PSTDISTB)

        End Sub

        ''' <summary>
        ''' Used only by the deserialization path. It takes nothing but the name from the given
        ''' table: no columns, no constraint, and no call to InitClass. The table stays empty of
        ''' structure until the outer set's Merge adds the columns and InitVars binds the fields.
        ''' The framework values below repeat those of the other constructor, and a change to one
        ''' must be copied to the other.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            'campi per il db unico
            NomeDatabase = "BNSTUDIO-2023" 'lo trovo nel file di configurazione
            YearForDbUnico = "2023" 'anno da considerare per identificare i db per gia migrati
            'tipo dati
            Schema = ""
            OrdineAggiornamento = 0 'a seconda della priorità in cui si vogliono predimensionare le 
            'tabelle rispetto ad un'altra.
            ProgramNs = "lannodor" 'è il prefisso che si usa per tutte le dll caricabili che utilizzano il ns framework (es.:PST, PSTDISTB)
        End Sub
#End Region

#Region "Init Vars"
        ' initialize member variables
        Friend Sub InitVars()
            ' Rebinds every column field by name. A column that is missing from a loaded schema
            ' leaves bridator field Nothing, and the matching row property then fails on use.
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCodEst = Columns("CodEst")
            dcRipAutomatico = Columns("RipAutomatico")
            dcCalcolo = Columns("Calcolo")
            dcCasiPar = Columns("CasiPar")
            dcME10_EccImpNazc1 = Columns("ME10_EccImpNazc1")
            dcME10_EccImpNazc2 = Columns("ME10_EccImpNazc2")
            dcME10_EccImpNazc3 = Columns("ME10_EccImpNazc3")
            dcME10_EccImpNazc4 = Columns("ME10_EccImpNazc4")
            dcME10_EccImpNazc5 = Columns("ME10_EccImpNazc5")
            dcME10_EccImpNazc6 = Columns("ME10_EccImpNazc6")
            dcME10_EccImpNazc7 = Columns("ME10_EccImpNazc7")
            dcME10_EccImpNazc8 = Columns("ME10_EccImpNazc8")
            dcME10_EccImpNazc9 = Columns("ME10_EccImpNazc9")
            dcME11_EccImpEstc1 = Columns("ME11_EccImpEstc1")
            dcME11_EccImpEstc2 = Columns("ME11_EccImpEstc2")
            dcME11_EccImpEstc3 = Columns("ME11_EccImpEstc3")
            dcME11_EccImpEstc4 = Columns("ME11_EccImpEstc4")
            dcME11_EccImpEstc5 = Columns("ME11_EccImpEstc5")
            dcME11_EccImpEstc6 = Columns("ME11_EccImpEstc6")
            dcME11_EccImpEstc7 = Columns("ME11_EccImpEstc7")
            dcME11_EccImpEstc8 = Columns("ME11_EccImpEstc8")
            dcME11_EccImpEstc9 = Columns("ME11_EccImpEstc9")
            dcME12_ImpNazResc2 = Columns("ME12_ImpNazResc2")
            dcME12_ImpNazResc3 = Columns("ME12_ImpNazResc3")
            dcME12_ImpNazResc4 = Columns("ME12_ImpNazResc4")
            dcME12_ImpNazResc5 = Columns("ME12_ImpNazResc5")
            dcME12_ImpNazResc6 = Columns("ME12_ImpNazResc6")
            dcME12_ImpNazResc7 = Columns("ME12_ImpNazResc7")
            dcME12_ImpNazResc8 = Columns("ME12_ImpNazResc8")
            dcME12_ImpNazResc9 = Columns("ME12_ImpNazResc9")
            dcME13_ImpEstResc2 = Columns("ME13_ImpEstResc2")
            dcME13_ImpEstResc3 = Columns("ME13_ImpEstResc3")
            dcME13_ImpEstResc4 = Columns("ME13_ImpEstResc4")
            dcME13_ImpEstResc5 = Columns("ME13_ImpEstResc5")
            dcME13_ImpEstResc6 = Columns("ME13_ImpEstResc6")
            dcME13_ImpEstResc7 = Columns("ME13_ImpEstResc7")
            dcME13_ImpEstResc8 = Columns("ME13_ImpEstResc8")
            dcME13_ImpEstResc9 = Columns("ME13_ImpEstResc9")
            dcME14_TotNaz = Columns("ME14_TotNaz")
            dcME14_TotEst = Columns("ME14_TotEst")
            dcME14_Cred = Columns("ME14_Cred")
            dcME14_Flag = Columns("ME14_Flag")
            dcME14_ValRif = Columns("ME14_ValRif")
            dcEccImpNaz_IB = Columns("EccImpNaz_IB")
            dcEccImpEst_IB = Columns("EccImpEst_IB")
            dcArt168Ter = Columns("Art168Ter")
            dcME14_QuoBranch = Columns("ME14_QuoBranch")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub
#End Region

#Region "Init Class"
        Private Sub InitClass()
            ' Every column uses MappingType.Element, so it is written as a child element in XML
            ' output. For string columns, ADO.NET rejects any value longer than MaxLength with an
            ' ArgumentException. With a limit of 1 on FLAG, "S" is stored and "SI" is refused.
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
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' "PK" is only an entry in ExtendedProperties, and ADO.NET itself enforces nothing
            ' with it. The flagged set is ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, CodEst
            ' and RipAutomatico, which differs from the five columns of the unique constraint
            ' built at the end of this method. Code that reads the flag and code that uses
            ' FindByKey therefore see different keys.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodEst.MaxLength = 3
            dcCodEst.ExtendedProperties.Add("PK", True)
            Columns.Add(dcCodEst)
            dcRipAutomatico = New DataColumn("RipAutomatico", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRipAutomatico.MaxLength = 1
            dcRipAutomatico.ExtendedProperties.Add("PK", True)
            Columns.Add(dcRipAutomatico)
            ' Calcolo is stored as Int16. The row property limits what may be written to it, while
            ' the column itself accepts any Int16.
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcolo)
            dcCasiPar = New DataColumn("CasiPar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCasiPar.MaxLength = 1
            Columns.Add(dcCasiPar)
            ' The Int64 amount columns come in four numbered groups, all allowing DBNull: ME10 and
            ' ME11 run from suffix 1 to 9 (nine columns each), while ME12 and ME13 start at 2 and
            ' run to 9 (eight each). Code that loops over suffixes must start ME12 and ME13 at 2,
            ' or the column lookup returns Nothing.
            dcME10_EccImpNazc1 = New DataColumn("ME10_EccImpNazc1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME10_EccImpNazc1)
            dcME10_EccImpNazc2 = New DataColumn("ME10_EccImpNazc2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME10_EccImpNazc2)
            dcME10_EccImpNazc3 = New DataColumn("ME10_EccImpNazc3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME10_EccImpNazc3)
            dcME10_EccImpNazc4 = New DataColumn("ME10_EccImpNazc4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME10_EccImpNazc4)
            dcME10_EccImpNazc5 = New DataColumn("ME10_EccImpNazc5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME10_EccImpNazc5)
            dcME10_EccImpNazc6 = New DataColumn("ME10_EccImpNazc6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME10_EccImpNazc6)
            dcME10_EccImpNazc7 = New DataColumn("ME10_EccImpNazc7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME10_EccImpNazc7)
            dcME10_EccImpNazc8 = New DataColumn("ME10_EccImpNazc8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME10_EccImpNazc8)
            dcME10_EccImpNazc9 = New DataColumn("ME10_EccImpNazc9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME10_EccImpNazc9)
            dcME11_EccImpEstc1 = New DataColumn("ME11_EccImpEstc1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME11_EccImpEstc1)
            dcME11_EccImpEstc2 = New DataColumn("ME11_EccImpEstc2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME11_EccImpEstc2)
            dcME11_EccImpEstc3 = New DataColumn("ME11_EccImpEstc3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME11_EccImpEstc3)
            dcME11_EccImpEstc4 = New DataColumn("ME11_EccImpEstc4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME11_EccImpEstc4)
            dcME11_EccImpEstc5 = New DataColumn("ME11_EccImpEstc5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME11_EccImpEstc5)
            dcME11_EccImpEstc6 = New DataColumn("ME11_EccImpEstc6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME11_EccImpEstc6)
            dcME11_EccImpEstc7 = New DataColumn("ME11_EccImpEstc7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME11_EccImpEstc7)
            dcME11_EccImpEstc8 = New DataColumn("ME11_EccImpEstc8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME11_EccImpEstc8)
            dcME11_EccImpEstc9 = New DataColumn("ME11_EccImpEstc9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME11_EccImpEstc9)
            dcME12_ImpNazResc2 = New DataColumn("ME12_ImpNazResc2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME12_ImpNazResc2)
            dcME12_ImpNazResc3 = New DataColumn("ME12_ImpNazResc3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME12_ImpNazResc3)
            dcME12_ImpNazResc4 = New DataColumn("ME12_ImpNazResc4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME12_ImpNazResc4)
            dcME12_ImpNazResc5 = New DataColumn("ME12_ImpNazResc5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME12_ImpNazResc5)
            dcME12_ImpNazResc6 = New DataColumn("ME12_ImpNazResc6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME12_ImpNazResc6)
            dcME12_ImpNazResc7 = New DataColumn("ME12_ImpNazResc7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME12_ImpNazResc7)
            dcME12_ImpNazResc8 = New DataColumn("ME12_ImpNazResc8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME12_ImpNazResc8)
            dcME12_ImpNazResc9 = New DataColumn("ME12_ImpNazResc9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME12_ImpNazResc9)
            dcME13_ImpEstResc2 = New DataColumn("ME13_ImpEstResc2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME13_ImpEstResc2)
            dcME13_ImpEstResc3 = New DataColumn("ME13_ImpEstResc3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME13_ImpEstResc3)
            dcME13_ImpEstResc4 = New DataColumn("ME13_ImpEstResc4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME13_ImpEstResc4)
            dcME13_ImpEstResc5 = New DataColumn("ME13_ImpEstResc5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME13_ImpEstResc5)
            dcME13_ImpEstResc6 = New DataColumn("ME13_ImpEstResc6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME13_ImpEstResc6)
            dcME13_ImpEstResc7 = New DataColumn("ME13_ImpEstResc7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME13_ImpEstResc7)
            dcME13_ImpEstResc8 = New DataColumn("ME13_ImpEstResc8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME13_ImpEstResc8)
            dcME13_ImpEstResc9 = New DataColumn("ME13_ImpEstResc9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME13_ImpEstResc9)
            dcME14_TotNaz = New DataColumn("ME14_TotNaz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME14_TotNaz)
            dcME14_TotEst = New DataColumn("ME14_TotEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME14_TotEst)
            dcME14_Cred = New DataColumn("ME14_Cred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME14_Cred)
            ' ME14_Flag is the only column besides Calcolo typed Int16. Unlike Calcolo, no
            ' restriction on its values is applied anywhere in this file.
            dcME14_Flag = New DataColumn("ME14_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME14_Flag)
            dcME14_ValRif = New DataColumn("ME14_ValRif", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME14_ValRif)
            dcEccImpNaz_IB = New DataColumn("EccImpNaz_IB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEccImpNaz_IB)
            dcEccImpEst_IB = New DataColumn("EccImpEst_IB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEccImpEst_IB)
            dcArt168Ter = New DataColumn("Art168Ter", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcArt168Ter.MaxLength = 1
            Columns.Add(dcArt168Ter)
            dcME14_QuoBranch = New DataColumn("ME14_QuoBranch", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME14_QuoBranch)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' Sys_Identity is filled automatically when a row is created. In an empty table with
            ' seed 1 and step 1, three successive New_760_319Row calls give 1, 2 and 3. Because it
            ' is also part of the unique constraint, rows whose other key parts are equal still
            ' stay distinct.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' Sys_NumDic allows no null and has no default or auto-increment. A row added without
            ' a value for it is refused by Rows.Add with a NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)


            ' The final True makes this constraint the table's PrimaryKey, which Rows.Find in
            ' FindByKey depends on; without a primary key Find throws MissingPrimaryKeyException.
            ' The column order fixed here is the order FindByKey must pass values in. Adding a
            ' second row with the same five values throws ConstraintException while constraints
            ' are enforced.
            Constraints.Add(New UniqueConstraint("Uqc760_319", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))


        End Sub
#End Region

#Region "Dichiarazione Colonne della tabella 760_319"
        ''' <summary>
        ''' Each accessor returns the cached field, never looking the column up again. After a clone
        ''' or deserialization it reflects whatever InitVars last bound, and it is Nothing for any
        ''' column that InitVars could not find by name.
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

        Public ReadOnly Property CodEstColumn() As DataColumn
            Get
                Return dcCodEst
            End Get
        End Property

        Public ReadOnly Property RipAutomaticoColumn() As DataColumn
            Get
                Return dcRipAutomatico
            End Get
        End Property
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property
        Public ReadOnly Property CasiParColumn() As DataColumn
            Get
                Return dcCasiPar
            End Get
        End Property
        Public ReadOnly Property ME10_EccImpNazc1Column() As DataColumn
            Get
                Return dcME10_EccImpNazc1
            End Get
        End Property
        Public ReadOnly Property ME10_EccImpNazc2Column() As DataColumn
            Get
                Return dcME10_EccImpNazc2
            End Get
        End Property
        Public ReadOnly Property ME10_EccImpNazc3Column() As DataColumn
            Get
                Return dcME10_EccImpNazc3
            End Get
        End Property
        Public ReadOnly Property ME10_EccImpNazc4Column() As DataColumn
            Get
                Return dcME10_EccImpNazc4
            End Get
        End Property
        Public ReadOnly Property ME10_EccImpNazc5Column() As DataColumn
            Get
                Return dcME10_EccImpNazc5
            End Get
        End Property
        Public ReadOnly Property ME10_EccImpNazc6Column() As DataColumn
            Get
                Return dcME10_EccImpNazc6
            End Get
        End Property
        Public ReadOnly Property ME10_EccImpNazc7Column() As DataColumn
            Get
                Return dcME10_EccImpNazc7
            End Get
        End Property
        Public ReadOnly Property ME10_EccImpNazc8Column() As DataColumn
            Get
                Return dcME10_EccImpNazc8
            End Get
        End Property
        Public ReadOnly Property ME10_EccImpNazc9Column() As DataColumn
            Get
                Return dcME10_EccImpNazc9
            End Get
        End Property
        Public ReadOnly Property ME11_EccImpEstc1Column() As DataColumn
            Get
                Return dcME11_EccImpEstc1
            End Get
        End Property
        Public ReadOnly Property ME11_EccImpEstc2Column() As DataColumn
            Get
                Return dcME11_EccImpEstc2
            End Get
        End Property
        Public ReadOnly Property ME11_EccImpEstc3Column() As DataColumn
            Get
                Return dcME11_EccImpEstc3
            End Get
        End Property
        Public ReadOnly Property ME11_EccImpEstc4Column() As DataColumn
            Get
                Return dcME11_EccImpEstc4
            End Get
        End Property
        Public ReadOnly Property ME11_EccImpEstc5Column() As DataColumn
            Get
                Return dcME11_EccImpEstc5
            End Get
        End Property
        Public ReadOnly Property ME11_EccImpEstc6Column() As DataColumn
            Get
                Return dcME11_EccImpEstc6
            End Get
        End Property
        Public ReadOnly Property ME11_EccImpEstc7Column() As DataColumn
            Get
                Return dcME11_EccImpEstc7
            End Get
        End Property
        Public ReadOnly Property ME11_EccImpEstc8Column() As DataColumn
            Get
                Return dcME11_EccImpEstc8
            End Get
        End Property
        Public ReadOnly Property ME11_EccImpEstc9Column() As DataColumn
            Get
                Return dcME11_EccImpEstc9
            End Get
        End Property
        Public ReadOnly Property ME12_ImpNazResc2Column() As DataColumn
            Get
                Return dcME12_ImpNazResc2
            End Get
        End Property
        Public ReadOnly Property ME12_ImpNazResc3Column() As DataColumn
            Get
                Return dcME12_ImpNazResc3
            End Get
        End Property
        Public ReadOnly Property ME12_ImpNazResc4Column() As DataColumn
            Get
                Return dcME12_ImpNazResc4
            End Get
        End Property
        Public ReadOnly Property ME12_ImpNazResc5Column() As DataColumn
            Get
                Return dcME12_ImpNazResc5
            End Get
        End Property
        Public ReadOnly Property ME12_ImpNazResc6Column() As DataColumn
            Get
                Return dcME12_ImpNazResc6
            End Get
        End Property
        Public ReadOnly Property ME12_ImpNazResc7Column() As DataColumn
            Get
                Return dcME12_ImpNazResc7
            End Get
        End Property
        Public ReadOnly Property ME12_ImpNazResc8Column() As DataColumn
            Get
                Return dcME12_ImpNazResc8
            End Get
        End Property
        Public ReadOnly Property ME12_ImpNazResc9Column() As DataColumn
            Get
                Return dcME12_ImpNazResc9
            End Get
        End Property
        Public ReadOnly Property ME13_ImpEstResc2Column() As DataColumn
            Get
                Return dcME13_ImpEstResc2
            End Get
        End Property
        Public ReadOnly Property ME13_ImpEstResc3Column() As DataColumn
            Get
                Return dcME13_ImpEstResc3
            End Get
        End Property
        Public ReadOnly Property ME13_ImpEstResc4Column() As DataColumn
            Get
                Return dcME13_ImpEstResc4
            End Get
        End Property
        Public ReadOnly Property ME13_ImpEstResc5Column() As DataColumn
            Get
                Return dcME13_ImpEstResc5
            End Get
        End Property
        Public ReadOnly Property ME13_ImpEstResc6Column() As DataColumn
            Get
                Return dcME13_ImpEstResc6
            End Get
        End Property
        Public ReadOnly Property ME13_ImpEstResc7Column() As DataColumn
            Get
                Return dcME13_ImpEstResc7
            End Get
        End Property
        Public ReadOnly Property ME13_ImpEstResc8Column() As DataColumn
            Get
                Return dcME13_ImpEstResc8
            End Get
        End Property
        Public ReadOnly Property ME13_ImpEstResc9Column() As DataColumn
            Get
                Return dcME13_ImpEstResc9
            End Get
        End Property
        Public ReadOnly Property ME14_TotNazColumn() As DataColumn
            Get
                Return dcME14_TotNaz
            End Get
        End Property
        Public ReadOnly Property ME14_TotEstColumn() As DataColumn
            Get
                Return dcME14_TotEst
            End Get
        End Property
        Public ReadOnly Property ME14_CredColumn() As DataColumn
            Get
                Return dcME14_Cred
            End Get
        End Property
        Public ReadOnly Property ME14_FlagColumn() As DataColumn
            Get
                Return dcME14_Flag
            End Get
        End Property
        Public ReadOnly Property ME14_ValRifColumn() As DataColumn
            Get
                Return dcME14_ValRif
            End Get
        End Property
        Public ReadOnly Property EccImpNaz_IBColumn() As DataColumn
            Get
                Return dcEccImpNaz_IB
            End Get
        End Property
        Public ReadOnly Property EccImpEst_IBColumn() As DataColumn
            Get
                Return dcEccImpEst_IB
            End Get
        End Property
        Public ReadOnly Property Art168TerColumn() As DataColumn
            Get
                Return dcArt168Ter
            End Get
        End Property
        Public ReadOnly Property ME14_QuoBranchColumn() As DataColumn
            Get
                Return dcME14_QuoBranch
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


#End Region

#Region "Collection di oggetti e metodi New, Delete e GetEnumerator"
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges removes them. A loop
                ' up to Count can therefore reach rows whose current values cannot be read.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' An index outside 0 to Count - 1 throws IndexOutOfRangeException. A Deleted row is
        ''' returned like any other, and reading bridator current fields throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_319Row
            Get
                ' The cast always holds for rows of this table, because NewRowFromBuilder creates
                ' every row as a _760_319Row.
                Return CType(Rows(index), _760_319Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' DataTable.Clone copies columns and constraints but no rows. The cast relies on the
            ' base producing an object of this same class.
            Dim cln As _760_319DataTable = CType(MyBase.Clone(), _760_319DataTable)
            ' Without this call the clone's column fields would be left unbound instead of
            ' pointing at the clone's own columns, and row properties on the clone would not work.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The row returned is detached. It already holds bridator Sys_Identity value but is not part of
        ''' Rows until it is passed to Add_760_319Row.
        ''' </summary>
        Public Function New_760_319Row() As _760_319Row
            ' NewRow builds the row through NewRowFromBuilder, so the cast holds. The
            ' auto-increment counter of Sys_Identity has already moved on by the time the row is
            ' returned.
            Return CType(NewRow(), _760_319Row)
        End Function

        Public Sub Remove_760_319Row(ByVal row As _760_319Row)
            ' Rows.Remove takes the row out of the collection entirely, instead of marking it
            ' Deleted the way DataRow.Delete does. A later change-tracking pass will not see it as
            ' a deletion.
            Rows.Remove(row)
        End Sub

        Public Sub Add_760_319Row(ByVal row As _760_319Row)
            ' Rows.Add is where the table's rules are checked: a missing Sys_NumDic, a duplicate
            ' of the five-column key while constraints are enforced, or a row already belonging to
            ' a table all make it throw. The row is then added in state Added.
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the underlying DataRow objects, including rows marked Deleted. Callers
            ' cast each item to _760_319Row, which always succeeds for this table.
            Return Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' ADO.NET calls this whenever it needs a new row object: for NewRow, loading, merging
            ' or deserializing. Every row of this table is therefore a _760_319Row.
            Return New _760_319Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Reports the typed row class to the base DataTable, which uses it, for example, to
            ' create row arrays of the right element type.
            Return GetType(_760_319Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_319Row
            ' Values must be given in the constraint's column order: ChiavePadreDic,
            ' ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity. Returns Nothing when no
            ' row matches. CodEst and RipAutomatico, although flagged "PK", play no part in this
            ' lookup.
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_319Row)
        End Function


#End Region

    End Class
#End Region

#Region "Classe per la definizione della rowdella tabella 760_319"
    <DebuggerStepThrough()> _
    Public Class _760_319Row
        Inherits DataRowBase

        ''' <summary>
        ''' Reference to the owning typed table, fixed when the row is built, through which every
        ''' property reaches its column.
        ''' </summary>
        Private dt760_319 As _760_319DataTable
#Region "New"
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already attached the row to its table, so Table is set and, for rows
            ' of this table, casts to the typed class. If the table's fields are later rebound,
            ' the row sees the new values because it reads them through this reference each time.
            dt760_319 = CType(Table, _760_319DataTable)

        End Sub
#End Region

#Region "Property per ogni colonna della tabella 760_319"
        Public Property FLAG() As String
            Get
                ' The string getters pass the raw cell, which may be DBNull, together with the
                ' column name to GetFieldString. How DBNull is turned into a string is decided
                ' there, not here.
                Return GetFieldString(Me(dt760_319.FLAGColumn), dt760_319.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setters add no check of their own. The MaxLength of the column still applies
                ' when the value reaches the row.
                SetField(Me(dt760_319.FLAGColumn), Value, dt760_319.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_319.DatVarColumn), dt760_319.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_319.DatVarColumn), Value, dt760_319.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_319.OraVarColumn), dt760_319.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_319.OraVarColumn), Value, dt760_319.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_319.FlagEditColumn), dt760_319.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_319.FlagEditColumn), Value, dt760_319.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_319.ChiavePadreDicColumn), dt760_319.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_319.ChiavePadreDicColumn), Value, dt760_319.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_319.ChiavePadreCustomColumn), dt760_319.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_319.ChiavePadreCustomColumn), Value, dt760_319.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_319.ChiaveCustomColumn), dt760_319.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_319.ChiaveCustomColumn), Value, dt760_319.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodEst() As String
            Get
                Return GetFieldString(Me(dt760_319.CodEstColumn), dt760_319.CodEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_319.CodEstColumn), Value, dt760_319.CodEstColumn.ColumnName)
            End Set
        End Property

        Public Property RipAutomatico() As String
            Get
                Return GetFieldString(Me(dt760_319.RipAutomaticoColumn), dt760_319.RipAutomaticoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_319.RipAutomaticoColumn), Value, dt760_319.RipAutomaticoColumn.ColumnName)
            End Set
        End Property
        Public Property Calcolo() As System.Int16
            Get
                ' Calcolo is read through GetFieldShort, the Int16 counterpart of the string and
                ' long helpers.
                Return GetFieldShort(Me(dt760_319.CalcoloColumn), dt760_319.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' The check is a substring test on the text of the value. For 0 and 1 the text is
                ' found in the constant. For 2, "2" is not found. For 10, "10" is not found. For
                ' -1, "-1" is not found. Only 0 and 1 get past it, because an Int16 can never
                ' format to "|" or "0|1".
                Const c_Values As String = "0|1" 'permetto solo i valori "0|" e "|1"
                If Not c_Values.Contains(Value.ToString) Then
                    ' MsgBox shows a modal message and blocks until it is closed. The property
                    ' then exits without writing, so the cell keeps its previous value and the
                    ' caller receives no exception or return signal that the write was refused.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_319", Value.ToString))
                    Exit Property
                End If
                SetField(Me(dt760_319.CalcoloColumn), Value, dt760_319.CalcoloColumn.ColumnName)
            End Set
        End Property
        Public Property CasiPar() As String
            Get
                Return GetFieldString(Me(dt760_319.CasiParColumn), dt760_319.CasiParColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_319.CasiParColumn), Value, dt760_319.CasiParColumn.ColumnName)
            End Set
        End Property
        Public Property ME10_EccImpNazc1() As System.Int64
            Get
                ' The parameterless getter of every Int64 column is the parameterized overload
                ' with False, so both read the same cell through GetFieldlong.
                Return GetFieldlong(Me(dt760_319.ME10_EccImpNazc1Column), dt760_319.ME10_EccImpNazc1Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME10_EccImpNazc1Column), Value, dt760_319.ME10_EccImpNazc1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that passes the caller's flag straight to GetFieldlong. Apart from
        ''' that flag, it reads exactly what the parameterless getter reads. Every Int64 column of
        ''' this row follows this same pair pattern.
        ''' </summary>
        Public ReadOnly Property ME10_EccImpNazc1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME10_EccImpNazc1Column), dt760_319.ME10_EccImpNazc1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME10_EccImpNazc2() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME10_EccImpNazc2Column), dt760_319.ME10_EccImpNazc2Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME10_EccImpNazc2Column), Value, dt760_319.ME10_EccImpNazc2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME10_EccImpNazc2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME10_EccImpNazc2Column), dt760_319.ME10_EccImpNazc2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME10_EccImpNazc3() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME10_EccImpNazc3Column), dt760_319.ME10_EccImpNazc3Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME10_EccImpNazc3Column), Value, dt760_319.ME10_EccImpNazc3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME10_EccImpNazc3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME10_EccImpNazc3Column), dt760_319.ME10_EccImpNazc3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME10_EccImpNazc4() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME10_EccImpNazc4Column), dt760_319.ME10_EccImpNazc4Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME10_EccImpNazc4Column), Value, dt760_319.ME10_EccImpNazc4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME10_EccImpNazc4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME10_EccImpNazc4Column), dt760_319.ME10_EccImpNazc4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME10_EccImpNazc5() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME10_EccImpNazc5Column), dt760_319.ME10_EccImpNazc5Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME10_EccImpNazc5Column), Value, dt760_319.ME10_EccImpNazc5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME10_EccImpNazc5(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME10_EccImpNazc5Column), dt760_319.ME10_EccImpNazc5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME10_EccImpNazc6() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME10_EccImpNazc6Column), dt760_319.ME10_EccImpNazc6Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME10_EccImpNazc6Column), Value, dt760_319.ME10_EccImpNazc6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME10_EccImpNazc6(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME10_EccImpNazc6Column), dt760_319.ME10_EccImpNazc6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME10_EccImpNazc7() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME10_EccImpNazc7Column), dt760_319.ME10_EccImpNazc7Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME10_EccImpNazc7Column), Value, dt760_319.ME10_EccImpNazc7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME10_EccImpNazc7(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME10_EccImpNazc7Column), dt760_319.ME10_EccImpNazc7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME10_EccImpNazc8() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME10_EccImpNazc8Column), dt760_319.ME10_EccImpNazc8Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME10_EccImpNazc8Column), Value, dt760_319.ME10_EccImpNazc8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME10_EccImpNazc8(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME10_EccImpNazc8Column), dt760_319.ME10_EccImpNazc8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME10_EccImpNazc9() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME10_EccImpNazc9Column), dt760_319.ME10_EccImpNazc9Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME10_EccImpNazc9Column), Value, dt760_319.ME10_EccImpNazc9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME10_EccImpNazc9(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME10_EccImpNazc9Column), dt760_319.ME10_EccImpNazc9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The ME11 group repeats the ME10 pattern for suffixes 1 to 9, each with a read-write
        ''' property and a flag-taking read-only overload.
        ''' </summary>
        Public Property ME11_EccImpEstc1() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME11_EccImpEstc1Column), dt760_319.ME11_EccImpEstc1Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME11_EccImpEstc1Column), Value, dt760_319.ME11_EccImpEstc1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME11_EccImpEstc1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME11_EccImpEstc1Column), dt760_319.ME11_EccImpEstc1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME11_EccImpEstc2() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME11_EccImpEstc2Column), dt760_319.ME11_EccImpEstc2Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME11_EccImpEstc2Column), Value, dt760_319.ME11_EccImpEstc2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME11_EccImpEstc2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME11_EccImpEstc2Column), dt760_319.ME11_EccImpEstc2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME11_EccImpEstc3() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME11_EccImpEstc3Column), dt760_319.ME11_EccImpEstc3Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME11_EccImpEstc3Column), Value, dt760_319.ME11_EccImpEstc3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME11_EccImpEstc3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME11_EccImpEstc3Column), dt760_319.ME11_EccImpEstc3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME11_EccImpEstc4() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME11_EccImpEstc4Column), dt760_319.ME11_EccImpEstc4Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME11_EccImpEstc4Column), Value, dt760_319.ME11_EccImpEstc4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME11_EccImpEstc4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME11_EccImpEstc4Column), dt760_319.ME11_EccImpEstc4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME11_EccImpEstc5() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME11_EccImpEstc5Column), dt760_319.ME11_EccImpEstc5Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME11_EccImpEstc5Column), Value, dt760_319.ME11_EccImpEstc5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME11_EccImpEstc5(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME11_EccImpEstc5Column), dt760_319.ME11_EccImpEstc5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME11_EccImpEstc6() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME11_EccImpEstc6Column), dt760_319.ME11_EccImpEstc6Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME11_EccImpEstc6Column), Value, dt760_319.ME11_EccImpEstc6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME11_EccImpEstc6(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME11_EccImpEstc6Column), dt760_319.ME11_EccImpEstc6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME11_EccImpEstc7() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME11_EccImpEstc7Column), dt760_319.ME11_EccImpEstc7Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME11_EccImpEstc7Column), Value, dt760_319.ME11_EccImpEstc7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME11_EccImpEstc7(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME11_EccImpEstc7Column), dt760_319.ME11_EccImpEstc7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME11_EccImpEstc8() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME11_EccImpEstc8Column), dt760_319.ME11_EccImpEstc8Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME11_EccImpEstc8Column), Value, dt760_319.ME11_EccImpEstc8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME11_EccImpEstc8(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME11_EccImpEstc8Column), dt760_319.ME11_EccImpEstc8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME11_EccImpEstc9() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME11_EccImpEstc9Column), dt760_319.ME11_EccImpEstc9Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME11_EccImpEstc9Column), Value, dt760_319.ME11_EccImpEstc9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME11_EccImpEstc9(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME11_EccImpEstc9Column), dt760_319.ME11_EccImpEstc9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ME12 has no suffix 1 property, matching its columns, which start at 2. The same holds
        ''' for ME13 below.
        ''' </summary>
        Public Property ME12_ImpNazResc2() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME12_ImpNazResc2Column), dt760_319.ME12_ImpNazResc2Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME12_ImpNazResc2Column), Value, dt760_319.ME12_ImpNazResc2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME12_ImpNazResc2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME12_ImpNazResc2Column), dt760_319.ME12_ImpNazResc2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME12_ImpNazResc3() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME12_ImpNazResc3Column), dt760_319.ME12_ImpNazResc3Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME12_ImpNazResc3Column), Value, dt760_319.ME12_ImpNazResc3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME12_ImpNazResc3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME12_ImpNazResc3Column), dt760_319.ME12_ImpNazResc3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME12_ImpNazResc4() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME12_ImpNazResc4Column), dt760_319.ME12_ImpNazResc4Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME12_ImpNazResc4Column), Value, dt760_319.ME12_ImpNazResc4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME12_ImpNazResc4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME12_ImpNazResc4Column), dt760_319.ME12_ImpNazResc4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME12_ImpNazResc5() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME12_ImpNazResc5Column), dt760_319.ME12_ImpNazResc5Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME12_ImpNazResc5Column), Value, dt760_319.ME12_ImpNazResc5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME12_ImpNazResc5(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME12_ImpNazResc5Column), dt760_319.ME12_ImpNazResc5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME12_ImpNazResc6() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME12_ImpNazResc6Column), dt760_319.ME12_ImpNazResc6Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME12_ImpNazResc6Column), Value, dt760_319.ME12_ImpNazResc6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME12_ImpNazResc6(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME12_ImpNazResc6Column), dt760_319.ME12_ImpNazResc6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME12_ImpNazResc7() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME12_ImpNazResc7Column), dt760_319.ME12_ImpNazResc7Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME12_ImpNazResc7Column), Value, dt760_319.ME12_ImpNazResc7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME12_ImpNazResc7(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME12_ImpNazResc7Column), dt760_319.ME12_ImpNazResc7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME12_ImpNazResc8() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME12_ImpNazResc8Column), dt760_319.ME12_ImpNazResc8Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME12_ImpNazResc8Column), Value, dt760_319.ME12_ImpNazResc8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME12_ImpNazResc8(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME12_ImpNazResc8Column), dt760_319.ME12_ImpNazResc8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME12_ImpNazResc9() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME12_ImpNazResc9Column), dt760_319.ME12_ImpNazResc9Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME12_ImpNazResc9Column), Value, dt760_319.ME12_ImpNazResc9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME12_ImpNazResc9(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME12_ImpNazResc9Column), dt760_319.ME12_ImpNazResc9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME13_ImpEstResc2() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME13_ImpEstResc2Column), dt760_319.ME13_ImpEstResc2Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME13_ImpEstResc2Column), Value, dt760_319.ME13_ImpEstResc2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME13_ImpEstResc2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME13_ImpEstResc2Column), dt760_319.ME13_ImpEstResc2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME13_ImpEstResc3() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME13_ImpEstResc3Column), dt760_319.ME13_ImpEstResc3Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME13_ImpEstResc3Column), Value, dt760_319.ME13_ImpEstResc3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME13_ImpEstResc3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME13_ImpEstResc3Column), dt760_319.ME13_ImpEstResc3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME13_ImpEstResc4() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME13_ImpEstResc4Column), dt760_319.ME13_ImpEstResc4Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME13_ImpEstResc4Column), Value, dt760_319.ME13_ImpEstResc4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME13_ImpEstResc4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME13_ImpEstResc4Column), dt760_319.ME13_ImpEstResc4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME13_ImpEstResc5() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME13_ImpEstResc5Column), dt760_319.ME13_ImpEstResc5Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME13_ImpEstResc5Column), Value, dt760_319.ME13_ImpEstResc5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME13_ImpEstResc5(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME13_ImpEstResc5Column), dt760_319.ME13_ImpEstResc5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME13_ImpEstResc6() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME13_ImpEstResc6Column), dt760_319.ME13_ImpEstResc6Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME13_ImpEstResc6Column), Value, dt760_319.ME13_ImpEstResc6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME13_ImpEstResc6(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME13_ImpEstResc6Column), dt760_319.ME13_ImpEstResc6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME13_ImpEstResc7() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME13_ImpEstResc7Column), dt760_319.ME13_ImpEstResc7Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME13_ImpEstResc7Column), Value, dt760_319.ME13_ImpEstResc7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME13_ImpEstResc7(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME13_ImpEstResc7Column), dt760_319.ME13_ImpEstResc7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME13_ImpEstResc8() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME13_ImpEstResc8Column), dt760_319.ME13_ImpEstResc8Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME13_ImpEstResc8Column), Value, dt760_319.ME13_ImpEstResc8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME13_ImpEstResc8(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME13_ImpEstResc8Column), dt760_319.ME13_ImpEstResc8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME13_ImpEstResc9() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME13_ImpEstResc9Column), dt760_319.ME13_ImpEstResc9Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME13_ImpEstResc9Column), Value, dt760_319.ME13_ImpEstResc9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME13_ImpEstResc9(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME13_ImpEstResc9Column), dt760_319.ME13_ImpEstResc9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The ME14 amount properties follow the same Int64 pattern, each with its flag-taking
        ''' read-only overload.
        ''' </summary>
        Public Property ME14_TotNaz() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME14_TotNazColumn), dt760_319.ME14_TotNazColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME14_TotNazColumn), Value, dt760_319.ME14_TotNazColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME14_TotNaz(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME14_TotNazColumn), dt760_319.ME14_TotNazColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME14_TotEst() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME14_TotEstColumn), dt760_319.ME14_TotEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME14_TotEstColumn), Value, dt760_319.ME14_TotEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME14_TotEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME14_TotEstColumn), dt760_319.ME14_TotEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ME14_Cred() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME14_CredColumn), dt760_319.ME14_CredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME14_CredColumn), Value, dt760_319.ME14_CredColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME14_Cred(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME14_CredColumn), dt760_319.ME14_CredColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ME14_Flag has no flag-taking overload and no value check. Any Int16 written here is
        ''' passed to SetField unchanged.
        ''' </summary>
        Public Property ME14_Flag() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_319.ME14_FlagColumn), dt760_319.ME14_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                SetField(Me(dt760_319.ME14_FlagColumn), Value, dt760_319.ME14_FlagColumn.ColumnName)
            End Set
        End Property

        Public Property ME14_ValRif() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME14_ValRifColumn), dt760_319.ME14_ValRifColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME14_ValRifColumn), Value, dt760_319.ME14_ValRifColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME14_ValRif(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME14_ValRifColumn), dt760_319.ME14_ValRifColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpNaz_IB() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.EccImpNaz_IBColumn), dt760_319.EccImpNaz_IBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.EccImpNaz_IBColumn), Value, dt760_319.EccImpNaz_IBColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccImpNaz_IB(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.EccImpNaz_IBColumn), dt760_319.EccImpNaz_IBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpEst_IB() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.EccImpEst_IBColumn), dt760_319.EccImpEst_IBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.EccImpEst_IBColumn), Value, dt760_319.EccImpEst_IBColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccImpEst_IB(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.EccImpEst_IBColumn), dt760_319.EccImpEst_IBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Art168Ter holds at most one character. A longer string is refused by the column's
        ''' MaxLength when SetField writes it.
        ''' </summary>
        Public Property Art168Ter() As String
            Get
                Return GetFieldString(Me(dt760_319.Art168TerColumn), dt760_319.Art168TerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_319.Art168TerColumn), Value, dt760_319.Art168TerColumn.ColumnName)
            End Set
        End Property

        Public Property ME14_QuoBranch() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME14_QuoBranchColumn), dt760_319.ME14_QuoBranchColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_319.ME14_QuoBranchColumn), Value, dt760_319.ME14_QuoBranchColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME14_QuoBranch(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_319.ME14_QuoBranchColumn), dt760_319.ME14_QuoBranchColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is part of the five-column key. Changing it on a row already in the table is
        ''' checked against the unique constraint at once, and it is limited to three characters.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_319.Sys_NumArcColumn), dt760_319.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_319.Sys_NumArcColumn), Value, dt760_319.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Writing Sys_Identity replaces the automatic value. On a row already in the table, a
        ''' value that makes the five-column key equal to another row's makes the write throw
        ''' ConstraintException while constraints are enforced.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_319.Sys_IdentityColumn), dt760_319.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_319.Sys_IdentityColumn), Value, dt760_319.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic must be set on every new row before Add_760_319Row, because the column allows
        ''' no null and gets no automatic value.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_319.Sys_NumDicColumn), dt760_319.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_319.Sys_NumDicColumn), Value, dt760_319.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class
#End Region


End Class
