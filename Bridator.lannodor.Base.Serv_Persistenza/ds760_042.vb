' Defines a typed DataSet that holds one table named "760_042" and keeps a typed reference to it.
' The table is built in one of two ways. A fresh instance creates it through InitClass. A
' deserialized instance reads an XML schema string, wraps the "760_042" table in the typed class,
' and merges the schema so that the columns exist. In both cases the private table field and the
' table's column fields are only valid after InitVars has run against the table currently held in
' Tables, and Clone repeats that binding on the copy.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization


<Serializable(), DebuggerStepThrough()> _
Partial Public Class ds760_042
    Inherits DataSetBase

    ''' <summary>
    ''' Typed handle on the table named "760_042" in Tables; it stays Nothing when InitVars finds no
    ''' table by that name.
    ''' </summary>
    Private dt760_042 As _760_042DataTable
    ''' <summary>
    ''' Builds a ready-to-use instance: InitClass creates the typed table and adds it, so _760_042
    ''' is usable immediately.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitClass()

    End Sub

    ''' <summary>
    ''' Deserialization path: the typed table is rebuilt from the stored schema when one is present,
    ''' and the default layout is built when it is absent, before any row data is loaded.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        ' SerializationInfo.GetValue throws a SerializationException if no "XmlSchema" entry was
        ' stored, so callers must serialize that key.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

        If Not (strSchema Is Nothing) Then

            Dim ds As DataSet = New DataSet()

            ' Only the schema is read into this scratch DataSet, so it carries tables and columns
            ' but no rows.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed wrapper copies only the table name, so it starts without columns; its
            ' columns arrive through the Merge below.
            If Not (ds.Tables("760_042") Is Nothing) Then
                Me.Tables.Add(New _760_042DataTable(ds.Tables("760_042")))
            End If

            ' Name and constraint setting are copied before the Merge so the merged schema is
            ' applied under the same EnforceConstraints value as the source.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges False and MissingSchemaAction.Add add every column missing from the
            ' typed table, and any other table in the schema, as plain DataTables.
            Me.Merge(ds, False, MissingSchemaAction.Add)

            ' Must follow the Merge, because the column fields can only be found once the merged
            ' columns are in place.
            InitVars()

        Else

            InitClass()

        End If

        ' Loads the serialized row data last, so rows land in the typed table that now has its
        ' full column set.
        GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the typed field after Tables has been replaced or filled, for example after
    ''' deserialization or Clone.
    ''' </summary>
    Friend Overloads Sub InitVars()

        ' CType expects the table found under this name to be a _760_042DataTable; a lookup that
        ' finds nothing yields Nothing, which the next line skips.
        dt760_042 = CType(MyBase.Tables("760_042"), _760_042DataTable)

        If Not dt760_042 Is Nothing Then dt760_042.InitVars()

    End Sub

    ''' <summary>
    ''' Sets up the default single-table layout; the serialization constructor uses it only when no
    ''' schema was stored.
    ''' </summary>
    Private Overloads Sub InitClass()

        Me.DataSetName = "ds760_042"
        Me.EnforceConstraints = True

        ' Uses the parameterless table constructor, which also runs the table's own InitClass.
        dt760_042 = New _760_042DataTable()

        Me.Tables.Add(dt760_042)

    End Sub

    ''' <summary>
    ''' Returning False tells property-persistence logic not to write out the Tables collection; the
    ''' table is rebuilt by InitClass or from the stored schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are likewise not persisted through this property.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans Tables in order and returns the first table whose runtime type equals objtype exactly;
    ''' subclasses do not match, and Nothing is returned when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(objtype As System.Type) As DataTableBase
        For Each itm As DataTable In MyBase.Tables
            ' For the cast below to succeed, objtype must name a DataTableBase subclass.
            If itm.GetType().Equals(objtype) Then
                Return CType(itm, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Exposes the field bound by InitClass or InitVars; it can be Nothing if the stored schema had
    ''' no "760_042" table.
    ''' </summary>
    Public ReadOnly Property _760_042() As _760_042DataTable
        Get
            Return Me.dt760_042
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies schema but no rows. InitVars rebinds the typed field and bridator columns
    ''' to the copy's own table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet

        Dim cln As ds760_042 = CType(MyBase.Clone, ds760_042)
        cln.InitVars()

        Return cln

    End Function


    <DebuggerStepThrough()> _
    Partial Public Class _760_042DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One field per column, each filled by name in InitVars; a field stays Nothing when its
        ''' column is absent from the table.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_L As DataColumn
        Private dcL1Tipo As DataColumn
        Private dcL1Uti As DataColumn
        Private dcL1UtiDiCui As DataColumn
        Private dcL1Red As DataColumn
        Private dcL1BTipo As DataColumn
        Private dcL1BUti As DataColumn
        Private dcL1BUtiDiCui As DataColumn
        Private dcL1BRed As DataColumn
        Private dcL1CTipo As DataColumn
        Private dcL1CUti As DataColumn
        Private dcL1CUtiDiCui As DataColumn
        Private dcL1CRed As DataColumn
        Private dcL1DTipo As DataColumn
        Private dcL1DUti As DataColumn
        Private dcL1DUtiDiCui As DataColumn
        Private dcL1DRed As DataColumn
        Private dcL1ETipo As DataColumn
        Private dcL1EUti As DataColumn
        Private dcL1EUtiDiCui As DataColumn
        Private dcL1ERed As DataColumn
        Private dcL2Tipo As DataColumn
        Private dcL2Red As DataColumn
        Private dcL2Rit As DataColumn
        Private dcL2BTipo As DataColumn
        Private dcL2BRed As DataColumn
        Private dcL2BRit As DataColumn
        Private dcL2CTipo As DataColumn
        Private dcL2CRed As DataColumn
        Private dcL2CRit As DataColumn
        Private dcL2DTipo As DataColumn
        Private dcL2DRed As DataColumn
        Private dcL2DRit As DataColumn
        Private dcL2ETipo As DataColumn
        Private dcL2ERed As DataColumn
        Private dcL2ERit As DataColumn
        Private dcL2FTipo As DataColumn
        Private dcL2FRed As DataColumn
        Private dcL2FRit As DataColumn
        Private dcL2GTipo As DataColumn
        Private dcL2GRed As DataColumn
        Private dcL2GRit As DataColumn
        Private dcL2HTipo As DataColumn
        Private dcL2HRed As DataColumn
        Private dcL2HRit As DataColumn
        Private dcL2ITipo As DataColumn
        Private dcL2IRed As DataColumn
        Private dcL2IRit As DataColumn
        Private dcL2JTipo As DataColumn
        Private dcL2JRed As DataColumn
        Private dcL2JRit As DataColumn
        Private dcL2KTipo As DataColumn
        Private dcL2KRed As DataColumn
        Private dcL2KRit As DataColumn
        Private dcL3TotRed As DataColumn
        Private dcL3TotRit As DataColumn
        Private dcL3TotRedTrust As DataColumn
        Private dcL3TotRitTrust As DataColumn
        Private dcNumMod_IB As DataColumn
        Private dcL4Redd As DataColumn
        Private dcL4Redd_Trust As DataColumn
        Private dcL4Fondi As DataColumn
        Private dcL4FondiTrust As DataColumn
        Private dcL4CredEstero As DataColumn
        Private dcL4CredEsteroTrust As DataColumn
        Private dcL4Rit As DataColumn
        Private dcL4Rit_Trust As DataColumn
        Private dcL4EccImp As DataColumn
        Private dcL4AltriCred As DataColumn
        Private dcL4AltriCred_Trust As DataColumn
        Private dcL4AccVers As DataColumn
        Private dcL4AccVersTrust As DataColumn
        Private dcL4ImpEst As DataColumn
        Private dcL4ImpEstTrust As DataColumn
        Private dcL4RecImpSos As DataColumn
        Private dcL4RecImpSosTrust As DataColumn
        Private dcL5Red As DataColumn
        Private dcL5Spe As DataColumn


        ''' <summary>
        ''' Creates a standalone table named "760_042", calls InitClass, and then sets the fixed
        ''' database name, year, empty schema, update order 0 and program namespace inherited from
        ''' DataTableBase.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_042")
            InitClass()
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Used when a schema-derived table is wrapped; only TableName is taken from the argument,
        ''' and InitClass is not called, so columns must be added later.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            ' Sets the same inherited settings as the parameterless constructor, so both
            ' construction paths carry identical database metadata.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Re-resolves every column field by name from this table's current Columns collection. It
        ''' must run after columns are added or replaced, since the fields otherwise keep pointing
        ''' at old or missing columns.
        ''' </summary>
        Friend Overloads Sub InitVars()

            ' The DataColumnCollection string indexer returns Nothing for a name it does not
            ' contain, so a missing column leaves its field empty rather than raising an error.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_L = MyBase.Columns("Calc_L")
            dcL1Tipo = MyBase.Columns("L1Tipo")
            dcL1Uti = MyBase.Columns("L1Uti")
            dcL1UtiDiCui = MyBase.Columns("L1UtiDiCui")
            dcL1Red = MyBase.Columns("L1Red")
            dcL1BTipo = MyBase.Columns("L1BTipo")
            dcL1BUti = MyBase.Columns("L1BUti")
            dcL1BUtiDiCui = MyBase.Columns("L1BUtiDiCui")
            dcL1BRed = MyBase.Columns("L1BRed")
            dcL1CTipo = MyBase.Columns("L1CTipo")
            dcL1CUti = MyBase.Columns("L1CUti")
            dcL1CUtiDiCui = MyBase.Columns("L1CUtiDiCui")
            dcL1CRed = MyBase.Columns("L1CRed")
            dcL1DTipo = MyBase.Columns("L1DTipo")
            dcL1DUti = MyBase.Columns("L1DUti")
            dcL1DUtiDiCui = MyBase.Columns("L1DUtiDiCui")
            dcL1DRed = MyBase.Columns("L1DRed")
            dcL1ETipo = MyBase.Columns("L1ETipo")
            dcL1EUti = MyBase.Columns("L1EUti")
            dcL1EUtiDiCui = MyBase.Columns("L1EUtiDiCui")
            dcL1ERed = MyBase.Columns("L1ERed")
            dcL2Tipo = MyBase.Columns("L2Tipo")
            dcL2Red = MyBase.Columns("L2Red")
            dcL2Rit = MyBase.Columns("L2Rit")
            dcL2BTipo = MyBase.Columns("L2BTipo")
            dcL2BRed = MyBase.Columns("L2BRed")
            dcL2BRit = MyBase.Columns("L2BRit")
            dcL2CTipo = MyBase.Columns("L2CTipo")
            dcL2CRed = MyBase.Columns("L2CRed")
            dcL2CRit = MyBase.Columns("L2CRit")
            dcL2DTipo = MyBase.Columns("L2DTipo")
            dcL2DRed = MyBase.Columns("L2DRed")
            dcL2DRit = MyBase.Columns("L2DRit")
            dcL2ETipo = MyBase.Columns("L2ETipo")
            dcL2ERed = MyBase.Columns("L2ERed")
            dcL2ERit = MyBase.Columns("L2ERit")
            dcL2FTipo = MyBase.Columns("L2FTipo")
            dcL2FRed = MyBase.Columns("L2FRed")
            dcL2FRit = MyBase.Columns("L2FRit")
            dcL2GTipo = MyBase.Columns("L2GTipo")
            dcL2GRed = MyBase.Columns("L2GRed")
            dcL2GRit = MyBase.Columns("L2GRit")
            dcL2HTipo = MyBase.Columns("L2HTipo")
            dcL2HRed = MyBase.Columns("L2HRed")
            dcL2HRit = MyBase.Columns("L2HRit")
            dcL2ITipo = MyBase.Columns("L2ITipo")
            dcL2IRed = MyBase.Columns("L2IRed")
            dcL2IRit = MyBase.Columns("L2IRit")
            dcL2JTipo = MyBase.Columns("L2JTipo")
            dcL2JRed = MyBase.Columns("L2JRed")
            dcL2JRit = MyBase.Columns("L2JRit")
            dcL2KTipo = MyBase.Columns("L2KTipo")
            dcL2KRed = MyBase.Columns("L2KRed")
            dcL2KRit = MyBase.Columns("L2KRit")
            dcL3TotRed = MyBase.Columns("L3TotRed")
            dcL3TotRit = MyBase.Columns("L3TotRit")
            dcL3TotRedTrust = MyBase.Columns("L3TotRedTrust")
            dcL3TotRitTrust = MyBase.Columns("L3TotRitTrust")
            dcNumMod_IB = MyBase.Columns("NumMod_IB")
            dcL4Redd = MyBase.Columns("L4Redd")
            dcL4Redd_Trust = MyBase.Columns("L4Redd_Trust")
            dcL4Fondi = MyBase.Columns("L4Fondi")
            dcL4FondiTrust = MyBase.Columns("L4FondiTrust")
            dcL4CredEstero = MyBase.Columns("L4CredEstero")
            dcL4CredEsteroTrust = MyBase.Columns("L4CredEsteroTrust")
            dcL4Rit = MyBase.Columns("L4Rit")
            dcL4Rit_Trust = MyBase.Columns("L4Rit_Trust")
            dcL4EccImp = MyBase.Columns("L4EccImp")
            dcL4AltriCred = MyBase.Columns("L4AltriCred")
            dcL4AltriCred_Trust = MyBase.Columns("L4AltriCred_Trust")
            dcL4AccVers = MyBase.Columns("L4AccVers")
            dcL4AccVersTrust = MyBase.Columns("L4AccVersTrust")
            dcL4ImpEst = MyBase.Columns("L4ImpEst")
            dcL4ImpEstTrust = MyBase.Columns("L4ImpEstTrust")
            dcL4RecImpSos = MyBase.Columns("L4RecImpSos")
            dcL4RecImpSosTrust = MyBase.Columns("L4RecImpSosTrust")
            dcL5Red = MyBase.Columns("L5Red")
            dcL5Spe = MyBase.Columns("L5Spe")
            dcL6Red = MyBase.Columns("L6Red")
            dcL6Spe = MyBase.Columns("L6Spe")
            dcL7Red = MyBase.Columns("L7Red")
            dcL7Spe = MyBase.Columns("L7Spe")
            dcL8Red = MyBase.Columns("L8Red")
            dcL8Spe = MyBase.Columns("L8Spe")
            dcL9Red = MyBase.Columns("L9Red")
            dcL10c1A = MyBase.Columns("L10c1A")
            dcL10Red = MyBase.Columns("L10Red")
            dcL11Red = MyBase.Columns("L11Red")
            dcL12Red = MyBase.Columns("L12Red")
            dcL12Spe = MyBase.Columns("L12Spe")
            dcL13Red = MyBase.Columns("L13Red")
            dcL13Spe = MyBase.Columns("L13Spe")
            dcL14Red = MyBase.Columns("L14Red")
            dcL14Spe = MyBase.Columns("L14Spe")
            dcL15Red = MyBase.Columns("L15Red")
            dcL15Spe = MyBase.Columns("L15Spe")
            dcL16Red = MyBase.Columns("L16Red")
            dcL16Spe = MyBase.Columns("L16Spe")
            dcL17DiCui = MyBase.Columns("L17DiCui")
            dcL17 = MyBase.Columns("L17")
            dcL18Red = MyBase.Columns("L18Red")
            dcL18Spe = MyBase.Columns("L18Spe")
            dcL19Red = MyBase.Columns("L19Red")
            dcL19Spe = MyBase.Columns("L19Spe")
            dcL20Red = MyBase.Columns("L20Red")
            dcL20Spe = MyBase.Columns("L20Spe")
            dcL21Red = MyBase.Columns("L21Red")
            dcL21Trust = MyBase.Columns("L21Trust")
            dcL22Red = MyBase.Columns("L22Red")
            dcL22Trust = MyBase.Columns("L22Trust")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

    End Class

End Class
