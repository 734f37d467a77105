' Holds rows of the table 760_017 in memory as typed objects: string flags and keys, Int16
' counters, Int64 and Decimal amounts, and two Int32 system columns under a three-column primary
' key. The nested table class creates and owns the DataColumn objects, exposes them through
' read-only properties, and makes the table produce _760_017Row instances by overriding
' NewRowFromBuilder. The row class keeps a reference to its table and routes every read and write
' through the DataRowBase helpers, passing both the column value and the column name. After
' deserialization or Clone, InitVars on the data set and then on the table must bind the private
' fields again by name before any typed accessor is used. Among the setters shown, only Calc_M
' checks the value itself, and it reports a rejected value in a message box rather than storing
' it.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml

''' <summary>
''' Typed data set holding the single table "760_017". It is built either in code by InitClass or
''' from a serialized XML schema. On both paths the typed table field and bridator column fields must be
''' bound before rows are used.
''' </summary>
<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_017
    Inherits DataSetBase

#Region "Private Variables for Table Objects"
    ''' <summary>
    ''' Set in one of two ways: the data set's InitClass creates the table and stores it here, while
    ''' InitVars finds it by the name 760_017 and casts it after deserialization or Clone. Both
    ''' paths must leave it pointing at the table that actually sits in this set's Tables
    ''' collection, or the typed property and the data in the set would refer to different objects.
    ''' </summary>
    Private dt760_017 As _760_017DataTable
#End Region

    ''' <summary>
    ''' Represents the strongly named DataTable class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_017DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Private fields for columns"
        ''' <summary>
        ''' Each field is set either by InitClass, which creates the column, or by InitVars, which
        ''' finds an existing column by name. The row class never touches these fields directly; it
        ''' goes through the column properties below, so all column access in the row class funnels
        ''' through this one set of references.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_M As DataColumn
        Private dcImpDov As DataColumn
        Private dcEccPregUnico As DataColumn
        Private dcEccPregDaRV As DataColumn
        Private dcEccPreg As DataColumn
        Private dcEccComp As DataColumn
        Private dcIAccDov As DataColumn
        Private dcIAccVer As DataColumn
        Private dcIIAccDov As DataColumn
        Private dcIIAccVer As DataColumn
        Private dcAccVers As DataColumn
        Private dcImpDaVers As DataColumn
        Private dcImpDeb As DataColumn
        Private dcTotUtil As DataColumn
        Private dcTotCom6 As DataColumn
        Private dcTotCom6Trust As DataColumn
        Private dcTotCom7 As DataColumn
        Private dcTotCom7Trust As DataColumn
        Private dcNumSez As DataColumn
        Private dcTotRedCFC As DataColumn
        Private dcTotSalFinCFC As DataColumn
        Private dcTotImpPagEst As DataColumn
        Private dcTotImpEstPrec As DataColumn
        Private dcTotUtDistr As DataColumn
        Private dcTotImpUtDistr As DataColumn
        Private dcNumModRM As DataColumn
        Private dcNumModRS As DataColumn
        Private dcForzaDati As DataColumn
        Private dcNumSezIII As DataColumn
        Private dcTotValRiv As DataColumn
        Private dcTotImpostaDaVers As DataColumn
        Private dcProvenienza As DataColumn
        Private dcTotRataII_2 As DataColumn
        Private dcTotRataIII_2 As DataColumn
        Private dcTotImpSostDaVers As DataColumn
        Private dcTotRataII_2_2 As DataColumn
        Private dcTotRataIII_2_2 As DataColumn
        Private dcTotImpSostDaVers_2 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region "Public fields for columns"
        ''' <summary>
        ''' Each column property returns its private field without any check. Before InitClass or
        ''' InitVars has run, or on a table built by the constructor that takes a DataTable and has
        ''' not yet been merged, the result is Nothing. The row accessors read both the value and
        ''' ColumnName through these properties.
        ''' </summary>
        Public ReadOnly Property FLAGColumn As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property
        Public ReadOnly Property DatVarColumn As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
        Public ReadOnly Property OraVarColumn As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
        Public ReadOnly Property FlagEditColumn As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
        Public ReadOnly Property ChiavePadreColumn As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property Calc_MColumn As DataColumn
            Get
                Return dcCalc_M
            End Get
        End Property
        Public ReadOnly Property ImpDovColumn As DataColumn
            Get
                Return dcImpDov
            End Get
        End Property
        Public ReadOnly Property EccPregUnicoColumn As DataColumn
            Get
                Return dcEccPregUnico
            End Get
        End Property
        Public ReadOnly Property EccPregDaRVColumn As DataColumn
            Get
                Return dcEccPregDaRV
            End Get
        End Property
        Public ReadOnly Property EccPregColumn As DataColumn
            Get
                Return dcEccPreg
            End Get
        End Property
        Public ReadOnly Property EccCompColumn As DataColumn
            Get
                Return dcEccComp
            End Get
        End Property
        Public ReadOnly Property IAccDovColumn As DataColumn
            Get
                Return dcIAccDov
            End Get
        End Property
        Public ReadOnly Property IAccVerColumn As DataColumn
            Get
                Return dcIAccVer
            End Get
        End Property
        Public ReadOnly Property IIAccDovColumn As DataColumn
            Get
                Return dcIIAccDov
            End Get
        End Property
        Public ReadOnly Property IIAccVerColumn As DataColumn
            Get
                Return dcIIAccVer
            End Get
        End Property
        Public ReadOnly Property AccVersColumn As DataColumn
            Get
                Return dcAccVers
            End Get
        End Property
        Public ReadOnly Property ImpDaVersColumn As DataColumn
            Get
                Return dcImpDaVers
            End Get
        End Property
        Public ReadOnly Property ImpDebColumn As DataColumn
            Get
                Return dcImpDeb
            End Get
        End Property
        Public ReadOnly Property TotUtilColumn As DataColumn
            Get
                Return dcTotUtil
            End Get
        End Property
        Public ReadOnly Property TotCom6Column As DataColumn
            Get
                Return dcTotCom6
            End Get
        End Property
        Public ReadOnly Property TotCom6TrustColumn As DataColumn
            Get
                Return dcTotCom6Trust
            End Get
        End Property
        Public ReadOnly Property TotCom7Column As DataColumn
            Get
                Return dcTotCom7
            End Get
        End Property
        Public ReadOnly Property TotCom7TrustColumn As DataColumn
            Get
                Return dcTotCom7Trust
            End Get
        End Property
        Public ReadOnly Property NumSezColumn As DataColumn
            Get
                Return dcNumSez
            End Get
        End Property
        Public ReadOnly Property TotRedCFCColumn As DataColumn
            Get
                Return dcTotRedCFC
            End Get
        End Property
        Public ReadOnly Property TotSalFinCFCColumn As DataColumn
            Get
                Return dcTotSalFinCFC
            End Get
        End Property
        Public ReadOnly Property TotImpPagEstColumn As DataColumn
            Get
                Return dcTotImpPagEst
            End Get
        End Property
        Public ReadOnly Property TotImpEstPrecColumn As DataColumn
            Get
                Return dcTotImpEstPrec
            End Get
        End Property
        Public ReadOnly Property TotUtDistrColumn As DataColumn
            Get
                Return dcTotUtDistr
            End Get
        End Property
        Public ReadOnly Property TotImpUtDistrColumn As DataColumn
            Get
                Return dcTotImpUtDistr
            End Get
        End Property
        Public ReadOnly Property NumModRMColumn As DataColumn
            Get
                Return dcNumModRM
            End Get
        End Property
        Public ReadOnly Property NumModRSColumn As DataColumn
            Get
                Return dcNumModRS
            End Get
        End Property
        Public ReadOnly Property ForzaDatiColumn As DataColumn
            Get
                Return dcForzaDati
            End Get
        End Property
        Public ReadOnly Property NumSezIIIColumn As DataColumn
            Get
                Return dcNumSezIII
            End Get
        End Property
        Public ReadOnly Property TotValRivColumn As DataColumn
            Get
                Return dcTotValRiv
            End Get
        End Property
        Public ReadOnly Property TotImpostaDaVersColumn As DataColumn
            Get
                Return dcTotImpostaDaVers
            End Get
        End Property
        Public ReadOnly Property ProvenienzaColumn As DataColumn
            Get
                Return dcProvenienza
            End Get
        End Property
        Public ReadOnly Property TotRataII_2Column As DataColumn
            Get
                Return dcTotRataII_2
            End Get
        End Property
        Public ReadOnly Property TotRataIII_2Column As DataColumn
            Get
                Return dcTotRataIII_2
            End Get
        End Property
        Public ReadOnly Property TotImpSostDaVersColumn As DataColumn
            Get
                Return dcTotImpSostDaVers
            End Get
        End Property
        Public ReadOnly Property TotRataII_2_2Column As DataColumn
            Get
                Return dcTotRataII_2_2
            End Get
        End Property
        Public ReadOnly Property TotRataIII_2_2Column As DataColumn
            Get
                Return dcTotRataIII_2_2
            End Get
        End Property
        Public ReadOnly Property TotImpSostDaVers_2Column As DataColumn
            Get
                Return dcTotImpSostDaVers_2
            End Get
        End Property
        Public ReadOnly Property Sys_NumArcColumn As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_NumDicColumn As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property
#End Region

#Region "Constructors"

        ''' <summary>
        ''' Called from the data set's InitClass. InitClass runs right after the base constructor,
        ''' so all columns and the key constraint exist before the five settings below are assigned.
        ''' Those settings match the ones in the other constructor, so a change to one list must be
        ''' made in the other as well.
        ''' </summary>
        Friend Sub New()
            ' This name has to match the string that the data set's InitVars and the deserializing
            ' constructor use to look the table up in Tables; with a different name those lookups
            ' return Nothing.
            MyBase.New("760_017")
            InitClass()

            ' NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs belong to
            ' DataTableBase. Nothing in this class reads them back, so their effect lies entirely
            ' in the base class and its callers.
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Called while deserializing. Only the name of the given table is used; no columns, rows
        ''' or constraints are copied and InitClass is not run. The new table therefore starts with
        ''' no columns, gets them when the data set merges the schema, and needs InitVars afterwards
        ''' to bind the column fields.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

#End Region

#Region "Private Methods"

        ''' <summary>
        ''' InitVars inializes all the column member variables 
        ''' needed by the strongly typed rowset.  It is called 
        ''' by the constructor and anytime the <code>DataTable.Clone</code>
        ''' method is called on any strongly typed DataSet.
        ''' </summary>
        Friend Sub InitVars()
            ' Columns are found by name, so these names must match InitClass exactly. A column
            ' missing from the table leaves bridator field Nothing, and only the accessors that touch
            ' it fail.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_M = MyBase.Columns("Calc_M")
            dcImpDov = MyBase.Columns("ImpDov")
            dcEccPregUnico = MyBase.Columns("EccPregUnico")
            dcEccPregDaRV = MyBase.Columns("EccPregDaRV")
            dcEccPreg = MyBase.Columns("EccPreg")
            dcEccComp = MyBase.Columns("EccComp")
            dcIAccDov = MyBase.Columns("IAccDov")
            dcIAccVer = MyBase.Columns("IAccVer")
            dcIIAccDov = MyBase.Columns("IIAccDov")
            dcIIAccVer = MyBase.Columns("IIAccVer")
            dcAccVers = MyBase.Columns("AccVers")
            dcImpDaVers = MyBase.Columns("ImpDaVers")
            dcImpDeb = MyBase.Columns("ImpDeb")
            dcTotUtil = MyBase.Columns("TotUtil")
            dcTotCom6 = MyBase.Columns("TotCom6")
            dcTotCom6Trust = MyBase.Columns("TotCom6Trust")
            dcTotCom7 = MyBase.Columns("TotCom7")
            dcTotCom7Trust = MyBase.Columns("TotCom7Trust")
            dcNumSez = MyBase.Columns("NumSez")
            dcTotRedCFC = MyBase.Columns("TotRedCFC")
            dcTotSalFinCFC = MyBase.Columns("TotSalFinCFC")
            dcTotImpPagEst = MyBase.Columns("TotImpPagEst")
            dcTotImpEstPrec = MyBase.Columns("TotImpEstPrec")
            dcTotUtDistr = MyBase.Columns("TotUtDistr")
            dcTotImpUtDistr = MyBase.Columns("TotImpUtDistr")
            dcNumModRM = MyBase.Columns("NumModRM")
            dcNumModRS = MyBase.Columns("NumModRS")
            dcForzaDati = MyBase.Columns("ForzaDati")
            dcNumSezIII = MyBase.Columns("NumSezIII")
            dcTotValRiv = MyBase.Columns("TotValRiv")
            dcTotImpostaDaVers = MyBase.Columns("TotImpostaDaVers")
            dcProvenienza = MyBase.Columns("Provenienza")
            dcTotRataII_2 = MyBase.Columns("TotRataII_2")
            dcTotRataIII_2 = MyBase.Columns("TotRataIII_2")
            dcTotImpSostDaVers = MyBase.Columns("TotImpSostDaVers")
            dcTotRataII_2_2 = MyBase.Columns("TotRataII_2_2")
            dcTotRataIII_2_2 = MyBase.Columns("TotRataIII_2_2")
            dcTotImpSostDaVers_2 = MyBase.Columns("TotImpSostDaVers_2")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' InitClass initializes the overall class.  Instantiates
        ''' each column.
        ''' </summary>
        Private Sub InitClass()
            ' Each column is created and configured before it is added, so limits such as
            ' MaxLength are already in place when it joins the table. The order of the Add calls
            ' fixes each ordinal: FLAG is 0, DatVar 1 and OraVar 2, down to Sys_NumDic at 46.
            ' MappingType.Element writes every column as a child element in XML output.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
            ' MaxLength makes the column reject longer strings with an ArgumentException. With a
            ' limit of one, "A" is stored but "AB" is refused. FlagEdit and ForzaDati carry the
            ' same one-character limit.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
            ' DatVar allows six characters and OraVar four, so a seven-character DatVar or a
            ' five-character OraVar is refused just as an overlong FLAG is.
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The PK extended property is only metadata for code that reads ExtendedProperties; by
            ' itself it creates no key. ChiavePadre and ChiaveCustom carry it, while the unique
            ' constraint added at the end of InitClass spans these two columns plus Sys_NumArc and
            ' is marked as the primary key.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            ' Calc_M is stored as Int16. The column accepts any Int16 value; the 0-or-1 rule
            ' exists only in the row setter, so values loaded from data or written through the row
            ' indexer do not pass through that check.
            dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcCalc_M)
            dcImpDov = New DataColumn("ImpDov", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcImpDov)
            dcEccPregUnico = New DataColumn("EccPregUnico", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcEccPregUnico)
            dcEccPregDaRV = New DataColumn("EccPregDaRV", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcEccPregDaRV)
            dcEccPreg = New DataColumn("EccPreg", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcEccPreg)
            dcEccComp = New DataColumn("EccComp", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcEccComp)
            ' IAccDov through IIAccVer hold Decimal, while the amounts around them are Int64, so
            ' these four keep fractional parts. The same applies to the six TotRata and
            ' TotImpSostDaVers columns further down.
            dcIAccDov = New DataColumn("IAccDov", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcIAccDov)
            dcIAccVer = New DataColumn("IAccVer", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcIAccVer)
            dcIIAccDov = New DataColumn("IIAccDov", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcIIAccDov)
            dcIIAccVer = New DataColumn("IIAccVer", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcIIAccVer)
            dcAccVers = New DataColumn("AccVers", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcAccVers)
            dcImpDaVers = New DataColumn("ImpDaVers", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcImpDaVers)
            dcImpDeb = New DataColumn("ImpDeb", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcImpDeb)
            dcTotUtil = New DataColumn("TotUtil", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcTotUtil)
            dcTotCom6 = New DataColumn("TotCom6", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcTotCom6)
            dcTotCom6Trust = New DataColumn("TotCom6Trust", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcTotCom6Trust)
            dcTotCom7 = New DataColumn("TotCom7", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcTotCom7)
            dcTotCom7Trust = New DataColumn("TotCom7Trust", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcTotCom7Trust)
            ' NumSez, NumModRM, NumModRS, NumSezIII, Provenienza and Calc_M are the Int16 columns.
            ' Their row properties have a single read-write form, with no bolNegative overload.
            dcNumSez = New DataColumn("NumSez", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcNumSez)
            dcTotRedCFC = New DataColumn("TotRedCFC", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcTotRedCFC)
            dcTotSalFinCFC = New DataColumn("TotSalFinCFC", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcTotSalFinCFC)
            dcTotImpPagEst = New DataColumn("TotImpPagEst", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcTotImpPagEst)
            dcTotImpEstPrec = New DataColumn("TotImpEstPrec", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcTotImpEstPrec)
            dcTotUtDistr = New DataColumn("TotUtDistr", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcTotUtDistr)
            dcTotImpUtDistr = New DataColumn("TotImpUtDistr", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcTotImpUtDistr)
            dcNumModRM = New DataColumn("NumModRM", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcNumModRM)
            dcNumModRS = New DataColumn("NumModRS", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcNumModRS)
            dcForzaDati = New DataColumn("ForzaDati", GetType(System.String), Nothing, MappingType.Element)
            dcForzaDati.MaxLength = 1
            MyBase.Columns.Add(dcForzaDati)
            dcNumSezIII = New DataColumn("NumSezIII", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcNumSezIII)
            dcTotValRiv = New DataColumn("TotValRiv", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcTotValRiv)
            dcTotImpostaDaVers = New DataColumn("TotImpostaDaVers", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcTotImpostaDaVers)
            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcProvenienza)
            dcTotRataII_2 = New DataColumn("TotRataII_2", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcTotRataII_2)
            dcTotRataIII_2 = New DataColumn("TotRataIII_2", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcTotRataIII_2)
            dcTotImpSostDaVers = New DataColumn("TotImpSostDaVers", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcTotImpSostDaVers)
            dcTotRataII_2_2 = New DataColumn("TotRataII_2_2", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcTotRataII_2_2)
            dcTotRataIII_2_2 = New DataColumn("TotRataIII_2_2", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcTotRataIII_2_2)
            dcTotImpSostDaVers_2 = New DataColumn("TotImpSostDaVers_2", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcTotImpSostDaVers_2)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
            ' Sys_NumArc is the third part of the primary key and allows at most three characters,
            ' so a longer value fails both as a field value and as a FindByKey argument that would
            ' be stored.
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Sys_Identity refuses null and is auto-increment with seed 1 and step 1, so the
            ' values the table generates run 1, 2, 3 for successive rows and a row gets a value
            ' even when the caller never sets one.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
            ' Sys_NumDic also refuses null but has no default and no auto-increment. Every row
            ' must get a value through its setter before it is added; with constraints enforced,
            ' as the data set's InitClass sets them, adding the row otherwise raises
            ' NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            'chiave primaria
            Constraints.Add(New UniqueConstraint("Uqc760_017", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub

#End Region

#Region "Public Methods"

        ''' <summary>
        ''' Returns the same number as Rows.Count. That total includes rows whose RowState is
        ''' Deleted until changes are accepted, and excludes detached rows from New_760_017Row that
        ''' have not yet been added.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default property, so table(0) returns the first row. An index equal to Count or higher
        ''' raises IndexOutOfRangeException. The DataRow is narrowed to _760_017Row, which succeeds
        ''' because the table creates its rows through NewRowFromBuilder.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_017Row
            Get
                Return Rows(index)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone copies the structure and no rows. InitVars then binds the clone's column
        ''' fields by name, so its typed properties refer to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_017DataTable = CType(MyBase.Clone(), _760_017DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, so this cast succeeds. The row is
        ''' detached and stays outside Rows, unchecked against the key, until Add_760_017Row is
        ''' called.
        ''' </summary>
        Public Function New_760_017Row() As _760_017Row
            Return CType(NewRow(), _760_017Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once. It is not marked Deleted as
        ''' DataRow.Delete would do, so no deleted row remains for change tracking to report.
        ''' </summary>
        Public Sub Remove_760_017Row(ByVal row As _760_017Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add is where the table rules apply. With constraints enforced, a ChiavePadre,
        ''' ChiaveCustom and Sys_NumArc triple equal to that of a row already present raises
        ''' ConstraintException. A row that already belongs to a table raises ArgumentException.
        ''' </summary>
        Public Sub Add_760_017Row(ByVal row As _760_017Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Common method to force classes implement IEnumerable to add it's own enumerator.
        ''' </summary>
        ''' <returns></returns>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            ' Rows are returned in collection order, including any with RowState Deleted. Reading
            ' a field of such a row through the typed properties raises
            ' DeletedRowInaccessibleException, because Me(column) asks for the current version.
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base DataTable calls this whenever it needs a row, whether for NewRow or while
        ''' loading or merging data. Each row in this table is therefore a _760_017Row, and the
        ''' casts in Item, New_760_017Row and FindByKey hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_017Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row class it creates. It must name the same class that
        ''' NewRowFromBuilder instantiates.
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(_760_017Row)
        End Function

        ''' <summary>
        ''' Rows.Find searches on the table's primary key. On the InitClass path that key is the
        ''' unique constraint over ChiavePadre, ChiaveCustom and Sys_NumArc, and the three values
        ''' must be given in that order. Find returns Nothing when no row matches and raises
        ''' MissingPrimaryKeyException if the table has no primary key. For example, the values "A",
        ''' "B", "C" match only the row whose three key fields hold exactly those strings.
        ''' </summary>
        Public Function FindByKey(ChiavePadre As String, ChiaveCustom As String, Sys_NumArc As String) As _760_017Row
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_017Row)
        End Function
#End Region

    End Class

#Region "Table Row Objects"

    ''' <summary>
    ''' Row class for 760_017 Table
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_017Row
        Inherits DataRowBase
        ''' <summary>
        ''' Typed reference that every accessor uses to reach the column properties. It is set once
        ''' in the constructor and not changed afterwards.
        ''' </summary>
        Private dt760_017 As _760_017DataTable

        ''' <summary>
        ''' The table is cached once here. Every accessor reads bridator column fields, so the table's
        ''' InitClass or InitVars must have run before any field is read or written. Otherwise the
        ''' indexer receives Nothing and fails.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Table is the base DataRow property and is typed DataTable; this assignment narrows
            ' it to _760_017DataTable, which holds when the builder comes from this table's
            ' NewRowFromBuilder.
            dt760_017 = Table
        End Sub

        ''' <summary>
        ''' Each accessor follows one pattern. The current value, Me(column), and the column's name
        ''' go to a DataRowBase helper. String properties use GetFieldString and SetField, and
        ''' Int16, Int64, Decimal and Int32 properties read through GetFieldShort, GetFieldlong,
        ''' GetFieldDec and GetFieldInt.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_017.FLAGColumn), dt760_017.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_017.FLAGColumn), Value, dt760_017.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_017.DatVarColumn), dt760_017.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_017.DatVarColumn), Value, dt760_017.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_017.OraVarColumn), dt760_017.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_017.OraVarColumn), Value, dt760_017.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_017.FlagEditColumn), dt760_017.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_017.FlagEditColumn), Value, dt760_017.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ChiavePadre, ChiaveCustom and Sys_NumArc form the key. When a change reaches the column
        ''' of a row already in the table, the key is checked again: with constraints enforced, a
        ''' value that makes the triple equal to another row's raises ConstraintException.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_017.ChiavePadreColumn), dt760_017.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_017.ChiavePadreColumn), Value, dt760_017.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_017.ChiaveCustomColumn), dt760_017.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_017.ChiaveCustomColumn), Value, dt760_017.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property Calc_M() As Int16
            Get
                ' Reading performs no check, so a value stored by other means, such as 5 loaded
                ' from data, is returned even though the setter below would refuse it.
                Return GetFieldShort(Me(dt760_017.Calc_MColumn), dt760_017.Calc_MColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The test is a substring match on the text "0|1". A Value of 0 gives "0" and a
                ' Value of 1 gives "1", and both are found. A Value of 10 gives "10" and a Value
                ' of -1 gives "-1", and neither appears, so every Int16 except 0 and 1 is
                ' rejected.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A rejected value raises no exception. The user sees a message box, the
                    ' setter returns without writing, and the field keeps bridator previous value or
                    ' stays null. Callers cannot tell that the assignment was dropped, and the
                    ' message box needs an interactive session.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_M della tabella 760_017", Value.ToString))
                    Exit Property
                End If
                ' Reached only for 0 or 1, so this setter passes no other value to SetField.
                SetField(Me(dt760_017.Calc_MColumn), Value, dt760_017.Calc_MColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The parameterless form reads and writes the Int64 amount. The read-only overload below
        ''' takes bolNegative and passes it as an extra argument to the same GetFieldlong helper.
        ''' Each Int64 and Decimal column has such a pair; the Int16, Int32 and String columns do
        ''' not.
        ''' </summary>
        Public Overloads Property ImpDov() As Int64
            Get
                Return GetFieldlong(Me(dt760_017.ImpDovColumn), dt760_017.ImpDovColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_017.ImpDovColumn), Value, dt760_017.ImpDovColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Being read-only, this overload cannot be the target of an assignment. Writing
        ''' row.ImpDov(True) = x does not compile, so writes always go through the parameterless
        ''' form.
        ''' </summary>
        Public Overloads ReadOnly Property ImpDov(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_017.ImpDovColumn), dt760_017.ImpDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property EccPregUnico() As Int64
            Get
                Return GetFieldlong(Me(dt760_017.EccPregUnicoColumn), dt760_017.EccPregUnicoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_017.EccPregUnicoColumn), Value, dt760_017.EccPregUnicoColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property EccPregUnico(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_017.EccPregUnicoColumn), dt760_017.EccPregUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property EccPregDaRV() As Int64
            Get
                Return GetFieldlong(Me(dt760_017.EccPregDaRVColumn), dt760_017.EccPregDaRVColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_017.EccPregDaRVColumn), Value, dt760_017.EccPregDaRVColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property EccPregDaRV(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_017.EccPregDaRVColumn), dt760_017.EccPregDaRVColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property EccPreg() As Int64
            Get
                Return GetFieldlong(Me(dt760_017.EccPregColumn), dt760_017.EccPregColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_017.EccPregColumn), Value, dt760_017.EccPregColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property EccPreg(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_017.EccPregColumn), dt760_017.EccPregColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property EccComp() As Int64
            Get
                Return GetFieldlong(Me(dt760_017.EccCompColumn), dt760_017.EccCompColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_017.EccCompColumn), Value, dt760_017.EccCompColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property EccComp(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_017.EccCompColumn), dt760_017.EccCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Decimal version of the same pair. GetFieldDec takes the same arguments as GetFieldlong,
        ''' and because the column type is Decimal a value such as 12.34 fits without conversion.
        ''' </summary>
        Public Overloads Property IAccDov() As Decimal
            Get
                Return GetFieldDec(Me(dt760_017.IAccDovColumn), dt760_017.IAccDovColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_017.IAccDovColumn), Value, dt760_017.IAccDovColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_017.IAccDovColumn), dt760_017.IAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property IAccVer() As Decimal
            Get
                Return GetFieldDec(Me(dt760_017.IAccVerColumn), dt760_017.IAccVerColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_017.IAccVerColumn), Value, dt760_017.IAccVerColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IAccVer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_017.IAccVerColumn), dt760_017.IAccVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property IIAccDov() As Decimal
            Get
                Return GetFieldDec(Me(dt760_017.IIAccDovColumn), dt760_017.IIAccDovColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_017.IIAccDovColumn), Value, dt760_017.IIAccDovColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IIAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_017.IIAccDovColumn), dt760_017.IIAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property IIAccVer() As Decimal
            Get
                Return GetFieldDec(Me(dt760_017.IIAccVerColumn), dt760_017.IIAccVerColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_017.IIAccVerColumn), Value, dt760_017.IIAccVerColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IIAccVer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_017.IIAccVerColumn), dt760_017.IIAccVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property AccVers() As Int64
            Get
                Return GetFieldlong(Me(dt760_017.AccVersColumn), dt760_017.AccVersColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_017.AccVersColumn), Value, dt760_017.AccVersColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property AccVers(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_017.AccVersColumn), dt760_017.AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property ImpDaVers() As Int64
            Get
                Return GetFieldlong(Me(dt760_017.ImpDaVersColumn), dt760_017.ImpDaVersColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_017.ImpDaVersColumn), Value, dt760_017.ImpDaVersColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpDaVers(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_017.ImpDaVersColumn), dt760_017.ImpDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property ImpDeb() As Int64
            Get
                Return GetFieldlong(Me(dt760_017.ImpDebColumn), dt760_017.ImpDebColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_017.ImpDebColumn), Value, dt760_017.ImpDebColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpDeb(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_017.ImpDebColumn), dt760_017.ImpDebColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotUtil() As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotUtilColumn), dt760_017.TotUtilColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_017.TotUtilColumn), Value, dt760_017.TotUtilColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotUtil(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotUtilColumn), dt760_017.TotUtilColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotCom6() As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotCom6Column), dt760_017.TotCom6Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_017.TotCom6Column), Value, dt760_017.TotCom6Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotCom6(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotCom6Column), dt760_017.TotCom6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotCom6Trust() As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotCom6TrustColumn), dt760_017.TotCom6TrustColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_017.TotCom6TrustColumn), Value, dt760_017.TotCom6TrustColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotCom6Trust(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotCom6TrustColumn), dt760_017.TotCom6TrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotCom7() As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotCom7Column), dt760_017.TotCom7Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_017.TotCom7Column), Value, dt760_017.TotCom7Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotCom7(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotCom7Column), dt760_017.TotCom7Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotCom7Trust() As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotCom7TrustColumn), dt760_017.TotCom7TrustColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_017.TotCom7TrustColumn), Value, dt760_017.TotCom7TrustColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotCom7Trust(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotCom7TrustColumn), dt760_017.TotCom7TrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Unlike Calc_M, NumSez, NumModRM, NumModRS, NumSezIII and Provenienza have setters with
        ''' no range check, so any Int16 from -32768 to 32767 goes straight to SetField.
        ''' </summary>
        Public Property NumSez() As Int16
            Get
                Return GetFieldShort(Me(dt760_017.NumSezColumn), dt760_017.NumSezColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_017.NumSezColumn), Value, dt760_017.NumSezColumn.ColumnName)
            End Set
        End Property
        Public Overloads Property TotRedCFC() As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotRedCFCColumn), dt760_017.TotRedCFCColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_017.TotRedCFCColumn), Value, dt760_017.TotRedCFCColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotRedCFC(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotRedCFCColumn), dt760_017.TotRedCFCColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotSalFinCFC() As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotSalFinCFCColumn), dt760_017.TotSalFinCFCColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_017.TotSalFinCFCColumn), Value, dt760_017.TotSalFinCFCColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotSalFinCFC(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotSalFinCFCColumn), dt760_017.TotSalFinCFCColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotImpPagEst() As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotImpPagEstColumn), dt760_017.TotImpPagEstColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_017.TotImpPagEstColumn), Value, dt760_017.TotImpPagEstColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotImpPagEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotImpPagEstColumn), dt760_017.TotImpPagEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotImpEstPrec() As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotImpEstPrecColumn), dt760_017.TotImpEstPrecColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_017.TotImpEstPrecColumn), Value, dt760_017.TotImpEstPrecColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotImpEstPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotImpEstPrecColumn), dt760_017.TotImpEstPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotUtDistr() As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotUtDistrColumn), dt760_017.TotUtDistrColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_017.TotUtDistrColumn), Value, dt760_017.TotUtDistrColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotUtDistr(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotUtDistrColumn), dt760_017.TotUtDistrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotImpUtDistr() As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotImpUtDistrColumn), dt760_017.TotImpUtDistrColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_017.TotImpUtDistrColumn), Value, dt760_017.TotImpUtDistrColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotImpUtDistr(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotImpUtDistrColumn), dt760_017.TotImpUtDistrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumModRM() As Int16
            Get
                Return GetFieldShort(Me(dt760_017.NumModRMColumn), dt760_017.NumModRMColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_017.NumModRMColumn), Value, dt760_017.NumModRMColumn.ColumnName)
            End Set
        End Property
        Public Property NumModRS() As Int16
            Get
                Return GetFieldShort(Me(dt760_017.NumModRSColumn), dt760_017.NumModRSColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_017.NumModRSColumn), Value, dt760_017.NumModRSColumn.ColumnName)
            End Set
        End Property
        Public Property ForzaDati() As String
            Get
                Return GetFieldString(Me(dt760_017.ForzaDatiColumn), dt760_017.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_017.ForzaDatiColumn), Value, dt760_017.ForzaDatiColumn.ColumnName)
            End Set
        End Property
        Public Property NumSezIII() As Int16
            Get
                Return GetFieldShort(Me(dt760_017.NumSezIIIColumn), dt760_017.NumSezIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_017.NumSezIIIColumn), Value, dt760_017.NumSezIIIColumn.ColumnName)
            End Set
        End Property
        Public Overloads Property TotValRiv() As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotValRivColumn), dt760_017.TotValRivColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_017.TotValRivColumn), Value, dt760_017.TotValRivColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotValRiv(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotValRivColumn), dt760_017.TotValRivColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotImpostaDaVers() As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotImpostaDaVersColumn), dt760_017.TotImpostaDaVersColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_017.TotImpostaDaVersColumn), Value, dt760_017.TotImpostaDaVersColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotImpostaDaVers(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_017.TotImpostaDaVersColumn), dt760_017.TotImpostaDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Provenienza() As Int16
            Get
                Return GetFieldShort(Me(dt760_017.ProvenienzaColumn), dt760_017.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_017.ProvenienzaColumn), Value, dt760_017.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each property reaches its own column by exact name, so TotRataII_2 and TotRataII_2_2, or
        ''' TotImpSostDaVers and TotImpSostDaVers_2, are independent values. Renaming one in
        ''' InitClass also requires the matching lookup in InitVars.
        ''' </summary>
        Public Overloads Property TotRataII_2() As Decimal
            Get
                Return GetFieldDec(Me(dt760_017.TotRataII_2Column), dt760_017.TotRataII_2Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_017.TotRataII_2Column), Value, dt760_017.TotRataII_2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotRataII_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_017.TotRataII_2Column), dt760_017.TotRataII_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotRataIII_2() As Decimal
            Get
                Return GetFieldDec(Me(dt760_017.TotRataIII_2Column), dt760_017.TotRataIII_2Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_017.TotRataIII_2Column), Value, dt760_017.TotRataIII_2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotRataIII_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_017.TotRataIII_2Column), dt760_017.TotRataIII_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotImpSostDaVers() As Decimal
            Get
                Return GetFieldDec(Me(dt760_017.TotImpSostDaVersColumn), dt760_017.TotImpSostDaVersColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_017.TotImpSostDaVersColumn), Value, dt760_017.TotImpSostDaVersColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotImpSostDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_017.TotImpSostDaVersColumn), dt760_017.TotImpSostDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotRataII_2_2() As Decimal
            Get
                Return GetFieldDec(Me(dt760_017.TotRataII_2_2Column), dt760_017.TotRataII_2_2Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_017.TotRataII_2_2Column), Value, dt760_017.TotRataII_2_2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotRataII_2_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_017.TotRataII_2_2Column), dt760_017.TotRataII_2_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotRataIII_2_2() As Decimal
            Get
                Return GetFieldDec(Me(dt760_017.TotRataIII_2_2Column), dt760_017.TotRataIII_2_2Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_017.TotRataIII_2_2Column), Value, dt760_017.TotRataIII_2_2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotRataIII_2_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_017.TotRataIII_2_2Column), dt760_017.TotRataIII_2_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotImpSostDaVers_2() As Decimal
            Get
                Return GetFieldDec(Me(dt760_017.TotImpSostDaVers_2Column), dt760_017.TotImpSostDaVers_2Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_017.TotImpSostDaVers_2Column), Value, dt760_017.TotImpSostDaVers_2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotImpSostDaVers_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_017.TotImpSostDaVers_2Column), dt760_017.TotImpSostDaVers_2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Last of the three key parts and the last argument to FindByKey. Its three-character
        ''' limit applies here as well.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_017.Sys_NumArcColumn), dt760_017.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_017.Sys_NumArcColumn), Value, dt760_017.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The column is auto-increment, yet this setter still accepts a value, and a written value
        ''' replaces the generated one for this row. No unique constraint covers Sys_Identity, so
        ''' such a value is not checked against other rows.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_017.Sys_IdentityColumn), dt760_017.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_017.Sys_IdentityColumn), Value, dt760_017.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_017.Sys_NumDicColumn), dt760_017.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_017.Sys_NumDicColumn), Value, dt760_017.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
#End Region

    ''' <summary>
    ''' Default constructor
    ''' </summary>
    Public Sub New()
        ' MyBase.New runs first. InitClass then creates and registers the typed table, whose own
        ' constructor has already built the columns, so the table field and every column field are
        ' bound without calling InitVars.
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Entry point for runtime deserialization. The structure is rebuilt first and
    ''' GetSerializationData runs last, so the serialized rows land in tables whose columns already
    ''' exist.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' info.GetValue raises SerializationException when no "XmlSchema" entry exists. The schema
        ' is parsed into a scratch DataSet and only bridator structure is copied here.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        ' If the schema entry holds Nothing, InitClass gives the same structure as the default
        ' constructor before the data is read.
        If strSchema IsNot Nothing Then
            Dim ds As New DataSet()
            Dim schemaReader As New XmlTextReader(New System.IO.StringReader(strSchema))
            ' With DtdProcessing.Prohibit, a schema containing a DTD raises XmlException. Because
            ' the XmlResolver is Nothing, external references in the schema are not fetched.
            schemaReader.DtdProcessing = DtdProcessing.Prohibit
            schemaReader.XmlResolver = Nothing
            ds.ReadXmlSchema(schemaReader)
            ' The typed table is added empty before Merge so that Merge fills this instance rather
            ' than adding a plain DataTable with the same name. It gets bridator columns from the
            ' merge. Tables with other names arrive as plain DataTables.
            If ds.Tables("760_017") IsNot Nothing Then Me.Tables.Add(New _760_017DataTable(ds.Tables("760_017")))
            ' The name and the constraint setting come from the serialized schema. A schema saved
            ' with EnforceConstraints False therefore leaves the key and null rules unenforced on
            ' Add in this instance.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False, incoming values overwrite existing ones.
            ' MissingSchemaAction.Add adds every table and column found in ds but missing here, so
            ' this step also carries over any extra tables the schema holds.
            Me.Merge(ds, False, MissingSchemaAction.Add)
            ' InitVars must follow Merge. Earlier, the typed table has no columns yet, and every
            ' column field would stay Nothing.
            InitVars()
        Else
            InitClass()
        End If
        ' Reads the serialized row data from info into the tables set up above.
        Me.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        ' The table is looked up by name and cast. If no table has that name, the field becomes
        ' Nothing and the table's InitVars is skipped; a table of that name that is not a
        ' _760_017DataTable makes CType raise InvalidCastException.
        dt760_017 = CType(Me.Tables("760_017"), _760_017DataTable)
        If dt760_017 IsNot Nothing Then dt760_017.InitVars()
    End Sub

    Private Sub InitClass()
        ' Sets the set's name and turns constraint checking on before the table is added. The
        ' typed table's constructor has already created its columns and key, so the table arrives
        ' complete.
        Me.DataSetName = "ds760_017"
        Me.EnforceConstraints = True
        dt760_017 = New _760_017DataTable()
        Me.Tables.Add(dt760_017)
    End Sub

    ''' <summary>
    ''' Tells component serializers such as the designer not to write out the Tables collection. The
    ''' ShouldSerializeRelations override below does the same for Relations, since InitClass
    ''' rebuilds the structure in code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares exact runtime types, so a table whose type is a subclass of objtype does not match.
    ''' Tables are scanned in collection order, so if two share the type, the first one added is
    ''' returned. For example, GetType(_760_017DataTable) returns the typed table.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim tbl As DataTable
        For Each tbl In Me.Tables
            If Object.Equals(tbl.GetType(), objtype) Then Return CType(tbl, DataTableBase)
        Next
        ' Reached when no table has exactly that type, including when objtype is Nothing, because
        ' tbl.GetType() never returns Nothing.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the field as it stands, with no lookup. It is Nothing when the set was deserialized
    ''' from a schema without a table named 760_017.
    ''' </summary>
    Public ReadOnly Property _760_017() As _760_017DataTable
        Get
            Return dt760_017
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone produces a ds760_017 with the same structure and no data. InitVars then binds
    ''' the clone's table field and, through the table's InitVars, its column fields, so the clone's
    ''' _760_017 property refers to the clone's own table and not to this one.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_017 = CType(MyBase.Clone(), ds760_017)
        cln.InitVars()
        Return cln
    End Function

End Class
