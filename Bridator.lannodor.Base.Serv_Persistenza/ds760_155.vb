Option Explicit On
Option Strict On


Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds760_155
    Inherits DataSetBase

    ''' <summary>
    ''' Typed data set with the single table "760_155". This field caches that table and is Nothing
    ''' after deserialization from a schema without it.
    ''' </summary>
    Private dt760_155 As _760_155DataTable

    ''' <summary>
    ''' Builds the data set with bridator table through InitClass.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor, run by the formatter rather than called directly. It rebuilds
    ''' the structure from the "XmlSchema" entry when that entry holds a string, or builds the
    ''' default table otherwise, and only then loads the rows. The context parameter is used only by
    ''' the final GetSerializationData call.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The base constructor receives no info, so everything taken from the stream is read by
        ' the steps below and not by the base.
        MyBase.New()
        ' SerializationInfo.GetValue raises SerializationException if the stream has no
        ' "XmlSchema" entry. A stored null gives Nothing and falls back to InitClass.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not strSchema Is Nothing Then
            ' This scratch data set holds the parsed schema. From it this data set keeps only its
            ' name, its constraint flag, the "760_155" table name and the columns that Merge
            ' copies across.
            Dim ds As New DataSet()
            ' ReadXmlSchema reads only table and column definitions, not rows. Schema text that
            ' cannot be parsed raises an exception out of this constructor, so deserialization
            ' fails instead of returning a partly built data set.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' When the schema holds no "760_155" table, none is added. dt760_155 then stays
            ' Nothing and the _760_155 property returns Nothing.
            If Not ds.Tables("760_155") Is Nothing Then _
            Me.Tables.Add(New _760_155DataTable(ds.Tables("760_155")))
            ' Takes the name and the constraint setting from the stream instead of the defaults
            ' set in InitClass.
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' The typed table added above has no columns yet. Merge with MissingSchemaAction.Add
            ' creates them from the schema. InitVars must run after this, because before the merge
            ' the columns do not exist.
            Merge(ds, False, Data.MissingSchemaAction.Add)
            ' On this branch dt760_155 has not been assigned yet, because the table was added
            ' without being cached. InitVars is therefore what first sets it, and also what fills
            ' the table's column fields.
            InitVars()
        Else
            ' With no schema, the default table is built exactly as in the parameterless
            ' constructor, so the rows read next are loaded into that layout.
            InitClass()
        End If
        ' Reads the row data from info. On both branches the table and bridator columns must already be
        ' in place before this call.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Refreshes the cached table field first and then the table's column fields, all from the
    ''' current Tables collection. It runs after the schema merge in deserialization and on each
    ''' clone. Any code that replaces or re-adds the table must call it again, or the cached fields
    ''' keep referring to the old objects.
    ''' </summary>
    Friend Sub InitVars()
        ' DirectCast gives Nothing when no table is named "760_155". A table of that name that is
        ' not a _760_155DataTable raises InvalidCastException.
        dt760_155 = DirectCast(Tables("760_155"), _760_155DataTable)
        ' The table-level InitVars is skipped when the table is absent, so a data set without
        ' "760_155" leaves every cached field Nothing and raises no error.
        If Not dt760_155 Is Nothing Then _
        dt760_155.InitVars()
    End Sub

    ''' <summary>
    ''' The default build path, reached by the parameterless constructor and by the deserialization
    ''' constructor when the stream has no schema. It assigns dt760_155 directly rather than through
    ''' InitVars.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_155"
        EnforceConstraints = True
        ' The parameterless table constructor gives the table the name "760_155" and the fixed
        ' database values, so InitVars and GetTabellaByType can later find it by name or by type.
        dt760_155 = New _760_155DataTable()
        ' Adding the table to Tables makes it part of this data set. The instance was created on
        ' the line above, so it belongs to no other data set at this point.
        Tables.Add(dt760_155)

    End Sub

    ''' <summary>
    ''' The typed class creates bridator own table, so the Tables collection is not written out as a
    ''' serialized property.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' With False, the Tables collection is not written as a property. The table comes back
        ' through InitClass or through the schema string that the deserialization constructor
        ' reads.
        Return False
    End Function

    ''' <summary>
    ''' Relations are likewise not serialized; InitClass adds none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches the exact runtime type, so a table whose type only derives from objtype is not
    ''' found. Returns the first match, or Nothing when no table has that type. The DirectCast
    ''' raises InvalidCastException if the matching table is not a DataTableBase.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        ' Declared as DataTable, so every table in the collection can be compared, whether typed
        ' or not.
        Dim tabella As DataTable
        ' Tables are enumerated in the order they were added, so if several tables share the same
        ' type, the earliest one is returned.
        For Each tabella In Tables
            ' Object.Equals compares the two Type objects. A Nothing objtype never matches and
            ' yields Nothing. Example: GetType(_760_155DataTable) returns the "760_155" table,
            ' while GetType(DataTableBase) returns Nothing even though that table derives from it.
            If Object.Equals(tabella.GetType, objtype) Then
                Return DirectCast(tabella, DataTableBase)
            End If
        Next
        ' Also reached when Tables is empty, so callers must test the result for Nothing before
        ' using it.
        Return Nothing

    End Function

    ''' <summary>
    ''' Nothing when the data set was deserialized from a schema lacking "760_155".
    ''' </summary>
    Public ReadOnly Property _760_155() As _760_155DataTable
        Get
            ' Returns the cached field without a fresh lookup in Tables. Its value is therefore
            ' whatever the last InitClass or InitVars set.
            Return dt760_155
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone builds a new ds760_155. InitVars then re-reads the table and column fields by
    ''' name from the clone's own Tables, so the cached fields match the clone's collection.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        ' Only the structure is copied here (tables, columns and constraints), not the rows.
        Dim cln As ds760_155 = DirectCast(MyBase.Clone, ds760_155)
        ' Without this call, the clone's _760_155 property and column fields could refer to
        ' objects other than those in the clone's own Tables collection.
        cln.InitVars()
        ' Returned as DataSet to match the overridden signature. Callers cast it back to ds760_155
        ' to reach the typed _760_155 property.
        Return cln
    End Function


    <System.Diagnostics.DebuggerStepThrough()> _
 Partial Public Class _760_155DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Typed table "760_155". These fields cache bridator columns; only InitVars sets them, and they
        ''' stay Nothing for a column the table does not have.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcAcc As DataColumn
        Private dcX_Int70 As DataColumn
        Private dcX_CreIRESDaRX As DataColumn
        Private dcX_CreIRESDaCNM As DataColumn
        Private dcX_CreDimAcc As DataColumn
        ''' <summary>
        ''' The lower-case x matches the name "x_CalcCredIRES" that InitVars passes to Columns. A
        ''' rename must change the field, the lookup string and the schema together.
        ''' </summary>
        Private dcx_CalcCredIRES As DataColumn
        Private dcX_CreDimAccRUBanche As DataColumn
        Private dcX_CreDimAccRUDiCui As DataColumn
        Private dcX_CreDimAccRU As DataColumn
        Private dcX_Calc_Acconti As DataColumn
        Private dcX_ImpSogIrpegCN As DataColumn
        Private dcX_ImpSogIrpeg As DataColumn
        Private dcX_Acc98 As DataColumn
        Private dcX_Acc1 As DataColumn
        Private dcX_Acc1_2004Imp As DataColumn
        Private dcX_Acc2 As DataColumn
        Private dcX_Acc2_2004Imp As DataColumn
        Private dcX_IrpCre As DataColumn
        Private dcX_CreIRESDaRX_Magg As DataColumn
        Private dcX_CalcCredIRES_Magg As DataColumn
        Private dcX_CreDimAcc_Magg As DataColumn
        Private dcX_Calc_Acconti_Magg As DataColumn
        Private dcX_ImpSogIrpeg_Magg As DataColumn
        Private dcX_Acc98_Magg As DataColumn
        Private dcX_Acc1_Magg As DataColumn
        Private dcX_Acc1_2004Imp_Magg As DataColumn
        Private dcX_Acc2_Magg As DataColumn
        Private dcX_Acc2_2004Imp_Magg As DataColumn
        Private dcX_IrpCre_Magg As DataColumn
        Private dcI_CodReg As DataColumn
        Private dcI_DesReg_Irap As DataColumn
        Private dcI_CreIrap As DataColumn
        Private dcI_CalcCredIRAP As DataColumn
        Private dcI_CreDimAcc As DataColumn
        Private dcI_FlagCalcAcc_Rid As DataColumn
        Private dcI_ImpAcconto_Rid As DataColumn
        Private dcI_AccTot_Rid As DataColumn
        Private dcI_IAccDov_Rid As DataColumn
        Private dcI_IAccVers_Rid As DataColumn
        Private dcI_IIAccDov_Rid As DataColumn
        Private dcI_IIAccVers_Rid As DataColumn
        Private dcI_CredUtil_Rid As DataColumn
        Private dcCrTaxEti As DataColumn
        Private dcCrTaxEtiUtiDimFlag As DataColumn
        Private dcCrTaxEtiUtiDim As DataColumn
        Private dcCrTaxEtiUtiCom As DataColumn
        Private dcCrTasSep As DataColumn
        Private dcCrTasSepUtiDimFlag As DataColumn
        Private dcCrTasSepUtiDim As DataColumn
        Private dcCrTasSepUtiCom As DataColumn
        Private dcQ_Q49Imposta As DataColumn
        Private dcQ_Q49_CalcAcconti As DataColumn
        Private dcQ_Q49_AccTot As DataColumn
        Private dcQ_Q49_IAccDov As DataColumn
        Private dcQ_Q49_IIAccDov As DataColumn
        Private dcMS_ImpDov As DataColumn
        Private dcMS_Calc_Acc As DataColumn
        Private dcMS_AccTot As DataColumn
        Private dcMS_IAcc As DataColumn
        Private dcMS_IIAcc As DataColumn
        Private dcX_TotCreF24_RU As DataColumn
        Private dcQ_Q49_IAccDaVers As DataColumn
        Private dcQ_Q49_IIAccDaVers As DataColumn
        Private dcMS_IAccDaVers As DataColumn
        Private dcMS_IIAccDaVers As DataColumn
        Private dcI_TotImpRid_Rid As DataColumn
        Private dcCrAdBanche As DataColumn
        Private dcCrAdBancheUtiDimFlag As DataColumn
        Private dcCrAdBancheUtiDim As DataColumn
        Private dcCrAdBancheUtiCom As DataColumn
        Private dcBancheImpDov As DataColumn
        Private dcBanche_CalcAcconti As DataColumn
        Private dcBanche_AccTot As DataColumn
        Private dcBanche_IAccDov As DataColumn
        Private dcBanche_IIAccDov As DataColumn
        Private dcBanche_IAccDaVers As DataColumn
        Private dcBanche_IIAccDaVers As DataColumn
        Private dcX_DaVersare As DataColumn
        Private dcI_DaVersare As DataColumn
        Private dcX_DaVersare_Magg As DataColumn
        Private dcBanche_DaVersare As DataColumn
        Private dcQ_Q49_DaVersare As DataColumn
        Private dcMS_DaVersare As DataColumn
        Private dcIIAccDL124_Calc As DataColumn
        Private dcIIAccDL124 As DataColumn
        Private dcW2_CreIRESDaRX As DataColumn
        Private dcW2_CalcCredIRES As DataColumn
        Private dcW2_CreDimAcc As DataColumn
        Private dcW2_Calc_Acc As DataColumn
        Private dcW2_Imposta As DataColumn
        Private dcW2_AccTot As DataColumn
        Private dcW2_IAcc As DataColumn
        Private dcW2_IAccDaVers As DataColumn
        Private dcW2_IIAcc As DataColumn
        Private dcW2_IIAccDaVers As DataColumn
        Private dcW2_IrpCre As DataColumn
        Private dcW_CreIRESDaRX As DataColumn
        Private dcW_CalcCredIRES As DataColumn
        Private dcW_CreDimAcc As DataColumn
        Private dcW_Calc_Acc As DataColumn
        Private dcW_Imposta As DataColumn
        Private dcW_AccTot As DataColumn
        Private dcW_IAcc As DataColumn
        Private dcW_IAccDaVers As DataColumn
        Private dcW_IIAcc As DataColumn
        Private dcW_IIAccDaVers As DataColumn
        Private dcW_IrpCre As DataColumn
        Private dcW2_DaVersare As DataColumn
        Private dcW_DaVersare As DataColumn
        Private dcX_Acc1_Vers As DataColumn
        Private dcX_Ridetermina_I As DataColumn
        Private dcX_Ridetermina As DataColumn
        Private dcX_AccRid As DataColumn
        Private dcX_IAccDovRid As DataColumn
        Private dcX_IIAccDovRid As DataColumn
        Private dcX_IAccDaVersRid As DataColumn
        Private dcX_IIAccDaVersRid As DataColumn
        Private dcI_IAccVers_Rid_Vers As DataColumn
        Private dcI_Ridetermina_I As DataColumn
        Private dcI_Ridetermina As DataColumn
        Private dcI_AccRid As DataColumn
        Private dcI_IAccDovRid As DataColumn
        Private dcI_IIAccDovRid As DataColumn
        Private dcI_IAccDaVersRid As DataColumn
        Private dcI_IIAccDaVersRid As DataColumn
        Private dcX_Acc1_2004Imp_M_Ver As DataColumn
        Private dcX_Ridetermina_I_Magg As DataColumn
        Private dcX_Ridetermina_Magg As DataColumn
        Private dcX_AccRid_Magg As DataColumn
        Private dcX_IAccDovRid_Magg As DataColumn
        Private dcX_IIAccDovRid_Magg As DataColumn
        Private dcX_IAccDaVersRid_Magg As DataColumn
        ''' <summary>
        ''' The field spelling ends in "_Mag" and InitVars looks up the column with that same
        ''' ending. The two strings must stay identical or the field is left Nothing.
        ''' </summary>
        Private dcX_IIAccDaVersRid_Mag As DataColumn
        Private dcBanche_IAccDaVe_Vers As DataColumn
        Private dcBanche_Ridetermina_I As DataColumn
        Private dcBanche_Ridetermina As DataColumn
        Private dcBanche_AccRid As DataColumn
        Private dcBanche_IAccDovRid As DataColumn
        Private dcBanche_IIAccDovRid As DataColumn
        Private dcBanche_IAccDaVersRid As DataColumn
        Private dcBanche_IIAccDaVersRi As DataColumn
        Private dcQ_Q49_IAccDaVer_Vers As DataColumn
        Private dcQ_Q49_Ridetermina_I As DataColumn
        Private dcQ_Q49_Ridetermina As DataColumn
        Private dcQ_Q49_AccRid As DataColumn
        Private dcQ_Q49_IAccDovRid As DataColumn
        Private dcQ_Q49_IIAccDovRid As DataColumn
        Private dcQ_Q49_IAccDaVersRid As DataColumn
        Private dcQ_Q49_IIAccDaVersRid As DataColumn
        Private dcMS_IAccDaVers_Vers As DataColumn
        Private dcMS_Ridetermina_I As DataColumn
        Private dcMS_Ridetermina As DataColumn
        Private dcMS_AccRid As DataColumn
        Private dcMS_IAccDovRid As DataColumn
        Private dcMS_IIAccDovRid As DataColumn
        Private dcMS_IAccDaVersRid As DataColumn
        Private dcMS_IIAccDaVersRid As DataColumn
        Private dcW2_IAccDaVers_Vers As DataColumn
        Private dcW2_Ridetermina_I As DataColumn
        Private dcW2_Ridetermina As DataColumn
        Private dcW2_AccRid As DataColumn
        Private dcW2_IAccDovRid As DataColumn
        Private dcW2_IIAccDovRid As DataColumn
        Private dcW2_IAccDaVersRid As DataColumn
        Private dcW2_IIAccDaVersRid As DataColumn
        Private dcW_IAccDaVers_Vers As DataColumn
        Private dcW_Ridetermina_I As DataColumn
        Private dcW_Ridetermina As DataColumn
        Private dcW_AccRid As DataColumn
        Private dcW_IAccDovRid As DataColumn
        Private dcW_IIAccDovRid As DataColumn
        Private dcW_IAccDaVersRid As DataColumn
        Private dcW_IIAccDaVersRid As DataColumn
        Private dcSimulaRide As DataColumn
        ''' <summary>
        ''' Like every other field here, this one is filled only by name lookup in InitVars. Nothing
        ''' in this class writes a value to it.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Creates a new table with its columns. InitClass runs first, then the base properties get
        ''' fixed values. Because it is Friend, only code in this assembly, such as the data set's
        ''' InitClass, can construct the table this way.
        ''' </summary>
        Friend Sub New()
            ' The base receives the name "760_155". The data set's InitVars, its deserialization
            ' check and any name lookups all depend on this exact string.
            MyBase.New("760_155")
            InitClass()
            ' Database name and year are fixed here. The constructor taking a DataTable sets the
            ' same values separately.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Copies only the name from the given table, not bridator columns, and does not call InitClass.
        ''' The columns arrive later, through the Merge in the data set's deserialization
        ''' constructor. The database, year, schema, update order and program values repeat those of
        ''' the parameterless constructor and must be kept the same.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Only TableName is read from the argument. A Nothing argument raises
            ' NullReferenceException while the base constructor's argument is evaluated.
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Must run after the columns exist. Columns(name) returns Nothing for a missing name, so a
        ''' column absent from a deserialized schema leaves bridator field Nothing instead of raising an
        ''' error.
        ''' </summary>
        Friend Sub InitVars()
            ' Each assignment is an independent lookup by name, so their order does not matter.
            ' Adding a column means adding both a field above and a line here with the same name.
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadre = Columns("ChiavePadre")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCalcAcc = Columns("CalcAcc")
            dcX_Int70 = Columns("X_Int70")
            dcX_CreIRESDaRX = Columns("X_CreIRESDaRX")
            dcX_CreIRESDaCNM = Columns("X_CreIRESDaCNM")
            dcX_CreDimAcc = Columns("X_CreDimAcc")
            ' DataColumnCollection looks names up without regard to case when there is no exact
            ' match. This lookup therefore also finds a column spelled "X_CalcCredIRES", unless
            ' two columns differ only in case.
            dcx_CalcCredIRES = Columns("x_CalcCredIRES")
            dcX_CreDimAccRUBanche = Columns("X_CreDimAccRUBanche")
            dcX_CreDimAccRUDiCui = Columns("X_CreDimAccRUDiCui")
            dcX_CreDimAccRU = Columns("X_CreDimAccRU")
            dcX_Calc_Acconti = Columns("X_Calc_Acconti")
            dcX_ImpSogIrpegCN = Columns("X_ImpSogIrpegCN")
            dcX_ImpSogIrpeg = Columns("X_ImpSogIrpeg")
            dcX_Acc98 = Columns("X_Acc98")
            dcX_Acc1 = Columns("X_Acc1")
            dcX_Acc1_2004Imp = Columns("X_Acc1_2004Imp")
            dcX_Acc2 = Columns("X_Acc2")
            dcX_Acc2_2004Imp = Columns("X_Acc2_2004Imp")
            dcX_IrpCre = Columns("X_IrpCre")
            dcX_CreIRESDaRX_Magg = Columns("X_CreIRESDaRX_Magg")
            dcX_CalcCredIRES_Magg = Columns("X_CalcCredIRES_Magg")
            dcX_CreDimAcc_Magg = Columns("X_CreDimAcc_Magg")
            dcX_Calc_Acconti_Magg = Columns("X_Calc_Acconti_Magg")
            dcX_ImpSogIrpeg_Magg = Columns("X_ImpSogIrpeg_Magg")
            dcX_Acc98_Magg = Columns("X_Acc98_Magg")
            dcX_Acc1_Magg = Columns("X_Acc1_Magg")
            dcX_Acc1_2004Imp_Magg = Columns("X_Acc1_2004Imp_Magg")
            dcX_Acc2_Magg = Columns("X_Acc2_Magg")
            dcX_Acc2_2004Imp_Magg = Columns("X_Acc2_2004Imp_Magg")
            dcX_IrpCre_Magg = Columns("X_IrpCre_Magg")
            ' A missing column affects only its own field. The remaining lookups still run, so a
            ' partly matching schema gives a mix of set and Nothing fields.
            dcI_CodReg = Columns("I_CodReg")
            dcI_DesReg_Irap = Columns("I_DesReg_Irap")
            dcI_CreIrap = Columns("I_CreIrap")
            dcI_CalcCredIRAP = Columns("I_CalcCredIRAP")
            dcI_CreDimAcc = Columns("I_CreDimAcc")
            dcI_FlagCalcAcc_Rid = Columns("I_FlagCalcAcc_Rid")
            dcI_ImpAcconto_Rid = Columns("I_ImpAcconto_Rid")
            dcI_AccTot_Rid = Columns("I_AccTot_Rid")
            dcI_IAccDov_Rid = Columns("I_IAccDov_Rid")
            dcI_IAccVers_Rid = Columns("I_IAccVers_Rid")
            dcI_IIAccDov_Rid = Columns("I_IIAccDov_Rid")
            dcI_IIAccVers_Rid = Columns("I_IIAccVers_Rid")
            dcI_CredUtil_Rid = Columns("I_CredUtil_Rid")
            dcCrTaxEti = Columns("CrTaxEti")
            dcCrTaxEtiUtiDimFlag = Columns("CrTaxEtiUtiDimFlag")
            dcCrTaxEtiUtiDim = Columns("CrTaxEtiUtiDim")
            dcCrTaxEtiUtiCom = Columns("CrTaxEtiUtiCom")
            dcCrTasSep = Columns("CrTasSep")
            dcCrTasSepUtiDimFlag = Columns("CrTasSepUtiDimFlag")
            dcCrTasSepUtiDim = Columns("CrTasSepUtiDim")
            dcCrTasSepUtiCom = Columns("CrTasSepUtiCom")
            dcQ_Q49Imposta = Columns("Q_Q49Imposta")
            dcQ_Q49_CalcAcconti = Columns("Q_Q49_CalcAcconti")
            dcQ_Q49_AccTot = Columns("Q_Q49_AccTot")
            dcQ_Q49_IAccDov = Columns("Q_Q49_IAccDov")
            dcQ_Q49_IIAccDov = Columns("Q_Q49_IIAccDov")
            dcMS_ImpDov = Columns("MS_ImpDov")
            dcMS_Calc_Acc = Columns("MS_Calc_Acc")
            dcMS_AccTot = Columns("MS_AccTot")
            dcMS_IAcc = Columns("MS_IAcc")
            dcMS_IIAcc = Columns("MS_IIAcc")
            dcX_TotCreF24_RU = Columns("X_TotCreF24_RU")
            dcQ_Q49_IAccDaVers = Columns("Q_Q49_IAccDaVers")
            dcQ_Q49_IIAccDaVers = Columns("Q_Q49_IIAccDaVers")
            dcMS_IAccDaVers = Columns("MS_IAccDaVers")
            dcMS_IIAccDaVers = Columns("MS_IIAccDaVers")
            dcI_TotImpRid_Rid = Columns("I_TotImpRid_Rid")
            dcCrAdBanche = Columns("CrAdBanche")
            dcCrAdBancheUtiDimFlag = Columns("CrAdBancheUtiDimFlag")
            dcCrAdBancheUtiDim = Columns("CrAdBancheUtiDim")
            dcCrAdBancheUtiCom = Columns("CrAdBancheUtiCom")
            dcBancheImpDov = Columns("BancheImpDov")
            dcBanche_CalcAcconti = Columns("Banche_CalcAcconti")
            dcBanche_AccTot = Columns("Banche_AccTot")
            dcBanche_IAccDov = Columns("Banche_IAccDov")
            dcBanche_IIAccDov = Columns("Banche_IIAccDov")
            dcBanche_IAccDaVers = Columns("Banche_IAccDaVers")
            dcBanche_IIAccDaVers = Columns("Banche_IIAccDaVers")
            dcX_DaVersare = Columns("X_DaVersare")
            dcI_DaVersare = Columns("I_DaVersare")
            dcX_DaVersare_Magg = Columns("X_DaVersare_Magg")
            dcBanche_DaVersare = Columns("Banche_DaVersare")
            dcQ_Q49_DaVersare = Columns("Q_Q49_DaVersare")
            dcMS_DaVersare = Columns("MS_DaVersare")
            dcIIAccDL124_Calc = Columns("IIAccDL124_Calc")
            ' Lookups for "IIAccDL124_Calc" and "IIAccDL124" are separate, so a schema may provide
            ' one without the other.
            dcIIAccDL124 = Columns("IIAccDL124")
            dcW2_CreIRESDaRX = Columns("W2_CreIRESDaRX")
            dcW2_CalcCredIRES = Columns("W2_CalcCredIRES")
            dcW2_CreDimAcc = Columns("W2_CreDimAcc")
            dcW2_Calc_Acc = Columns("W2_Calc_Acc")
            dcW2_Imposta = Columns("W2_Imposta")
            dcW2_AccTot = Columns("W2_AccTot")
            dcW2_IAcc = Columns("W2_IAcc")
            dcW2_IAccDaVers = Columns("W2_IAccDaVers")
            dcW2_IIAcc = Columns("W2_IIAcc")
            dcW2_IIAccDaVers = Columns("W2_IIAccDaVers")
            dcW2_IrpCre = Columns("W2_IrpCre")
            dcW_CreIRESDaRX = Columns("W_CreIRESDaRX")
            dcW_CalcCredIRES = Columns("W_CalcCredIRES")
            dcW_CreDimAcc = Columns("W_CreDimAcc")
            dcW_Calc_Acc = Columns("W_Calc_Acc")
            dcW_Imposta = Columns("W_Imposta")
            dcW_AccTot = Columns("W_AccTot")
            dcW_IAcc = Columns("W_IAcc")
            dcW_IAccDaVers = Columns("W_IAccDaVers")
            dcW_IIAcc = Columns("W_IIAcc")
            dcW_IIAccDaVers = Columns("W_IIAccDaVers")
            dcW_IrpCre = Columns("W_IrpCre")
            dcW2_DaVersare = Columns("W2_DaVersare")
            dcW_DaVersare = Columns("W_DaVersare")
            dcX_Acc1_Vers = Columns("X_Acc1_Vers")
            dcX_Ridetermina_I = Columns("X_Ridetermina_I")
            dcX_Ridetermina = Columns("X_Ridetermina")
            dcX_AccRid = Columns("X_AccRid")
            dcX_IAccDovRid = Columns("X_IAccDovRid")
            dcX_IIAccDovRid = Columns("X_IIAccDovRid")
            dcX_IAccDaVersRid = Columns("X_IAccDaVersRid")
            dcX_IIAccDaVersRid = Columns("X_IIAccDaVersRid")
            dcI_IAccVers_Rid_Vers = Columns("I_IAccVers_Rid_Vers")
            dcI_Ridetermina_I = Columns("I_Ridetermina_I")
            dcI_Ridetermina = Columns("I_Ridetermina")
            dcI_AccRid = Columns("I_AccRid")
            dcI_IAccDovRid = Columns("I_IAccDovRid")
            dcI_IIAccDovRid = Columns("I_IIAccDovRid")
            dcI_IAccDaVersRid = Columns("I_IAccDaVersRid")
            dcI_IIAccDaVersRid = Columns("I_IIAccDaVersRid")
            dcX_Acc1_2004Imp_M_Ver = Columns("X_Acc1_2004Imp_M_Ver")
            dcX_Ridetermina_I_Magg = Columns("X_Ridetermina_I_Magg")
            dcX_Ridetermina_Magg = Columns("X_Ridetermina_Magg")
            dcX_AccRid_Magg = Columns("X_AccRid_Magg")
            dcX_IAccDovRid_Magg = Columns("X_IAccDovRid_Magg")
            dcX_IIAccDovRid_Magg = Columns("X_IIAccDovRid_Magg")
            dcX_IAccDaVersRid_Magg = Columns("X_IAccDaVersRid_Magg")
            ' Uses the same "_Mag" spelling as the field. A schema column spelled "_Magg" here
            ' would not be found and would leave this field Nothing.
            dcX_IIAccDaVersRid_Mag = Columns("X_IIAccDaVersRid_Mag")
            dcBanche_IAccDaVe_Vers = Columns("Banche_IAccDaVe_Vers")
            dcBanche_Ridetermina_I = Columns("Banche_Ridetermina_I")
            dcBanche_Ridetermina = Columns("Banche_Ridetermina")
            dcBanche_AccRid = Columns("Banche_AccRid")
            dcBanche_IAccDovRid = Columns("Banche_IAccDovRid")
            dcBanche_IIAccDovRid = Columns("Banche_IIAccDovRid")
            dcBanche_IAccDaVersRid = Columns("Banche_IAccDaVersRid")
            ' The lookup string "Banche_IIAccDaVersRi" is the same as the field's suffix. Both
            ' must change together.
            dcBanche_IIAccDaVersRi = Columns("Banche_IIAccDaVersRi")
            dcQ_Q49_IAccDaVer_Vers = Columns("Q_Q49_IAccDaVer_Vers")
            dcQ_Q49_Ridetermina_I = Columns("Q_Q49_Ridetermina_I")
            dcQ_Q49_Ridetermina = Columns("Q_Q49_Ridetermina")
            dcQ_Q49_AccRid = Columns("Q_Q49_AccRid")
            dcQ_Q49_IAccDovRid = Columns("Q_Q49_IAccDovRid")
            dcQ_Q49_IIAccDovRid = Columns("Q_Q49_IIAccDovRid")
            dcQ_Q49_IAccDaVersRid = Columns("Q_Q49_IAccDaVersRid")
            dcQ_Q49_IIAccDaVersRid = Columns("Q_Q49_IIAccDaVersRid")
            dcMS_IAccDaVers_Vers = Columns("MS_IAccDaVers_Vers")
            dcMS_Ridetermina_I = Columns("MS_Ridetermina_I")
            dcMS_Ridetermina = Columns("MS_Ridetermina")
            dcMS_AccRid = Columns("MS_AccRid")
            dcMS_IAccDovRid = Columns("MS_IAccDovRid")
            dcMS_IIAccDovRid = Columns("MS_IIAccDovRid")
            dcMS_IAccDaVersRid = Columns("MS_IAccDaVersRid")
            dcMS_IIAccDaVersRid = Columns("MS_IIAccDaVersRid")
            dcW2_IAccDaVers_Vers = Columns("W2_IAccDaVers_Vers")
            dcW2_Ridetermina_I = Columns("W2_Ridetermina_I")
            dcW2_Ridetermina = Columns("W2_Ridetermina")
            dcW2_AccRid = Columns("W2_AccRid")
            dcW2_IAccDovRid = Columns("W2_IAccDovRid")
            dcW2_IIAccDovRid = Columns("W2_IIAccDovRid")
            dcW2_IAccDaVersRid = Columns("W2_IAccDaVersRid")
            dcW2_IIAccDaVersRid = Columns("W2_IIAccDaVersRid")
            dcW_IAccDaVers_Vers = Columns("W_IAccDaVers_Vers")
            dcW_Ridetermina_I = Columns("W_Ridetermina_I")
            dcW_Ridetermina = Columns("W_Ridetermina")
            dcW_AccRid = Columns("W_AccRid")
            dcW_IAccDovRid = Columns("W_IAccDovRid")
            dcW_IIAccDovRid = Columns("W_IIAccDovRid")
            dcW_IAccDaVersRid = Columns("W_IAccDaVersRid")
            dcW_IIAccDaVersRid = Columns("W_IIAccDaVersRid")
            ' The lookups from here to the end of the method follow the same rule: the field gets
            ' the column object when the name exists and Nothing when it does not.
            dcSimulaRide = Columns("SimulaRide")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            ' This is the last lookup. The method does no check afterwards, so any caller that
            ' needs a specific column must test its field for Nothing itself.
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub


    End Class

End Class
