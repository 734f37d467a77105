' Holds one table, 760_114, as a serializable typed DataSet with 37 typed columns and a typed row
' class whose properties read and write cells through DataRowBase helpers. A fresh instance builds
' the table in InitClass. A deserialized one rebuilds it from the serialized schema, merges the
' columns in, and then binds the fields with InitVars. Row properties go from the row's table
' reference to that table's column fields, so those fields must be bound before any value is
' touched. Rows come from New_760_114Row and join the table through Add_760_114Row, where the
' five-column primary key and the non-null Sys_NumDic are enforced.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO


''' <summary>
''' DebuggerStepThrough makes step-into skip this class's members, so stepping from calling code
''' passes straight over the constructors and accessors.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds760_114
	Inherits DataSetBase

	''' <summary>
	''' Used for fresh instances: the table and all its column fields are bound as soon as this
	''' constructor returns.
	''' </summary>
	Public Sub New()
		MyBase.New()
		InitClass()
	End Sub

	''' <summary>
	''' Runs on deserialization. With no explicit MyBase.New call, the parameterless DataSetBase
	''' constructor runs first, so the instance starts with no tables and everything is rebuilt from
	''' the SerializationInfo.
	''' </summary>
	Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        ' GetValue throws if there is no "XmlSchema" entry at all, so the Else branch below is
        ' reached only when the entry exists but holds Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            ' A scratch DataSet takes the schema text, so its table and column definitions can be
            ' read before anything is copied into this instance.
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            ' The typed table is created only when the schema has a table named 760_114. That
            ' constructor copies just the name, so the new table starts with no columns.
            If Not (ds.Tables("760_114") Is Nothing) Then _
               Me.Tables.Add(New _760_114DataTable(ds.Tables("760_114")))

            ' The name and the constraint-enforcement setting come from the serialized schema, not
            ' from the values InitClass would assign.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' ds holds only the schema read above, so this Merge brings columns and constraints,
            ' not rows. MissingSchemaAction.Add creates the columns that the typed table lacks,
            ' since the constructor taking a DataTable keeps only bridator name.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow Merge. Before the merge the typed table has no columns, so
            ' every column field would bind to Nothing.
            InitVars()
        Else
            ' With no schema text the instance is built exactly like a fresh object.
            InitClass()
        End If
        ' This call comes last so that whatever it loads lands in a typed table whose columns and
        ' fields are already bound.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Points dt760_114 at the table named 760_114 in the collection and lets that table rebind its
    ''' own column fields. If no such table exists, dt760_114 becomes Nothing and the _760_114
    ''' property returns Nothing.
    ''' </summary>
    Friend Sub InitVars()
        dt760_114 = CType(Me.Tables("760_114"), _760_114DataTable)
        If Not (dt760_114) Is Nothing Then dt760_114.InitVars()
    End Sub

	''' <summary>
	''' Builds the single table from scratch. With EnforceConstraints True, the table's unique
	''' constraint is checked on each row add and change rather than being deferred.
	''' </summary>
	Private Sub InitClass()
		Me.DataSetName = "ds760_114"
		Me.EnforceConstraints = True

        dt760_114 = new _760_114DataTable()
        Me.Tables.Add(dt760_114)

	End Sub

	''' <summary>
	''' Tables are created in InitClass or rebuilt from the schema in the serialization constructor,
	''' so neither Tables nor Relations is persisted as a property of bridator own.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

	'''<summary>
	''' Ritorna la tabella di un dataset a cui appartiene l'oggetto
	'''</summary>
	Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

		Dim dt As DataTable
        ' The match is on the exact runtime type, so a subclass of objtype does not match. With
        ' the table InitClass builds, passing GetType(_760_114DataTable) returns it, and any other
        ' type, or an empty Tables collection, gives Nothing.
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                ' A table whose type equals objtype but does not derive from DataTableBase would
                ' make this cast throw InvalidCastException.
                Return CType(dt, DataTableBase)
            End If
        Next

		Return Nothing
	End Function

    ''' <summary>
    ''' Link to the typed table, shared by the _760_114 property and Clone. InitClass and InitVars
    ''' are the only places that assign it.
    ''' </summary>
    Private dt760_114 As _760_114DataTable

    ''' <summary>
    ''' Returns whatever the last InitClass or InitVars assigned, which is Nothing if InitVars found
    ''' no table named 760_114.
    ''' </summary>
    Public ReadOnly Property _760_114() As _760_114DataTable
        Get
            Return dt760_114
        End Get
    End Property

	''' <summary>
	''' The base Clone copies the schema into a new ds760_114. InitVars then binds dt760_114 to the
	''' table the copy actually holds, so the copy's _760_114 property refers to its own table.
	''' </summary>
	Public Overrides Function Clone() As DataSet
        Dim dsClone As ds760_114 = CType(MyBase.Clone, ds760_114)
		dsClone.InitVars()
		Return dsClone
	End Function


    ''' <summary>
    ''' Typed table for 760_114. Its column fields are set either by InitClass, which creates the
    ''' columns, or by InitVars, which looks them up by name. Every ...Column property and every row
    ''' property reads those fields.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_114DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One field per column, in the order InitClass adds them. Each is returned by the matching
        ''' ...Column property and used by the row class to find its cell.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_H As DataColumn
        Private dcCodFis As DataColumn
        Private dcRagSoc As DataColumn
        Private dcCodifNew As DataColumn
        Private dcRedIrp As DataColumn
        Private dcAli As DataColumn
        Private dcPerdite As DataColumn
        Private dcRedDich As DataColumn
        Private dcRedMin As DataColumn
        Private dcRitDich As DataColumn
        Private dcCreDich As DataColumn
        Private dcCreOrd As DataColumn
        Private dcCreEst As DataColumn
        Private dcOneDetr As DataColumn
        Private dcQuoEcc As DataColumn
        Private dcQuoAcc As DataColumn
        Private dcImpEst As DataColumn
        Private dcRipDaRH_Ires As DataColumn
        Private dcRedDich_Ires As DataColumn
        Private dcRedMin_Ires As DataColumn
        Private dcCodCom As DataColumn
        Private dcComRes As DataColumn
        Private dcProRes As DataColumn
        Private dcIndRes As DataColumn
        Private dcCapRes As DataColumn
        Private dcBarStudi As DataColumn
        Private dcBarAgevZFU As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        ''' <summary>
        ''' Used for a fresh dataset: creates all 37 columns and the primary key before the
        ''' base-class settings are assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_114")
            InitClass()
            ' These five base-class settings are assigned identically in both constructors, so a
            ' change here has to be repeated in the other one.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the source table's name and creates no columns, so every column field stays
        ''' Nothing until a schema merge adds columns and InitVars runs. The dataset's serialization
        ''' constructor pairs it with exactly those two steps.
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
        ''' Rebinds every column field by name to the columns the table actually holds, after a
        ''' schema merge or a clone. A name that is not found leaves bridator field Nothing, and the row
        ''' properties for that column then throw when they read ColumnName.
        ''' </summary>
        Friend Sub InitVars()

            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcCalc_H = Me.Columns("Calc_H")
            dcCodFis = Me.Columns("CodFis")
            dcRagSoc = Me.Columns("RagSoc")
            dcCodifNew = Me.Columns("CodifNew")
            dcRedIrp = Me.Columns("RedIrp")
            dcAli = Me.Columns("Ali")
            dcPerdite = Me.Columns("Perdite")
            dcRedDich = Me.Columns("RedDich")
            dcRedMin = Me.Columns("RedMin")
            dcRitDich = Me.Columns("RitDich")
            dcCreDich = Me.Columns("CreDich")
            dcCreOrd = Me.Columns("CreOrd")
            dcCreEst = Me.Columns("CreEst")
            dcOneDetr = Me.Columns("OneDetr")
            dcQuoEcc = Me.Columns("QuoEcc")
            dcQuoAcc = Me.Columns("QuoAcc")
            dcImpEst = Me.Columns("ImpEst")
            dcRipDaRH_Ires = Me.Columns("RipDaRH_Ires")
            dcRedDich_Ires = Me.Columns("RedDich_Ires")
            dcRedMin_Ires = Me.Columns("RedMin_Ires")
            dcCodCom = Me.Columns("CodCom")
            dcComRes = Me.Columns("ComRes")
            dcProRes = Me.Columns("ProRes")
            dcIndRes = Me.Columns("IndRes")
            dcCapRes = Me.Columns("CapRes")
            dcBarStudi = Me.Columns("BarStudi")
            dcBarAgevZFU = Me.Columns("BarAgevZFU")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub


        ''' <summary>
        ''' Creates the columns in a fixed order. String columns get a MaxLength that ADO.NET checks
        ''' on every assignment, and the composite primary key is added last. For example, a
        ''' 17-character value written to CodFis, whose limit is 16, throws ArgumentException.
        ''' </summary>
        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The PK extended property is a marker that travels with the column and is not used by
            ' ADO.NET itself. Only ChiavePadreDic, ChiavePadreCustom and ChiaveCustom carry it,
            ' while Sys_NumArc and Sys_Identity belong to the key only through the constraint at
            ' the end.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)

            ' An Int16 column with no MaxLength, since MaxLength applies only to text columns. Its
            ' row setter accepts only 0 and 1.
            dcCalc_H = New DataColumn("Calc_H", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalc_H)

            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 16
            Me.Columns.Add(dcCodFis)

            dcRagSoc = New DataColumn("RagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRagSoc.MaxLength = 35
            Me.Columns.Add(dcRagSoc)

            dcCodifNew = New DataColumn("CodifNew", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodifNew.MaxLength = 6
            Me.Columns.Add(dcCodifNew)

            ' Amount columns are Int64 with no DefaultValue, so a new row holds DBNull in them
            ' until they are set.
            dcRedIrp = New DataColumn("RedIrp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRedIrp)

            ' Ali is the only Decimal column, and its row getter goes through GetFieldDec instead
            ' of GetFieldlong.
            dcAli = New DataColumn("Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAli)

            dcPerdite = New DataColumn("Perdite", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerdite.MaxLength = 1
            Me.Columns.Add(dcPerdite)

            dcRedDich = New DataColumn("RedDich", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRedDich)

            dcRedMin = New DataColumn("RedMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRedMin)

            dcRitDich = New DataColumn("RitDich", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRitDich)

            dcCreDich = New DataColumn("CreDich", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreDich)

            dcCreOrd = New DataColumn("CreOrd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreOrd)

            dcCreEst = New DataColumn("CreEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreEst)

            dcOneDetr = New DataColumn("OneDetr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcOneDetr)

            dcQuoEcc = New DataColumn("QuoEcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQuoEcc)

            dcQuoAcc = New DataColumn("QuoAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQuoAcc)

            dcImpEst = New DataColumn("ImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpEst)

            ' The second Int16 column. Like Calc_H, its row setter accepts only 0 and 1.
            dcRipDaRH_Ires = New DataColumn("RipDaRH_Ires", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRipDaRH_Ires)

            dcRedDich_Ires = New DataColumn("RedDich_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRedDich_Ires)

            dcRedMin_Ires = New DataColumn("RedMin_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRedMin_Ires)

            dcCodCom = New DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCom.MaxLength = 4
            Me.Columns.Add(dcCodCom)

            dcComRes = New DataColumn("ComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComRes.MaxLength = 20
            Me.Columns.Add(dcComRes)

            dcProRes = New DataColumn("ProRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProRes.MaxLength = 2
            Me.Columns.Add(dcProRes)

            dcIndRes = New DataColumn("IndRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIndRes.MaxLength = 28
            Me.Columns.Add(dcIndRes)

            dcCapRes = New DataColumn("CapRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCapRes.MaxLength = 5
            Me.Columns.Add(dcCapRes)

            dcBarStudi = New DataColumn("BarStudi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBarStudi.MaxLength = 1
            Me.Columns.Add(dcBarStudi)

            dcBarAgevZFU = New DataColumn("BarAgevZFU", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBarAgevZFU.MaxLength = 1
            Me.Columns.Add(dcBarAgevZFU)

            ' A string key column of at most three characters. Because it is part of the primary
            ' key, it must hold a value before the row is added.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)

            ' Sys_Identity is filled automatically. With seed 1 and step 1, the first row created
            ' by NewRow in a fresh table gets 1, the next gets 2, and so on. AllowDBNull False is
            ' set here explicitly, although the primary key below forces it too.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            ' Sys_NumDic has no default and refuses DBNull, so Rows.Add throws
            ' NoNullAllowedException for any row where it was never set.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)

            ' The key spans these five columns in this order, which is also the order FindByKey
            ' passes its values. As a primary key it makes all five refuse DBNull. Two rows clash
            ' only when all five values match, so rows with the same three keys and Sys_NumArc but
            ' Sys_Identity 1 and 2 can coexist.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_114", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' Each ...Column property returns its bound field as is. The field is Nothing if InitVars
        ''' ran on a table lacking that column name.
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

        Public ReadOnly Property Calc_HColumn() As DataColumn
            Get
                Return dcCalc_H
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property

        Public ReadOnly Property RagSocColumn() As DataColumn
            Get
                Return dcRagSoc
            End Get
        End Property

        Public ReadOnly Property CodifNewColumn() As DataColumn
            Get
                Return dcCodifNew
            End Get
        End Property

        Public ReadOnly Property RedIrpColumn() As DataColumn
            Get
                Return dcRedIrp
            End Get
        End Property

        Public ReadOnly Property AliColumn() As DataColumn
            Get
                Return dcAli
            End Get
        End Property

        Public ReadOnly Property PerditeColumn() As DataColumn
            Get
                Return dcPerdite
            End Get
        End Property

        Public ReadOnly Property RedDichColumn() As DataColumn
            Get
                Return dcRedDich
            End Get
        End Property

        Public ReadOnly Property RedMinColumn() As DataColumn
            Get
                Return dcRedMin
            End Get
        End Property

        Public ReadOnly Property RitDichColumn() As DataColumn
            Get
                Return dcRitDich
            End Get
        End Property

        Public ReadOnly Property CreDichColumn() As DataColumn
            Get
                Return dcCreDich
            End Get
        End Property

        Public ReadOnly Property CreOrdColumn() As DataColumn
            Get
                Return dcCreOrd
            End Get
        End Property

        Public ReadOnly Property CreEstColumn() As DataColumn
            Get
                Return dcCreEst
            End Get
        End Property

        Public ReadOnly Property OneDetrColumn() As DataColumn
            Get
                Return dcOneDetr
            End Get
        End Property

        Public ReadOnly Property QuoEccColumn() As DataColumn
            Get
                Return dcQuoEcc
            End Get
        End Property

        Public ReadOnly Property QuoAccColumn() As DataColumn
            Get
                Return dcQuoAcc
            End Get
        End Property

        Public ReadOnly Property ImpEstColumn() As DataColumn
            Get
                Return dcImpEst
            End Get
        End Property

        Public ReadOnly Property RipDaRH_IresColumn() As DataColumn
            Get
                Return dcRipDaRH_Ires
            End Get
        End Property

        Public ReadOnly Property RedDich_IresColumn() As DataColumn
            Get
                Return dcRedDich_Ires
            End Get
        End Property

        Public ReadOnly Property RedMin_IresColumn() As DataColumn
            Get
                Return dcRedMin_Ires
            End Get
        End Property

        Public ReadOnly Property CodComColumn() As DataColumn
            Get
                Return dcCodCom
            End Get
        End Property

        Public ReadOnly Property ComResColumn() As DataColumn
            Get
                Return dcComRes
            End Get
        End Property

        Public ReadOnly Property ProResColumn() As DataColumn
            Get
                Return dcProRes
            End Get
        End Property

        Public ReadOnly Property IndResColumn() As DataColumn
            Get
                Return dcIndRes
            End Get
        End Property

        Public ReadOnly Property CapResColumn() As DataColumn
            Get
                Return dcCapRes
            End Get
        End Property

        Public ReadOnly Property BarStudiColumn() As DataColumn
            Get
                Return dcBarStudi
            End Get
        End Property

        Public ReadOnly Property BarAgevZFUColumn() As DataColumn
            Get
                Return dcBarAgevZFU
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
        ''' Rows.Count includes rows marked Deleted but not yet accepted. Rows taken out with
        ''' Remove_760_114Row are no longer counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Valid indexes run from 0 to Count-1, and anything else throws from Rows. The cast
        ''' succeeds because NewRowFromBuilder makes every row of this table a _760_114Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_114Row
            Get
                Return CType(Me.Rows(index), _760_114Row)
            End Get
        End Property

        ''' <summary>
        ''' The clone's columns are copies, not the ones this table's fields point at. Without
        ''' InitVars, the clone's fields could point at columns the clone does not hold.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dtClone As _760_114DataTable = CType(MyBase.Clone, _760_114DataTable)
            dtClone.InitVars()
            Return dtClone
        End Function

        ''' <summary>
        ''' The new row is detached and joins the table only through Add_760_114Row. Sys_Identity
        ''' already receives bridator next value here. The key strings must be set before adding, because
        ''' primary-key columns refuse nulls.
        ''' </summary>
        Public Function New_760_114Row() As _760_114Row
            Return CType(Me.NewRow, _760_114Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted, so it leaves no
        ''' deleted row behind for change tracking.
        ''' </summary>
        Public Sub Remove_760_114Row(ByVal row As _760_114Row)
            Me.Rows.Remove (row)
        End Sub

        ''' <summary>
        ''' Adding runs the table's checks. DBNull in any key column or in Sys_NumDic throws
        ''' NoNullAllowedException, a full match of the five key values throws ConstraintException,
        ''' and a row that already belongs to a table throws ArgumentException.
        ''' </summary>
        Public Sub Add_760_114Row(ByVal row As _760_114Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the rows as Object, including rows marked Deleted. A For Each over the table
        ''' needs a cast to _760_114Row for the typed properties, which Option Strict Off lets
        ''' happen implicitly.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' ADO.NET calls this whenever it creates a row for this table, through NewRow or while
        ''' loading data. That makes every row a _760_114Row, so the CType calls in this class
        ''' succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_114Row(builder)
        End Function

        ''' <summary>
        ''' Reports the row type so ADO.NET can build typed row arrays for this table, for example
        ''' for Select results.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_114Row)
        End Function

        ''' <summary>
        ''' Searches through the primary-key index and returns Nothing when no row matches. The
        ''' arguments must follow the constraint's column order, and Rows.Find throws
        ''' MissingPrimaryKeyException if the table has no primary key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_114Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_114Row)
        End Function
    End Class


    ''' <summary>
    ''' Typed row with one property per column. Every read and write passes the column and bridator name
    ''' to the base class helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_114Row
        Inherits DataRowBase

        ''' <summary>
        ''' Typed table reference, cast once in the constructor, through which every property
        ''' reaches its column field.
        ''' </summary>
        Private dt760_114 As _760_114DataTable

        ''' <summary>
        ''' A DataRowBuilder is supplied only by ADO.NET, so rows of this class are created through
        ''' the table's NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The row keeps bridator table so each property reaches bridator column through the table's
            ' fields. Those fields must be bound before any property is read.
            dt760_114 = CType(Me.Table, _760_114DataTable)
        End Sub

        ''' <summary>
        ''' Each getter passes the cell's current value and the column name to a typed DataRowBase
        ''' helper, which decides what DBNull becomes. Each setter hands SetField the cell's current
        ''' value, the new value and the column name.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt760_114.FLAGColumn), dt760_114.FLAGColumn.ColumnName)
            End Get

            Set (ByVal Value As String)
                Me.SetField(Me(dt760_114.FLAGColumn), Value, dt760_114.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_114.DatVarColumn), dt760_114.DatVarColumn.ColumnName)
            End Get

            Set (ByVal Value As String)
                Me.SetField(Me(dt760_114.DatVarColumn), Value, dt760_114.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_114.OraVarColumn), dt760_114.OraVarColumn.ColumnName)
            End Get

            Set (ByVal Value As String)
                Me.SetField(Me(dt760_114.OraVarColumn), Value, dt760_114.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt760_114.FlagEditColumn), dt760_114.FlagEditColumn.ColumnName)
            End Get

            Set (ByVal Value As String)
                Me.SetField(Me(dt760_114.FlagEditColumn), Value, dt760_114.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The first key column. It must hold a value before the row is added, and a change after
        ''' adding is checked against the unique constraint.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(dt760_114.ChiavePadreDicColumn), dt760_114.ChiavePadreDicColumn.ColumnName)
            End Get

            Set (ByVal Value As String)
                Me.SetField(Me(dt760_114.ChiavePadreDicColumn), Value, dt760_114.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_114.ChiavePadreCustomColumn), dt760_114.ChiavePadreCustomColumn.ColumnName)
            End Get

            Set (ByVal Value As String)
                Me.SetField(Me(dt760_114.ChiavePadreCustomColumn), Value, dt760_114.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_114.ChiaveCustomColumn), dt760_114.ChiaveCustomColumn.ColumnName)
            End Get

            Set (ByVal Value As String)
                Me.SetField(Me(dt760_114.ChiaveCustomColumn), Value, dt760_114.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads go through GetFieldShort, matching the Int16 column type.
        ''' </summary>
        Public Property Calc_H() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_114.Calc_HColumn), dt760_114.Calc_HColumn.ColumnName)
            End Get

            Set (ByVal Value As Int16)
                ' Value.ToString is tested as a substring of "0|1", and only 0 and 1 produce a
                ' string found there. For example, 10 gives "10" and -1 gives "-1", and both are
                ' rejected.
                If Not ("0|1".Contains(Value.ToString)) Then
                    ' A rejected value shows a modal message box and leaves the cell unchanged. No
                    ' exception reaches the caller, so the call alone does not tell whether the
                    ' value was stored.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_H della tabella 760_114", Value.ToString))
                Else
                    Me.SetField(Me(dt760_114.Calc_HColumn), Value, dt760_114.Calc_HColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The column's MaxLength of 16 applies to whatever reaches the cell from here, and a
        ''' longer string is refused by ADO.NET.
        ''' </summary>
        Public Property CodFis() As String
            Get
                Return Me.GetFieldString(Me(dt760_114.CodFisColumn), dt760_114.CodFisColumn.ColumnName)
            End Get

            Set (ByVal Value As String)
                Me.SetField(Me(dt760_114.CodFisColumn), Value, dt760_114.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property RagSoc() As String
            Get
                Return Me.GetFieldString(Me(dt760_114.RagSocColumn), dt760_114.RagSocColumn.ColumnName)
            End Get

            Set (ByVal Value As String)
                Me.SetField(Me(dt760_114.RagSocColumn), Value, dt760_114.RagSocColumn.ColumnName)
            End Set
        End Property

        Public Property CodifNew() As String
            Get
                Return Me.GetFieldString(Me(dt760_114.CodifNewColumn), dt760_114.CodifNewColumn.ColumnName)
            End Get

            Set (ByVal Value As String)
                Me.SetField(Me(dt760_114.CodifNewColumn), Value, dt760_114.CodifNewColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter is the bolNegative overload below called with False, and both
        ''' read through GetFieldlong. Every Int64 property in this class follows the same pair
        ''' pattern.
        ''' </summary>
        Public Property RedIrp() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.RedIrpColumn), dt760_114.RedIrpColumn.ColumnName, False)
            End Get

            Set (ByVal Value As Int64)
                Me.SetField(Me(dt760_114.RedIrpColumn), Value, dt760_114.RedIrpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A read-only variant that forwards bolNegative to GetFieldlong. No setter has this
        ''' signature, so writes go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property RedIrp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.RedIrpColumn), dt760_114.RedIrpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Decimal counterpart of the Int64 pair pattern, reading through GetFieldDec with
        ''' bolNegative False.
        ''' </summary>
        Public Property Ali() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_114.AliColumn), dt760_114.AliColumn.ColumnName, False)
            End Get

            Set (ByVal Value As Decimal)
                Me.SetField(Me(dt760_114.AliColumn), Value, dt760_114.AliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_114.AliColumn), dt760_114.AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A one-character string column whose setter, unlike Calc_H's, applies no value check of
        ''' its own.
        ''' </summary>
        Public Property Perdite() As String
            Get
                Return Me.GetFieldString(Me(dt760_114.PerditeColumn), dt760_114.PerditeColumn.ColumnName)
            End Get

            Set (ByVal Value As String)
                Me.SetField(Me(dt760_114.PerditeColumn), Value, dt760_114.PerditeColumn.ColumnName)
            End Set
        End Property

        Public Property RedDich() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.RedDichColumn), dt760_114.RedDichColumn.ColumnName, False)
            End Get

            Set (ByVal Value As Int64)
                Me.SetField(Me(dt760_114.RedDichColumn), Value, dt760_114.RedDichColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedDich(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.RedDichColumn), dt760_114.RedDichColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedMin() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.RedMinColumn), dt760_114.RedMinColumn.ColumnName, False)
            End Get

            Set (ByVal Value As Int64)
                Me.SetField(Me(dt760_114.RedMinColumn), Value, dt760_114.RedMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedMin(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.RedMinColumn), dt760_114.RedMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RitDich() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.RitDichColumn), dt760_114.RitDichColumn.ColumnName, False)
            End Get

            Set (ByVal Value As Int64)
                Me.SetField(Me(dt760_114.RitDichColumn), Value, dt760_114.RitDichColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RitDich(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.RitDichColumn), dt760_114.RitDichColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreDich() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.CreDichColumn), dt760_114.CreDichColumn.ColumnName, False)
            End Get

            Set (ByVal Value As Int64)
                Me.SetField(Me(dt760_114.CreDichColumn), Value, dt760_114.CreDichColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreDich(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.CreDichColumn), dt760_114.CreDichColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreOrd() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.CreOrdColumn), dt760_114.CreOrdColumn.ColumnName, False)
            End Get

            Set (ByVal Value As Int64)
                Me.SetField(Me(dt760_114.CreOrdColumn), Value, dt760_114.CreOrdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreOrd(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.CreOrdColumn), dt760_114.CreOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreEst() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.CreEstColumn), dt760_114.CreEstColumn.ColumnName, False)
            End Get

            Set (ByVal Value As Int64)
                Me.SetField(Me(dt760_114.CreEstColumn), Value, dt760_114.CreEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.CreEstColumn), dt760_114.CreEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property OneDetr() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.OneDetrColumn), dt760_114.OneDetrColumn.ColumnName, False)
            End Get

            Set (ByVal Value As Int64)
                Me.SetField(Me(dt760_114.OneDetrColumn), Value, dt760_114.OneDetrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property OneDetr(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.OneDetrColumn), dt760_114.OneDetrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoEcc() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.QuoEccColumn), dt760_114.QuoEccColumn.ColumnName, False)
            End Get

            Set (ByVal Value As Int64)
                Me.SetField(Me(dt760_114.QuoEccColumn), Value, dt760_114.QuoEccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoEcc(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.QuoEccColumn), dt760_114.QuoEccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoAcc() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.QuoAccColumn), dt760_114.QuoAccColumn.ColumnName, False)
            End Get

            Set (ByVal Value As Int64)
                Me.SetField(Me(dt760_114.QuoAccColumn), Value, dt760_114.QuoAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoAcc(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.QuoAccColumn), dt760_114.QuoAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpEst() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.ImpEstColumn), dt760_114.ImpEstColumn.ColumnName, False)
            End Get

            Set (ByVal Value As Int64)
                Me.SetField(Me(dt760_114.ImpEstColumn), Value, dt760_114.ImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.ImpEstColumn), dt760_114.ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads go through GetFieldShort, as for Calc_H.
        ''' </summary>
        Public Property RipDaRH_Ires() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_114.RipDaRH_IresColumn), dt760_114.RipDaRH_IresColumn.ColumnName)
            End Get

            Set (ByVal Value As Int16)
                ' This follows the same 0/1 rule as Calc_H. Setting 1 stores it, while setting 5
                ' only shows the message box and the column keeps bridator previous value.
                If Not ("0|1".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RipDaRH_Ires della tabella 760_114", Value.ToString))
                Else
                    Me.SetField(Me(dt760_114.RipDaRH_IresColumn), Value, dt760_114.RipDaRH_IresColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property RedDich_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.RedDich_IresColumn), dt760_114.RedDich_IresColumn.ColumnName, False)
            End Get

            Set (ByVal Value As Int64)
                Me.SetField(Me(dt760_114.RedDich_IresColumn), Value, dt760_114.RedDich_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedDich_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.RedDich_IresColumn), dt760_114.RedDich_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedMin_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.RedMin_IresColumn), dt760_114.RedMin_IresColumn.ColumnName, False)
            End Get

            Set (ByVal Value As Int64)
                Me.SetField(Me(dt760_114.RedMin_IresColumn), Value, dt760_114.RedMin_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedMin_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_114.RedMin_IresColumn), dt760_114.RedMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CodCom() As String
            Get
                Return Me.GetFieldString(Me(dt760_114.CodComColumn), dt760_114.CodComColumn.ColumnName)
            End Get

            Set (ByVal Value As String)
                Me.SetField(Me(dt760_114.CodComColumn), Value, dt760_114.CodComColumn.ColumnName)
            End Set
        End Property

        Public Property ComRes() As String
            Get
                Return Me.GetFieldString(Me(dt760_114.ComResColumn), dt760_114.ComResColumn.ColumnName)
            End Get

            Set (ByVal Value As String)
                Me.SetField(Me(dt760_114.ComResColumn), Value, dt760_114.ComResColumn.ColumnName)
            End Set
        End Property

        Public Property ProRes() As String
            Get
                Return Me.GetFieldString(Me(dt760_114.ProResColumn), dt760_114.ProResColumn.ColumnName)
            End Get

            Set (ByVal Value As String)
                Me.SetField(Me(dt760_114.ProResColumn), Value, dt760_114.ProResColumn.ColumnName)
            End Set
        End Property

        Public Property IndRes() As String
            Get
                Return Me.GetFieldString(Me(dt760_114.IndResColumn), dt760_114.IndResColumn.ColumnName)
            End Get

            Set (ByVal Value As String)
                Me.SetField(Me(dt760_114.IndResColumn), Value, dt760_114.IndResColumn.ColumnName)
            End Set
        End Property

        Public Property CapRes() As String
            Get
                Return Me.GetFieldString(Me(dt760_114.CapResColumn), dt760_114.CapResColumn.ColumnName)
            End Get

            Set (ByVal Value As String)
                Me.SetField(Me(dt760_114.CapResColumn), Value, dt760_114.CapResColumn.ColumnName)
            End Set
        End Property

        Public Property BarStudi() As String
            Get
                Return Me.GetFieldString(Me(dt760_114.BarStudiColumn), dt760_114.BarStudiColumn.ColumnName)
            End Get

            Set (ByVal Value As String)
                Me.SetField(Me(dt760_114.BarStudiColumn), Value, dt760_114.BarStudiColumn.ColumnName)
            End Set
        End Property

        Public Property BarAgevZFU() As String
            Get
                Return Me.GetFieldString(Me(dt760_114.BarAgevZFUColumn), dt760_114.BarAgevZFUColumn.ColumnName)
            End Get

            Set (ByVal Value As String)
                Me.SetField(Me(dt760_114.BarAgevZFUColumn), Value, dt760_114.BarAgevZFUColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The fourth key column, at most three characters long. It must be set before the row is
        ''' added.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_114.Sys_NumArcColumn), dt760_114.Sys_NumArcColumn.ColumnName)
            End Get

            Set (ByVal Value As String)
                Me.SetField(Me(dt760_114.Sys_NumArcColumn), Value, dt760_114.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Already filled by autoincrement when the row is created. Setting it replaces that value,
        ''' and the result must still be unique together with the other four key values.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_114.Sys_IdentityColumn), dt760_114.Sys_IdentityColumn.ColumnName)
            End Get

            Set (ByVal Value As Integer)
                Me.SetField(Me(dt760_114.Sys_IdentityColumn), Value, dt760_114.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Not part of the key, but it refuses DBNull, so it must be set before Add_760_114Row.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_114.Sys_NumDicColumn), dt760_114.Sys_NumDicColumn.ColumnName)
            End Get

            Set (ByVal Value As Integer)
                Me.SetField(Me(dt760_114.Sys_NumDicColumn), Value, dt760_114.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
