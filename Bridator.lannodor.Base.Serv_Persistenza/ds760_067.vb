' Defines a typed ADO.NET DataSet holding one table named "760_067", whose rows carry four string
' key parts, many Int64 amounts, three Int16 fields, a one-character option field and system
' columns. ds760_067 builds or rebuilds that table and keeps a typed field pointing at it. The
' nested _760_067DataTable declares the columns, their length limits and a six-column primary key,
' and caches each DataColumn in a field. The nested _760_067Row reads and writes every column
' through those cached fields and the DataRowBase helpers. Whenever the columns were not created
' by the table's own InitClass, InitVars must run before any row accessor is used, which is why
' deserialization and both Clone overrides call it.
Option Strict Off
Option Explicit On


Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Xml
Imports System.Runtime.Serialization
Imports System.IO
Imports Bridator.Framework.Base.Serv_DefBase
''' <summary>
''' Marked Serializable so the dataset can go through binary serialization, with the protected
''' constructor taking SerializationInfo as the matching way back in; DebuggerStepThrough makes the
''' debugger step over its code.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_067
    Inherits DataSetBase

    ''' <summary>
    ''' Typed handle to the single table. InitClass sets it for a new instance and InitVars resets
    ''' it after deserialization or cloning; it is Nothing if a rebuilt schema has no table named
    ''' 760_067.
    ''' </summary>
    Private dt760_067 As _760_067DataTable

    ''' <summary>
    ''' Default path: the schema is built entirely from code through InitClass, and the new dataset
    ''' has the table and its columns but no rows.
    ''' </summary>
    Public Sub New()
        Call InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. info.GetValue throws if there is no "XmlSchema" entry at all; a
    ''' Nothing value selects the InitClass branch, any other value rebuilds the table from that
    ''' schema text. In both branches GetSerializationData runs last, so the tables and columns must
    ''' exist before the row data is read into them.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If strSchema IsNot Nothing Then
            ' A separate DataSet parses the schema text so its table names and settings can be
            ' read before anything is added to this instance.
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            ' The typed table is created empty through the constructor that copies only the name;
            ' its columns arrive with the Merge below, not from InitClass.
            If ds.Tables("760_067") IsNot Nothing Then
                Me.Tables.Add(New _760_067DataTable(ds.Tables("760_067")))
            End If
            ' Name and constraint setting come from the parsed schema, so any values stored there
            ' replace the ones InitClass would have set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add the merge copies every column and any further table of
            ' the parsed schema into this dataset. For example, if the schema lists FLAG and
            ' Sys_Identity, the typed table added above starts with zero columns and ends with
            ' those two; ds holds schema only, so no rows are merged.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must come after the Merge: only now do the columns exist, so the table and column
            ' fields can be bound by name; called earlier, every column field would stay Nothing.
            Call InitVars()
        Else
            Call InitClass()
        End If

        ' Reads the serialized rows into the tables that now exist; placed after the If so both
        ' schema paths receive the data.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by name, then asks the table to rebind its column fields.
    ''' Friend so Clone and the deserialization constructor can call it after the table's columns
    ''' have been replaced.
    ''' </summary>
    Friend Sub InitVars()
        ' The lookup gives Nothing when no table has that name; if a table of that name exists but
        ' is not a _760_067DataTable, the CType throws InvalidCastException.
        dt760_067 = CType(Me.Tables("760_067"), _760_067DataTable)
        If Not dt760_067 Is Nothing Then
            ' Column fields are rebound only when the table exists, so a schema without it leaves
            ' both the table field and the accessors unusable.
            dt760_067.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the schema from code. EnforceConstraints True makes the primary key and non-null
    ''' rules declared by the table apply on each row add and change.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_067"
        Me.EnforceConstraints = True

        ' The parameterless table constructor builds all columns and the key before the table is
        ' added to the collection.
        dt760_067 = New _760_067DataTable()
        Me.Tables.Add(dt760_067)
    End Sub

    ''' <summary>
    ''' Returning False keeps the design-time serializer from writing out the Tables collection; the
    ''' table is recreated by InitClass or from the serialized schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same for Relations; the class declares no relations of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables in collection order and returns the first whose runtime type equals objtype
    ''' exactly, so a base or derived type of objtype does not match. Passing
    ''' GetType(_760_067DataTable) returns the typed table; with no match the result is Nothing. A
    ''' matching table is cast to DataTableBase, which throws if that table does not derive from it.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim objitem As System.Data.DataTable
        For Each objitem In Me.Tables
            If (objitem).GetType.Equals(objtype) Then
                Return CType(objitem, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, so it reflects the most recent InitClass or InitVars call rather
    ''' than a fresh lookup in Tables.
    ''' </summary>
    Public ReadOnly Property _760_067() As _760_067DataTable
        Get
            Return Me.dt760_067
        End Get
    End Property

    ''' <summary>
    ''' Returns a copy with the same schema but no rows, already typed as ds760_067 so callers can
    ''' cast the result back.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        ' InitVars rebinds dt760_067 and bridator column fields to the table and columns the clone
        ' actually holds.
        Dim cln As ds760_067 = CType(MyBase.Clone, ds760_067)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table for 760_067. InitClass defines the columns for a table built from code, while
    ''' InitVars binds the column fields when the columns come from elsewhere; implementing
    ''' IEnumerable lets For Each run over the rows directly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_067DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Cached DataColumn references, one per column, returned by the matching Column properties
        ''' and used through them by every row accessor; they hold usable values only after
        ''' InitClass or InitVars has run on this instance.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiavePadreMov As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_I As DataColumn
        Private dcTipoFondo As DataColumn
        Private dcDenom As DataColumn
        Private dcPatNettoFin As DataColumn
        Private dcImpSosRedNoEse As DataColumn
        Private dcErogazioni As DataColumn
        Private dcContrVers As DataColumn
        Private dcPatrNettoIniz As DataColumn
        Private dcReddEs As DataColumn
        Private dcReddEse_L232 As DataColumn
        Private dcTitDebPub As DataColumn
        Private dcCredOICR As DataColumn
        Private dcCalc_Ris As DataColumn
        Private dcRisPos As DataColumn
        Private dcRisNeg As DataColumn
        Private dcImpSost_c11 As DataColumn
        Private dcImpSost_c12 As DataColumn
        Private dcImpGaranzia As DataColumn
        Private dcRispPrec As DataColumn
        Private dcImpImm_A As DataColumn
        Private dcImpImm_B As DataColumn
        Private dcImpAccAltre As DataColumn
        Private dcAltreLinee_A As DataColumn
        Private dcCredImp As DataColumn
        Private dcCrTrasfAltre As DataColumn
        Private dcCrTrasf As DataColumn
        Private dcSaldoVers As DataColumn
        Private dcCrTrasfLinee As DataColumn
        Private dcCrResidue As DataColumn
        Private dcResiduoPrec As DataColumn
        Private dcRispImp As DataColumn
        Private dcAltreLinee_B As DataColumn
        Private dcRispSuccEs As DataColumn
        Private dcFlagRispImp As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used by the dataset's InitClass: names the table, builds all columns and the primary
        ''' key, then sets the base-class settings shared with the other constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_067")
            Call InitClass()
            ' The five settings below are assigned identically in both constructors, so a table
            ' rebuilt from a schema carries the same values as one built from code.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used when rebuilding from a schema: only the name is taken from table and InitClass is
        ''' not called, so the new table has no columns until a Merge adds them and InitVars binds
        ''' the fields.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Looks up each column by name in the current Columns collection. An absent name leaves
        ''' its field Nothing, and any row accessor for that column then fails with a
        ''' NullReferenceException on the ColumnName access; no constraint is added here, so any key
        ''' must already be on the table.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_I = MyBase.Columns("Calc_I")
            dcTipoFondo = MyBase.Columns("TipoFondo")
            dcDenom = MyBase.Columns("Denom")
            dcPatNettoFin = MyBase.Columns("PatNettoFin")
            dcImpSosRedNoEse = MyBase.Columns("ImpSosRedNoEse")
            dcErogazioni = MyBase.Columns("Erogazioni")
            dcContrVers = MyBase.Columns("ContrVers")
            dcPatrNettoIniz = MyBase.Columns("PatrNettoIniz")
            dcReddEs = MyBase.Columns("ReddEs")
            dcReddEse_L232 = MyBase.Columns("ReddEse_L232")
            dcTitDebPub = MyBase.Columns("TitDebPub")
            dcCredOICR = MyBase.Columns("CredOICR")
            dcCalc_Ris = MyBase.Columns("Calc_Ris")
            dcRisPos = MyBase.Columns("RisPos")
            dcRisNeg = MyBase.Columns("RisNeg")
            dcImpSost_c11 = MyBase.Columns("ImpSost_c11")
            dcImpSost_c12 = MyBase.Columns("ImpSost_c12")
            dcImpGaranzia = MyBase.Columns("ImpGaranzia")
            dcRispPrec = MyBase.Columns("RispPrec")
            dcImpImm_A = MyBase.Columns("ImpImm_A")
            dcImpImm_B = MyBase.Columns("ImpImm_B")
            dcImpAccAltre = MyBase.Columns("ImpAccAltre")
            dcAltreLinee_A = MyBase.Columns("AltreLinee_A")
            dcCredImp = MyBase.Columns("CredImp")
            dcCrTrasfAltre = MyBase.Columns("CrTrasfAltre")
            dcCrTrasf = MyBase.Columns("CrTrasf")
            dcSaldoVers = MyBase.Columns("SaldoVers")
            dcCrTrasfLinee = MyBase.Columns("CrTrasfLinee")
            dcCrResidue = MyBase.Columns("CrResidue")
            dcResiduoPrec = MyBase.Columns("ResiduoPrec")
            dcRispImp = MyBase.Columns("RispImp")
            dcAltreLinee_B = MyBase.Columns("AltreLinee_B")
            dcRispSuccEs = MyBase.Columns("RispSuccEs")
            dcFlagRispImp = MyBase.Columns("FlagRispImp")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Adds the columns in this order, which fixes their ordinal positions. String columns get
        ''' a MaxLength, so storing a longer string is rejected; for example a 7-character value in
        ''' DatVar, whose limit is 6, throws. Numeric columns have no limit besides their type's
        ''' range.
        ''' </summary>
        Private Sub InitClass()
            ' FLAG, FlagEdit and TipoFondo hold at most one character each.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
            ' ExtendedProperties entries are metadata only and ADO.NET does not act on them. The
            ' four key strings carry "PK" = True, while Sys_NumArc and Sys_Identity join the
            ' primary key further down without that entry.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreMov.MaxLength = 4
            dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreMov)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            ' Int16 option field. Bridator row setter accepts only 0 or 1.
            dcCalc_I = New DataColumn("Calc_I", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_I)
            ' One-character option field. Bridator row setter checks the value against a fixed list
            ' before storing it.
            dcTipoFondo = New DataColumn("TipoFondo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTipoFondo.MaxLength = 1
            MyBase.Columns.Add(dcTipoFondo)
            dcDenom = New DataColumn("Denom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDenom.MaxLength = 33
            MyBase.Columns.Add(dcDenom)
            ' From here on the amount columns are Int64 and accept nulls; each has a read-write
            ' row property and a read-only overload taking bolNegative.
            dcPatNettoFin = New DataColumn("PatNettoFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPatNettoFin)
            dcImpSosRedNoEse = New DataColumn("ImpSosRedNoEse", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpSosRedNoEse)
            dcErogazioni = New DataColumn("Erogazioni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcErogazioni)
            dcContrVers = New DataColumn("ContrVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcContrVers)
            dcPatrNettoIniz = New DataColumn("PatrNettoIniz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPatrNettoIniz)
            dcReddEs = New DataColumn("ReddEs", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddEs)
            dcReddEse_L232 = New DataColumn("ReddEse_L232", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddEse_L232)
            dcTitDebPub = New DataColumn("TitDebPub", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTitDebPub)
            dcCredOICR = New DataColumn("CredOICR", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCredOICR)
            ' Int16 like Calc_I, with the same setter check on the row that accepts only 0 or 1.
            dcCalc_Ris = New DataColumn("Calc_Ris", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_Ris)
            dcRisPos = New DataColumn("RisPos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRisPos)
            dcRisNeg = New DataColumn("RisNeg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRisNeg)
            dcImpSost_c11 = New DataColumn("ImpSost_c11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpSost_c11)
            dcImpSost_c12 = New DataColumn("ImpSost_c12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpSost_c12)
            dcImpGaranzia = New DataColumn("ImpGaranzia", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpGaranzia)
            dcRispPrec = New DataColumn("RispPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRispPrec)
            dcImpImm_A = New DataColumn("ImpImm_A", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpImm_A)
            dcImpImm_B = New DataColumn("ImpImm_B", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpImm_B)
            dcImpAccAltre = New DataColumn("ImpAccAltre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpAccAltre)
            dcAltreLinee_A = New DataColumn("AltreLinee_A", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAltreLinee_A)
            dcCredImp = New DataColumn("CredImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCredImp)
            dcCrTrasfAltre = New DataColumn("CrTrasfAltre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCrTrasfAltre)
            dcCrTrasf = New DataColumn("CrTrasf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCrTrasf)
            dcSaldoVers = New DataColumn("SaldoVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSaldoVers)
            dcCrTrasfLinee = New DataColumn("CrTrasfLinee", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCrTrasfLinee)
            dcCrResidue = New DataColumn("CrResidue", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCrResidue)
            dcResiduoPrec = New DataColumn("ResiduoPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcResiduoPrec)
            dcRispImp = New DataColumn("RispImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRispImp)
            dcAltreLinee_B = New DataColumn("AltreLinee_B", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAltreLinee_B)
            dcRispSuccEs = New DataColumn("RispSuccEs", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRispSuccEs)
            ' Int16 like Calc_I, but bridator row setter applies no list check.
            dcFlagRispImp = New DataColumn("FlagRispImp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFlagRispImp)
            ' Three-character string that takes part in the primary key without a "PK" entry.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Generated identity: each new row created from this table takes the next number,
            ' starting at 1 and stepping by 1, so rows get 1, 2, 3 in creation order. The number
            ' is assigned when the row is created, so a row created and never added still uses up
            ' its value and leaves a gap.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Required but neither generated nor part of the key: a row whose Sys_NumDic is still
            ' null cannot be added to the table.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' Primary key over six columns in this order: the four key strings, Sys_NumArc and
            ' Sys_Identity. True makes it the table's PrimaryKey, which also makes those columns
            ' refuse nulls and lets Rows.Find work. Because Sys_Identity is generated per row, two
            ' rows sharing all five strings still differ, e.g. with Sys_Identity 1 and 2, and both
            ' are accepted.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_067", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' Each Column property returns its cached field without a lookup, so it is Nothing until
        ''' InitClass or InitVars has bound it; the row accessors pass these columns and their names
        ''' to the base helpers.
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

        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return dcChiavePadreMov
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property Calc_IColumn() As DataColumn
            Get
                Return dcCalc_I
            End Get
        End Property

        Public ReadOnly Property TipoFondoColumn() As DataColumn
            Get
                Return dcTipoFondo
            End Get
        End Property

        Public ReadOnly Property DenomColumn() As DataColumn
            Get
                Return dcDenom
            End Get
        End Property

        Public ReadOnly Property PatNettoFinColumn() As DataColumn
            Get
                Return dcPatNettoFin
            End Get
        End Property

        Public ReadOnly Property ImpSosRedNoEseColumn() As DataColumn
            Get
                Return dcImpSosRedNoEse
            End Get
        End Property

        Public ReadOnly Property ErogazioniColumn() As DataColumn
            Get
                Return dcErogazioni
            End Get
        End Property

        Public ReadOnly Property ContrVersColumn() As DataColumn
            Get
                Return dcContrVers
            End Get
        End Property

        Public ReadOnly Property PatrNettoInizColumn() As DataColumn
            Get
                Return dcPatrNettoIniz
            End Get
        End Property

        Public ReadOnly Property ReddEsColumn() As DataColumn
            Get
                Return dcReddEs
            End Get
        End Property

        Public ReadOnly Property ReddEse_L232Column() As DataColumn
            Get
                Return dcReddEse_L232
            End Get
        End Property

        Public ReadOnly Property TitDebPubColumn() As DataColumn
            Get
                Return dcTitDebPub
            End Get
        End Property

        Public ReadOnly Property CredOICRColumn() As DataColumn
            Get
                Return dcCredOICR
            End Get
        End Property

        Public ReadOnly Property Calc_RisColumn() As DataColumn
            Get
                Return dcCalc_Ris
            End Get
        End Property

        Public ReadOnly Property RisPosColumn() As DataColumn
            Get
                Return dcRisPos
            End Get
        End Property

        Public ReadOnly Property RisNegColumn() As DataColumn
            Get
                Return dcRisNeg
            End Get
        End Property

        Public ReadOnly Property ImpSost_c11Column() As DataColumn
            Get
                Return dcImpSost_c11
            End Get
        End Property

        Public ReadOnly Property ImpSost_c12Column() As DataColumn
            Get
                Return dcImpSost_c12
            End Get
        End Property

        Public ReadOnly Property ImpGaranziaColumn() As DataColumn
            Get
                Return dcImpGaranzia
            End Get
        End Property

        Public ReadOnly Property RispPrecColumn() As DataColumn
            Get
                Return dcRispPrec
            End Get
        End Property

        Public ReadOnly Property ImpImm_AColumn() As DataColumn
            Get
                Return dcImpImm_A
            End Get
        End Property

        Public ReadOnly Property ImpImm_BColumn() As DataColumn
            Get
                Return dcImpImm_B
            End Get
        End Property

        Public ReadOnly Property ImpAccAltreColumn() As DataColumn
            Get
                Return dcImpAccAltre
            End Get
        End Property

        Public ReadOnly Property AltreLinee_AColumn() As DataColumn
            Get
                Return dcAltreLinee_A
            End Get
        End Property

        Public ReadOnly Property CredImpColumn() As DataColumn
            Get
                Return dcCredImp
            End Get
        End Property

        Public ReadOnly Property CrTrasfAltreColumn() As DataColumn
            Get
                Return dcCrTrasfAltre
            End Get
        End Property

        Public ReadOnly Property CrTrasfColumn() As DataColumn
            Get
                Return dcCrTrasf
            End Get
        End Property

        Public ReadOnly Property SaldoVersColumn() As DataColumn
            Get
                Return dcSaldoVers
            End Get
        End Property

        Public ReadOnly Property CrTrasfLineeColumn() As DataColumn
            Get
                Return dcCrTrasfLinee
            End Get
        End Property

        Public ReadOnly Property CrResidueColumn() As DataColumn
            Get
                Return dcCrResidue
            End Get
        End Property

        Public ReadOnly Property ResiduoPrecColumn() As DataColumn
            Get
                Return dcResiduoPrec
            End Get
        End Property

        Public ReadOnly Property RispImpColumn() As DataColumn
            Get
                Return dcRispImp
            End Get
        End Property

        Public ReadOnly Property AltreLinee_BColumn() As DataColumn
            Get
                Return dcAltreLinee_B
            End Get
        End Property

        Public ReadOnly Property RispSuccEsColumn() As DataColumn
            Get
                Return dcRispSuccEs
            End Get
        End Property

        Public ReadOnly Property FlagRispImpColumn() As DataColumn
            Get
                Return dcFlagRispImp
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
        ''' Counts every entry in Rows, including rows marked deleted whose removal has not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default property, so table(i) returns the row at position i in Rows; an index outside 0
        ''' to Count-1 throws. The cast holds because NewRowFromBuilder makes every row of this
        ''' table a _760_067Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_067Row
            Get
                Return CType(Me.Rows(index), _760_067Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            ' The copy has the same columns but no rows. InitVars points bridator fields at the copy's
            ' own columns.
            Dim cln As _760_067DataTable = CType(MyBase.Clone, _760_067DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Creates a detached row with the table's schema and the next Sys_Identity value. It is
        ''' not in Rows until Add_760_067Row is called, and its four key strings, Sys_NumArc and
        ''' Sys_NumDic must be set before that.
        ''' </summary>
        Public Function New_760_067Row() As _760_067Row
            Return CType(Me.NewRow, _760_067Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it deleted,
        ''' so no pending deletion remains for a later update step.
        ''' </summary>
        Public Sub Remove_760_067Row(ByVal row As _760_067Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' With constraints enforced, Rows.Add throws and leaves the row out when a key column or
        ''' Sys_NumDic is null or when the six key values already exist on another row.
        ''' </summary>
        Public Sub Add_760_067Row(ByVal row As _760_067Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows, so For Each yields each row, deleted ones included, typed as Object;
        ''' callers cast each item to _760_067Row.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Called whenever ADO.NET makes a row for this table, including through NewRow; returning
        ''' _760_067Row here is what keeps the casts in New_760_067Row, Item and FindByKey valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_067Row(builder)
        End Function

        ''' <summary>
        ''' Reports the same row type that NewRowFromBuilder creates, so ADO.NET and the typed code
        ''' agree on it.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_067Row)
        End Function

        ''' <summary>
        ''' Rows.Find compares the six values with the primary-key columns in the order the
        ''' constraint lists them, so arguments must follow that order. It returns Nothing when no
        ''' row matches and throws when the table has no primary key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_067Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_067Row)
        End Function


    End Class

    ''' <summary>
    ''' Typed row: each property reads or writes one column through the DataRowBase helpers,
    ''' reaching the column through the owning table's cached fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_067Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, captured once in the constructor; every accessor below goes through its
        ''' column fields.
        ''' </summary>
        Private dt760_067 As _760_067DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already attached the row to its table, so Me.Table is the table that
            ' created the row and the cast matches the NewRowFromBuilder override.
            dt760_067 = CType(Me.Table, _760_067DataTable)
        End Sub

        ''' <summary>
        ''' String properties pass both the DataColumn and its name to GetFieldString and SetField;
        ''' this setter forwards Value with no list check of its own.
        ''' </summary>
        Public Property FLAG() As String
            Get
                FLAG = MyBase.GetFieldString(dt760_067.FLAGColumn, dt760_067.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dt760_067.FLAGColumn, Value, dt760_067.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                DatVar = MyBase.GetFieldString(dt760_067.DatVarColumn, dt760_067.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dt760_067.DatVarColumn, Value, dt760_067.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                OraVar = MyBase.GetFieldString(dt760_067.OraVarColumn, dt760_067.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dt760_067.OraVarColumn, Value, dt760_067.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                FlagEdit = MyBase.GetFieldString(dt760_067.FlagEditColumn, dt760_067.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dt760_067.FlagEditColumn, Value, dt760_067.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                ChiavePadreDic = MyBase.GetFieldString(dt760_067.ChiavePadreDicColumn, dt760_067.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dt760_067.ChiavePadreDicColumn, Value, dt760_067.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                ChiavePadreCustom = MyBase.GetFieldString(dt760_067.ChiavePadreCustomColumn, dt760_067.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dt760_067.ChiavePadreCustomColumn, Value, dt760_067.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                ChiavePadreMov = MyBase.GetFieldString(dt760_067.ChiavePadreMovColumn, dt760_067.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dt760_067.ChiavePadreMovColumn, Value, dt760_067.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                ChiaveCustom = MyBase.GetFieldString(dt760_067.ChiaveCustomColumn, dt760_067.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dt760_067.ChiaveCustomColumn, Value, dt760_067.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int16 option property: the getter reads through GetFieldShort, while the setter guards
        ''' the write with a fixed list.
        ''' </summary>
        Public Property Calc_I() As Short
            Get
                Calc_I = MyBase.GetFieldShort(dt760_067.Calc_IColumn, dt760_067.Calc_IColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The test is a substring search in "0|1". Short.ToString gives only digits and a
                ' leading minus, so only 0 and 1 pass: 1 gives "1", found; 10 gives "10", not
                ' found; -1 gives "-1", not found.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A refused value opens a modal message box and is not stored. No exception
                    ' reaches the caller, and the field keeps bridator previous content.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_I della tabella 760_067", Value.ToString))
                Else
                    MyBase.SetField(dt760_067.Calc_IColumn, Value, dt760_067.Calc_IColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property TipoFondo() As String
            Get
                TipoFondo = MyBase.GetFieldString(dt760_067.TipoFondoColumn, dt760_067.TipoFondoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The value must equal one whole entry of the list: a single space or one
                ' letter from A to F. An empty string and runs of the list such as
                ' "A|B" or "|" are refused. A null Value skips the check and clears the column.
                If Value IsNot Nothing AndAlso Not " |A|B|C|D|E|F".Split("|"c).Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoFondo della tabella 760_067", Value.ToString))
                Else
                    MyBase.SetField(dt760_067.TipoFondoColumn, Value, dt760_067.TipoFondoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Denom() As String
            Get
                Denom = MyBase.GetFieldString(dt760_067.DenomColumn, dt760_067.DenomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dt760_067.DenomColumn, Value, dt760_067.DenomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each Int64 column has two accessors: this read-write property, which always reads with
        ''' bolNegative False, and a read-only overload that passes the caller's flag to the same
        ''' GetFieldlong call. The setter takes no flag and stores Value as given.
        ''' </summary>
        Public Property PatNettoFin() As Long
            Get
                PatNettoFin = MyBase.GetFieldlong(dt760_067.PatNettoFinColumn, dt760_067.PatNettoFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.PatNettoFinColumn, Value, dt760_067.PatNettoFinColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload chosen by argument: row.PatNettoFin(True) reads through here, plain
        ''' row.PatNettoFin reads through the property above; both read the same column and differ
        ''' only in the flag handed to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property PatNettoFin(ByVal bolNegative As Boolean) As Long
            Get
                PatNettoFin = MyBase.GetFieldlong(dt760_067.PatNettoFinColumn, dt760_067.PatNettoFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair as PatNettoFin; the read-only overload is the only way to read this column
        ''' with bolNegative True.
        ''' </summary>
        Public Property ImpSosRedNoEse() As Long
            Get
                ImpSosRedNoEse = MyBase.GetFieldlong(dt760_067.ImpSosRedNoEseColumn, dt760_067.ImpSosRedNoEseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.ImpSosRedNoEseColumn, Value, dt760_067.ImpSosRedNoEseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosRedNoEse(ByVal bolNegative As Boolean) As Long
            Get
                ImpSosRedNoEse = MyBase.GetFieldlong(dt760_067.ImpSosRedNoEseColumn, dt760_067.ImpSosRedNoEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Erogazioni() As Long
            Get
                Erogazioni = MyBase.GetFieldlong(dt760_067.ErogazioniColumn, dt760_067.ErogazioniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.ErogazioniColumn, Value, dt760_067.ErogazioniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Erogazioni(ByVal bolNegative As Boolean) As Long
            Get
                Erogazioni = MyBase.GetFieldlong(dt760_067.ErogazioniColumn, dt760_067.ErogazioniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ContrVers() As Long
            Get
                ContrVers = MyBase.GetFieldlong(dt760_067.ContrVersColumn, dt760_067.ContrVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.ContrVersColumn, Value, dt760_067.ContrVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ContrVers(ByVal bolNegative As Boolean) As Long
            Get
                ContrVers = MyBase.GetFieldlong(dt760_067.ContrVersColumn, dt760_067.ContrVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PatrNettoIniz() As Long
            Get
                PatrNettoIniz = MyBase.GetFieldlong(dt760_067.PatrNettoInizColumn, dt760_067.PatrNettoInizColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.PatrNettoInizColumn, Value, dt760_067.PatrNettoInizColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PatrNettoIniz(ByVal bolNegative As Boolean) As Long
            Get
                PatrNettoIniz = MyBase.GetFieldlong(dt760_067.PatrNettoInizColumn, dt760_067.PatrNettoInizColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddEs() As Long
            Get
                ReddEs = MyBase.GetFieldlong(dt760_067.ReddEsColumn, dt760_067.ReddEsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.ReddEsColumn, Value, dt760_067.ReddEsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddEs(ByVal bolNegative As Boolean) As Long
            Get
                ReddEs = MyBase.GetFieldlong(dt760_067.ReddEsColumn, dt760_067.ReddEsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddEse_L232() As Long
            Get
                ReddEse_L232 = MyBase.GetFieldlong(dt760_067.ReddEse_L232Column, dt760_067.ReddEse_L232Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.ReddEse_L232Column, Value, dt760_067.ReddEse_L232Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddEse_L232(ByVal bolNegative As Boolean) As Long
            Get
                ReddEse_L232 = MyBase.GetFieldlong(dt760_067.ReddEse_L232Column, dt760_067.ReddEse_L232Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TitDebPub() As Long
            Get
                TitDebPub = MyBase.GetFieldlong(dt760_067.TitDebPubColumn, dt760_067.TitDebPubColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.TitDebPubColumn, Value, dt760_067.TitDebPubColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TitDebPub(ByVal bolNegative As Boolean) As Long
            Get
                TitDebPub = MyBase.GetFieldlong(dt760_067.TitDebPubColumn, dt760_067.TitDebPubColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredOICR() As Long
            Get
                CredOICR = MyBase.GetFieldlong(dt760_067.CredOICRColumn, dt760_067.CredOICRColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.CredOICRColumn, Value, dt760_067.CredOICRColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredOICR(ByVal bolNegative As Boolean) As Long
            Get
                CredOICR = MyBase.GetFieldlong(dt760_067.CredOICRColumn, dt760_067.CredOICRColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int16 option property read through GetFieldShort, with its write guarded the same way as
        ''' Calc_I.
        ''' </summary>
        Public Property Calc_Ris() As Short
            Get
                Calc_Ris = MyBase.GetFieldShort(dt760_067.Calc_RisColumn, dt760_067.Calc_RisColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same substring test as Calc_I, so 0 and 1 are the only values accepted; any
                ' other value only shows the message and leaves the column as it was.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_Ris della tabella 760_067", Value.ToString))
                Else
                    MyBase.SetField(dt760_067.Calc_RisColumn, Value, dt760_067.Calc_RisColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' RisPos and RisNeg are separate columns; neither setter checks the sign of Value, so any
        ''' Long is forwarded.
        ''' </summary>
        Public Property RisPos() As Long
            Get
                RisPos = MyBase.GetFieldlong(dt760_067.RisPosColumn, dt760_067.RisPosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.RisPosColumn, Value, dt760_067.RisPosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RisPos(ByVal bolNegative As Boolean) As Long
            Get
                RisPos = MyBase.GetFieldlong(dt760_067.RisPosColumn, dt760_067.RisPosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RisNeg() As Long
            Get
                RisNeg = MyBase.GetFieldlong(dt760_067.RisNegColumn, dt760_067.RisNegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.RisNegColumn, Value, dt760_067.RisNegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RisNeg(ByVal bolNegative As Boolean) As Long
            Get
                RisNeg = MyBase.GetFieldlong(dt760_067.RisNegColumn, dt760_067.RisNegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSost_c11() As Long
            Get
                ImpSost_c11 = MyBase.GetFieldlong(dt760_067.ImpSost_c11Column, dt760_067.ImpSost_c11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.ImpSost_c11Column, Value, dt760_067.ImpSost_c11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSost_c11(ByVal bolNegative As Boolean) As Long
            Get
                ImpSost_c11 = MyBase.GetFieldlong(dt760_067.ImpSost_c11Column, dt760_067.ImpSost_c11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSost_c12() As Long
            Get
                ImpSost_c12 = MyBase.GetFieldlong(dt760_067.ImpSost_c12Column, dt760_067.ImpSost_c12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.ImpSost_c12Column, Value, dt760_067.ImpSost_c12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSost_c12(ByVal bolNegative As Boolean) As Long
            Get
                ImpSost_c12 = MyBase.GetFieldlong(dt760_067.ImpSost_c12Column, dt760_067.ImpSost_c12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpGaranzia() As Long
            Get
                ImpGaranzia = MyBase.GetFieldlong(dt760_067.ImpGaranziaColumn, dt760_067.ImpGaranziaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.ImpGaranziaColumn, Value, dt760_067.ImpGaranziaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpGaranzia(ByVal bolNegative As Boolean) As Long
            Get
                ImpGaranzia = MyBase.GetFieldlong(dt760_067.ImpGaranziaColumn, dt760_067.ImpGaranziaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RispPrec() As Long
            Get
                RispPrec = MyBase.GetFieldlong(dt760_067.RispPrecColumn, dt760_067.RispPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.RispPrecColumn, Value, dt760_067.RispPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RispPrec(ByVal bolNegative As Boolean) As Long
            Get
                RispPrec = MyBase.GetFieldlong(dt760_067.RispPrecColumn, dt760_067.RispPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpImm_A() As Long
            Get
                ImpImm_A = MyBase.GetFieldlong(dt760_067.ImpImm_AColumn, dt760_067.ImpImm_AColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.ImpImm_AColumn, Value, dt760_067.ImpImm_AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpImm_A(ByVal bolNegative As Boolean) As Long
            Get
                ImpImm_A = MyBase.GetFieldlong(dt760_067.ImpImm_AColumn, dt760_067.ImpImm_AColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpImm_B() As Long
            Get
                ImpImm_B = MyBase.GetFieldlong(dt760_067.ImpImm_BColumn, dt760_067.ImpImm_BColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.ImpImm_BColumn, Value, dt760_067.ImpImm_BColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpImm_B(ByVal bolNegative As Boolean) As Long
            Get
                ImpImm_B = MyBase.GetFieldlong(dt760_067.ImpImm_BColumn, dt760_067.ImpImm_BColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like the other amounts, the setter forwards any Long without range or sign checks; only
        ''' the Int64 range of the column limits it.
        ''' </summary>
        Public Property ImpAccAltre() As Long
            Get
                ImpAccAltre = MyBase.GetFieldlong(dt760_067.ImpAccAltreColumn, dt760_067.ImpAccAltreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.ImpAccAltreColumn, Value, dt760_067.ImpAccAltreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpAccAltre(ByVal bolNegative As Boolean) As Long
            Get
                ImpAccAltre = MyBase.GetFieldlong(dt760_067.ImpAccAltreColumn, dt760_067.ImpAccAltreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltreLinee_A() As Long
            Get
                AltreLinee_A = MyBase.GetFieldlong(dt760_067.AltreLinee_AColumn, dt760_067.AltreLinee_AColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.AltreLinee_AColumn, Value, dt760_067.AltreLinee_AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltreLinee_A(ByVal bolNegative As Boolean) As Long
            Get
                AltreLinee_A = MyBase.GetFieldlong(dt760_067.AltreLinee_AColumn, dt760_067.AltreLinee_AColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredImp() As Long
            Get
                CredImp = MyBase.GetFieldlong(dt760_067.CredImpColumn, dt760_067.CredImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.CredImpColumn, Value, dt760_067.CredImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredImp(ByVal bolNegative As Boolean) As Long
            Get
                CredImp = MyBase.GetFieldlong(dt760_067.CredImpColumn, dt760_067.CredImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CrTrasfAltre() As Long
            Get
                CrTrasfAltre = MyBase.GetFieldlong(dt760_067.CrTrasfAltreColumn, dt760_067.CrTrasfAltreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.CrTrasfAltreColumn, Value, dt760_067.CrTrasfAltreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CrTrasfAltre(ByVal bolNegative As Boolean) As Long
            Get
                CrTrasfAltre = MyBase.GetFieldlong(dt760_067.CrTrasfAltreColumn, dt760_067.CrTrasfAltreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CrTrasf() As Long
            Get
                CrTrasf = MyBase.GetFieldlong(dt760_067.CrTrasfColumn, dt760_067.CrTrasfColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.CrTrasfColumn, Value, dt760_067.CrTrasfColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CrTrasf(ByVal bolNegative As Boolean) As Long
            Get
                CrTrasf = MyBase.GetFieldlong(dt760_067.CrTrasfColumn, dt760_067.CrTrasfColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SaldoVers() As Long
            Get
                SaldoVers = MyBase.GetFieldlong(dt760_067.SaldoVersColumn, dt760_067.SaldoVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.SaldoVersColumn, Value, dt760_067.SaldoVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SaldoVers(ByVal bolNegative As Boolean) As Long
            Get
                SaldoVers = MyBase.GetFieldlong(dt760_067.SaldoVersColumn, dt760_067.SaldoVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CrTrasfLinee() As Long
            Get
                CrTrasfLinee = MyBase.GetFieldlong(dt760_067.CrTrasfLineeColumn, dt760_067.CrTrasfLineeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.CrTrasfLineeColumn, Value, dt760_067.CrTrasfLineeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CrTrasfLinee(ByVal bolNegative As Boolean) As Long
            Get
                CrTrasfLinee = MyBase.GetFieldlong(dt760_067.CrTrasfLineeColumn, dt760_067.CrTrasfLineeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CrResidue() As Long
            Get
                CrResidue = MyBase.GetFieldlong(dt760_067.CrResidueColumn, dt760_067.CrResidueColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.CrResidueColumn, Value, dt760_067.CrResidueColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CrResidue(ByVal bolNegative As Boolean) As Long
            Get
                CrResidue = MyBase.GetFieldlong(dt760_067.CrResidueColumn, dt760_067.CrResidueColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ResiduoPrec() As Long
            Get
                ResiduoPrec = MyBase.GetFieldlong(dt760_067.ResiduoPrecColumn, dt760_067.ResiduoPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.ResiduoPrecColumn, Value, dt760_067.ResiduoPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ResiduoPrec(ByVal bolNegative As Boolean) As Long
            Get
                ResiduoPrec = MyBase.GetFieldlong(dt760_067.ResiduoPrecColumn, dt760_067.ResiduoPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RispImp() As Long
            Get
                RispImp = MyBase.GetFieldlong(dt760_067.RispImpColumn, dt760_067.RispImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.RispImpColumn, Value, dt760_067.RispImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RispImp(ByVal bolNegative As Boolean) As Long
            Get
                RispImp = MyBase.GetFieldlong(dt760_067.RispImpColumn, dt760_067.RispImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltreLinee_B() As Long
            Get
                AltreLinee_B = MyBase.GetFieldlong(dt760_067.AltreLinee_BColumn, dt760_067.AltreLinee_BColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.AltreLinee_BColumn, Value, dt760_067.AltreLinee_BColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltreLinee_B(ByVal bolNegative As Boolean) As Long
            Get
                AltreLinee_B = MyBase.GetFieldlong(dt760_067.AltreLinee_BColumn, dt760_067.AltreLinee_BColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RispSuccEs() As Long
            Get
                RispSuccEs = MyBase.GetFieldlong(dt760_067.RispSuccEsColumn, dt760_067.RispSuccEsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(dt760_067.RispSuccEsColumn, Value, dt760_067.RispSuccEsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RispSuccEs(ByVal bolNegative As Boolean) As Long
            Get
                RispSuccEs = MyBase.GetFieldlong(dt760_067.RispSuccEsColumn, dt760_067.RispSuccEsColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Any Short is forwarded, so 5 would be stored here although Calc_I and Calc_Ris would
        ''' refuse it.
        ''' </summary>
        Public Property FlagRispImp() As Short
            Get
                FlagRispImp = MyBase.GetFieldShort(dt760_067.FlagRispImpColumn, dt760_067.FlagRispImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(dt760_067.FlagRispImpColumn, Value, dt760_067.FlagRispImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part of the primary key: with constraints enforced, changing it on a row already in the
        ''' table fails if the new six-value combination belongs to another row.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Sys_NumArc = MyBase.GetFieldString(dt760_067.Sys_NumArcColumn, dt760_067.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dt760_067.Sys_NumArcColumn, Value, dt760_067.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally filled by the auto-increment; writing it replaces the generated number and
        ''' changes the row's key, and with constraints enforced a value that repeats another row's
        ''' full key is rejected.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Sys_Identity = MyBase.GetFieldInt(dt760_067.Sys_IdentityColumn, dt760_067.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(dt760_067.Sys_IdentityColumn, Value, dt760_067.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set before the row is added, because the column refuses nulls and nothing fills
        ''' it automatically.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Sys_NumDic = MyBase.GetFieldInt(dt760_067.Sys_NumDicColumn, dt760_067.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(dt760_067.Sys_NumDicColumn, Value, dt760_067.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
