' Builds a serializable typed DataSet with one table named "760_194", whose nested table class
' keeps one DataColumn field for each schema column. A new instance creates the table through
' InitClass. A deserialized instance instead rebuilds the table from the "XmlSchema" string in the
' SerializationInfo, merges that schema in, binds the cached fields through the dataset's InitVars
' (which calls the table's InitVars), and only then restores rows with GetSerializationData. Clone
' has to rebind the same way, because the cached table and column fields are plain references that
' nothing else updates.
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
 Partial Public Class ds760_194
    Inherits DataSetBase

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. SerializationInfo.GetValue throws if there is no "XmlSchema"
    ''' entry, so the Else branch runs only when the entry exists but holds Nothing.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            ' The schema is read into a throwaway DataSet first, so its table definition can be
            ' inspected before anything is added to this instance.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added before the Merge. Merge then finds a table with the same
            ' name and adds the columns into this typed instance, instead of creating a plain
            ' DataTable.
            If (Not (ds.Tables("760_194")) Is Nothing) Then
                Tables.Add(New _760_194DataTable(ds.Tables("760_194")))
            End If
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, every column in the schema that the typed table lacks
            ' is added to it. The temporary DataSet holds only schema, so no rows arrive here;
            ' rows come in at the GetSerializationData call below.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after Merge: before that, the columns InitVars looks up do not yet exist in
            ' the table.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs on both branches and after the tables are shaped, so the stored data lands in the
        ' columns that are already defined.
        GetSerializationData(info, context)
    End Sub

#Region "Tabelle nel dataset"
    ''' <summary>
    ''' Cached reference to the single table, returned by the _760_194 property. It must be
    ''' reassigned whenever the Tables collection is rebuilt, as in deserialization and Clone, or it
    ''' keeps pointing at a table this DataSet no longer owns.
    ''' </summary>
    Private dt760_194 As _760_194DataTable
#End Region


    Friend Overloads Sub InitVars()
        ' Looks the table up by the same name the table constructor passes to its base, "760_194".
        ' If the schema had no such table, the lookup gives Nothing and the field becomes Nothing.
        dt760_194 = CType(Me.Tables("760_194"), _760_194DataTable)
        ' Skips column binding when the table is absent, so a schema without "760_194" leaves the
        ' _760_194 property returning Nothing rather than throwing here.
        If (dt760_194 Is Nothing = False) Then
            dt760_194.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Path for a new, non-deserialized instance. The table's parameterless constructor runs its
    ''' own InitClass, and this method does not call the table's InitVars.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_194"
        EnforceConstraints = True

        dt760_194 = New _760_194DataTable()
        Me.Tables.Add(dt760_194)
    End Sub

    ''' <summary>
    ''' Both overrides return False unconditionally, so the DataSet reports its Tables and Relations
    ''' collections as not needing to be persisted as properties. The schema travels as the
    ''' "XmlSchema" value read in the deserialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ShouldSerializeTables = False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ShouldSerializeRelations = False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing if none matches.
    ''' The Is comparison does not match subclasses: passing GetType(_760_194DataTable) returns the
    ''' table, but passing GetType(DataTableBase) returns Nothing. If objtype names a DataTable type
    ''' that does not derive from DataTableBase, the cast throws.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dtb As DataTable

        For Each dtb In Tables
            If dtb.GetType Is objtype Then
                Return CType(dtb, DataTableBase)
            End If
        Next
        GetTabellaByType = Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than searching Tables, so its value depends on the last
    ''' InitClass or InitVars call.
    ''' </summary>
    Public ReadOnly Property _760_194() As _760_194DataTable
        Get
            Return dt760_194
        End Get
    End Property

    ''' <summary>
    ''' The base DataSet.Clone creates an instance of the runtime type and copies structure only,
    ''' which is why the cast to ds760_194 holds. InitVars then points the clone's cached fields at
    ''' its own table instead of leaving them as the constructor set them.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_194
        cln = CType(MyBase.Clone, ds760_194)
        cln.InitVars()
        Return cln
    End Function


#Region " TABELLE "

#Region " _760_194DataTable "

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_194DataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region "colonne"
        ''' <summary>
        ''' Column references bound by name in InitVars, each Nothing until that runs. ME28, ME29
        ''' and ME30 each carry the same sixteen suffixes, from Anno to Debito. ME33 and ME34 run c1
        ''' to c9, nine each, while ME35 and ME36 run c2 to c9, eight each.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcME27_CodFis As DataColumn
        Private dcME27_FisEst As DataColumn
        Private dcME28_Anno As DataColumn
        Private dcME28_ReddEst As DataColumn
        Private dcME28_ImpEst As DataColumn
        Private dcME28_ReddComp As DataColumn
        Private dcME28_CrArt165 As DataColumn
        Private dcME28_ImpLorda As DataColumn
        Private dcME28_EccImpNaz As DataColumn
        Private dcME28_EccImpEst As DataColumn
        Private dcME28_EccImpNazPrec As DataColumn
        Private dcME28_EccImpNazNeg As DataColumn
        Private dcME28_CrEccNazPrec As DataColumn
        Private dcME28_EccImpEstPrec As DataColumn
        Private dcME28_CrEccEstPrec As DataColumn
        Private dcME28_EccImpNazRes As DataColumn
        Private dcME28_EccImpEstRes As DataColumn
        Private dcME28_Debito As DataColumn
        Private dcME29_Anno As DataColumn
        Private dcME29_ReddEst As DataColumn
        Private dcME29_ImpEst As DataColumn
        Private dcME29_ReddComp As DataColumn
        Private dcME29_CrArt165 As DataColumn
        Private dcME29_ImpLorda As DataColumn
        Private dcME29_EccImpNaz As DataColumn
        Private dcME29_EccImpEst As DataColumn
        Private dcME29_EccImpNazPrec As DataColumn
        Private dcME29_EccImpNazNeg As DataColumn
        Private dcME29_CrEccNazPrec As DataColumn
        Private dcME29_EccImpEstPrec As DataColumn
        Private dcME29_CrEccEstPrec As DataColumn
        Private dcME29_EccImpNazRes As DataColumn
        Private dcME29_EccImpEstRes As DataColumn
        Private dcME29_Debito As DataColumn
        Private dcME30_Anno As DataColumn
        Private dcME30_ReddEst As DataColumn
        Private dcME30_ImpEst As DataColumn
        Private dcME30_ReddComp As DataColumn
        Private dcME30_CrArt165 As DataColumn
        Private dcME30_ImpLorda As DataColumn
        Private dcME30_EccImpNaz As DataColumn
        Private dcME30_EccImpEst As DataColumn
        Private dcME30_EccImpNazPrec As DataColumn
        Private dcME30_EccImpNazNeg As DataColumn
        Private dcME30_CrEccNazPrec As DataColumn
        Private dcME30_EccImpEstPrec As DataColumn
        Private dcME30_CrEccEstPrec As DataColumn
        Private dcME30_EccImpNazRes As DataColumn
        Private dcME30_EccImpEstRes As DataColumn
        Private dcME30_Debito As DataColumn
        Private dcME31_EccImpNaz As DataColumn
        Private dcME31_EccImpEst As DataColumn
        Private dcME31_Credito As DataColumn
        Private dcME31_EccImpNazRes As DataColumn
        Private dcME31_EccImpEstRes As DataColumn
        Private dcME33_EccImpNazc1 As DataColumn
        Private dcME33_EccImpNazc2 As DataColumn
        Private dcME33_EccImpNazc3 As DataColumn
        Private dcME33_EccImpNazc4 As DataColumn
        Private dcME33_EccImpNazc5 As DataColumn
        Private dcME33_EccImpNazc6 As DataColumn
        Private dcME33_EccImpNazc7 As DataColumn
        Private dcME33_EccImpNazc8 As DataColumn
        Private dcME33_EccImpNazc9 As DataColumn
        Private dcME34_EccImpEstc1 As DataColumn
        Private dcME34_EccImpEstc2 As DataColumn
        Private dcME34_EccImpEstc3 As DataColumn
        Private dcME34_EccImpEstc4 As DataColumn
        Private dcME34_EccImpEstc5 As DataColumn
        Private dcME34_EccImpEstc6 As DataColumn
        Private dcME34_EccImpEstc7 As DataColumn
        Private dcME34_EccImpEstc8 As DataColumn
        Private dcME34_EccImpEstc9 As DataColumn
        Private dcME35_ImpNazResc2 As DataColumn
        Private dcME35_ImpNazResc3 As DataColumn
        Private dcME35_ImpNazResc4 As DataColumn
        Private dcME35_ImpNazResc5 As DataColumn
        Private dcME35_ImpNazResc6 As DataColumn
        Private dcME35_ImpNazResc7 As DataColumn
        Private dcME35_ImpNazResc8 As DataColumn
        Private dcME35_ImpNazResc9 As DataColumn
        Private dcME36_ImpEstResc2 As DataColumn
        Private dcME36_ImpEstResc3 As DataColumn
        Private dcME36_ImpEstResc4 As DataColumn
        Private dcME36_ImpEstResc5 As DataColumn
        Private dcME36_ImpEstResc6 As DataColumn
        Private dcME36_ImpEstResc7 As DataColumn
        Private dcME36_ImpEstResc8 As DataColumn
        Private dcME36_ImpEstResc9 As DataColumn
        Private dcME37_TotNaz As DataColumn
        Private dcME37_TotEst As DataColumn
        Private dcME37_Cred As DataColumn
        Private dcME37_ValRif As DataColumn
        ''' <summary>
        ''' The three Sys_ columns are bound like the others; nothing in this file reads or writes
        ''' them.
        ''' </summary>
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn
#End Region

        ''' <summary>
        ''' Used by the dataset's InitClass. The table name passed to the base must stay "760_194",
        ''' because the dataset's lookups in the deserialization constructor and InitVars use that
        ''' literal.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_194")
            InitClass()
            ' These assignments run after InitClass, so they set the final property values for a
            ' table built this way.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used on deserialization. Only the name is taken from the given table, not bridator
        ''' columns; those arrive through the dataset's Merge. Keep these property values
        ''' identical to the ones in the parameterless constructor.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Reads TableName without a null check. The only call in this file is guarded by the
            ' dataset's check that the schema contains the table.
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Looks columns up by name. A name missing from the schema leaves bridator field Nothing
        ''' instead of throwing, so a schema change can surface later as a null column. The
        ''' names here must match the column names in the schema exactly.
        ''' </summary>
        Friend Overloads Sub InitVars()
            ' The dataset's InitVars calls this after Merge, so the columns exist when they are
            ' looked up; calling it earlier leaves the fields Nothing.
            dcFLAG = MyBase.Columns("FLAG")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcME27_CodFis = MyBase.Columns("ME27_CodFis")
            dcME27_FisEst = MyBase.Columns("ME27_FisEst")
            dcME28_Anno = MyBase.Columns("ME28_Anno")
            dcME28_ReddEst = MyBase.Columns("ME28_ReddEst")
            dcME28_ImpEst = MyBase.Columns("ME28_ImpEst")
            dcME28_ReddComp = MyBase.Columns("ME28_ReddComp")
            dcME28_CrArt165 = MyBase.Columns("ME28_CrArt165")
            dcME28_ImpLorda = MyBase.Columns("ME28_ImpLorda")
            dcME28_EccImpNaz = MyBase.Columns("ME28_EccImpNaz")
            dcME28_EccImpEst = MyBase.Columns("ME28_EccImpEst")
            dcME28_EccImpNazPrec = MyBase.Columns("ME28_EccImpNazPrec")
            dcME28_EccImpNazNeg = MyBase.Columns("ME28_EccImpNazNeg")
            dcME28_CrEccNazPrec = MyBase.Columns("ME28_CrEccNazPrec")
            dcME28_EccImpEstPrec = MyBase.Columns("ME28_EccImpEstPrec")
            dcME28_CrEccEstPrec = MyBase.Columns("ME28_CrEccEstPrec")
            dcME28_EccImpNazRes = MyBase.Columns("ME28_EccImpNazRes")
            dcME28_EccImpEstRes = MyBase.Columns("ME28_EccImpEstRes")
            dcME28_Debito = MyBase.Columns("ME28_Debito")
            dcME29_Anno = MyBase.Columns("ME29_Anno")
            dcME29_ReddEst = MyBase.Columns("ME29_ReddEst")
            dcME29_ImpEst = MyBase.Columns("ME29_ImpEst")
            dcME29_ReddComp = MyBase.Columns("ME29_ReddComp")
            dcME29_CrArt165 = MyBase.Columns("ME29_CrArt165")
            dcME29_ImpLorda = MyBase.Columns("ME29_ImpLorda")
            dcME29_EccImpNaz = MyBase.Columns("ME29_EccImpNaz")
            dcME29_EccImpEst = MyBase.Columns("ME29_EccImpEst")
            dcME29_EccImpNazPrec = MyBase.Columns("ME29_EccImpNazPrec")
            dcME29_EccImpNazNeg = MyBase.Columns("ME29_EccImpNazNeg")
            dcME29_CrEccNazPrec = MyBase.Columns("ME29_CrEccNazPrec")
            dcME29_EccImpEstPrec = MyBase.Columns("ME29_EccImpEstPrec")
            dcME29_CrEccEstPrec = MyBase.Columns("ME29_CrEccEstPrec")
            dcME29_EccImpNazRes = MyBase.Columns("ME29_EccImpNazRes")
            dcME29_EccImpEstRes = MyBase.Columns("ME29_EccImpEstRes")
            dcME29_Debito = MyBase.Columns("ME29_Debito")
            dcME30_Anno = MyBase.Columns("ME30_Anno")
            dcME30_ReddEst = MyBase.Columns("ME30_ReddEst")
            dcME30_ImpEst = MyBase.Columns("ME30_ImpEst")
            dcME30_ReddComp = MyBase.Columns("ME30_ReddComp")
            dcME30_CrArt165 = MyBase.Columns("ME30_CrArt165")
            dcME30_ImpLorda = MyBase.Columns("ME30_ImpLorda")
            dcME30_EccImpNaz = MyBase.Columns("ME30_EccImpNaz")
            dcME30_EccImpEst = MyBase.Columns("ME30_EccImpEst")
            dcME30_EccImpNazPrec = MyBase.Columns("ME30_EccImpNazPrec")
            dcME30_EccImpNazNeg = MyBase.Columns("ME30_EccImpNazNeg")
            dcME30_CrEccNazPrec = MyBase.Columns("ME30_CrEccNazPrec")
            dcME30_EccImpEstPrec = MyBase.Columns("ME30_EccImpEstPrec")
            dcME30_CrEccEstPrec = MyBase.Columns("ME30_CrEccEstPrec")
            dcME30_EccImpNazRes = MyBase.Columns("ME30_EccImpNazRes")
            dcME30_EccImpEstRes = MyBase.Columns("ME30_EccImpEstRes")
            dcME30_Debito = MyBase.Columns("ME30_Debito")
            dcME31_EccImpNaz = MyBase.Columns("ME31_EccImpNaz")
            dcME31_EccImpEst = MyBase.Columns("ME31_EccImpEst")
            dcME31_Credito = MyBase.Columns("ME31_Credito")
            dcME31_EccImpNazRes = MyBase.Columns("ME31_EccImpNazRes")
            dcME31_EccImpEstRes = MyBase.Columns("ME31_EccImpEstRes")
            dcME33_EccImpNazc1 = MyBase.Columns("ME33_EccImpNazc1")
            dcME33_EccImpNazc2 = MyBase.Columns("ME33_EccImpNazc2")
            dcME33_EccImpNazc3 = MyBase.Columns("ME33_EccImpNazc3")
            dcME33_EccImpNazc4 = MyBase.Columns("ME33_EccImpNazc4")
            dcME33_EccImpNazc5 = MyBase.Columns("ME33_EccImpNazc5")
            dcME33_EccImpNazc6 = MyBase.Columns("ME33_EccImpNazc6")
            dcME33_EccImpNazc7 = MyBase.Columns("ME33_EccImpNazc7")
            dcME33_EccImpNazc8 = MyBase.Columns("ME33_EccImpNazc8")
            dcME33_EccImpNazc9 = MyBase.Columns("ME33_EccImpNazc9")
            dcME34_EccImpEstc1 = MyBase.Columns("ME34_EccImpEstc1")
            dcME34_EccImpEstc2 = MyBase.Columns("ME34_EccImpEstc2")
            dcME34_EccImpEstc3 = MyBase.Columns("ME34_EccImpEstc3")
            dcME34_EccImpEstc4 = MyBase.Columns("ME34_EccImpEstc4")
            dcME34_EccImpEstc5 = MyBase.Columns("ME34_EccImpEstc5")
            dcME34_EccImpEstc6 = MyBase.Columns("ME34_EccImpEstc6")
            dcME34_EccImpEstc7 = MyBase.Columns("ME34_EccImpEstc7")
            dcME34_EccImpEstc8 = MyBase.Columns("ME34_EccImpEstc8")
            dcME34_EccImpEstc9 = MyBase.Columns("ME34_EccImpEstc9")
            dcME35_ImpNazResc2 = MyBase.Columns("ME35_ImpNazResc2")
            dcME35_ImpNazResc3 = MyBase.Columns("ME35_ImpNazResc3")
            dcME35_ImpNazResc4 = MyBase.Columns("ME35_ImpNazResc4")
            dcME35_ImpNazResc5 = MyBase.Columns("ME35_ImpNazResc5")
            dcME35_ImpNazResc6 = MyBase.Columns("ME35_ImpNazResc6")
            dcME35_ImpNazResc7 = MyBase.Columns("ME35_ImpNazResc7")
            dcME35_ImpNazResc8 = MyBase.Columns("ME35_ImpNazResc8")
            dcME35_ImpNazResc9 = MyBase.Columns("ME35_ImpNazResc9")
            dcME36_ImpEstResc2 = MyBase.Columns("ME36_ImpEstResc2")
            dcME36_ImpEstResc3 = MyBase.Columns("ME36_ImpEstResc3")
            dcME36_ImpEstResc4 = MyBase.Columns("ME36_ImpEstResc4")
            dcME36_ImpEstResc5 = MyBase.Columns("ME36_ImpEstResc5")
            dcME36_ImpEstResc6 = MyBase.Columns("ME36_ImpEstResc6")
            dcME36_ImpEstResc7 = MyBase.Columns("ME36_ImpEstResc7")
            dcME36_ImpEstResc8 = MyBase.Columns("ME36_ImpEstResc8")
            dcME36_ImpEstResc9 = MyBase.Columns("ME36_ImpEstResc9")
            ' ME37 has four distinct columns (TotNaz, TotEst, Cred, ValRif) and follows none of
            ' the numbered c-series patterns above.
            dcME37_TotNaz = MyBase.Columns("ME37_TotNaz")
            dcME37_TotEst = MyBase.Columns("ME37_TotEst")
            dcME37_Cred = MyBase.Columns("ME37_Cred")
            dcME37_ValRif = MyBase.Columns("ME37_ValRif")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub

    End Class


#End Region

#End Region

End Class
