''' <summary>
''' Defines a serializable typed data set that holds one table, "760_393", whose rows carry string,
''' integer and decimal fields with typed accessors. A new instance builds the table's columns and
''' composite unique key in code. A deserialized instance instead rebuilds the schema from a stored
''' XML schema string and then reloads the data. In both cases InitVars must run after the table is
''' in place, so that the cached table and column fields point at the objects the set actually
''' holds. The row class reads and writes every field through getters and SetField inherited from
''' the framework base classes, passing the column name with each call.
''' </summary>
<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_393
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " Tabelle "
    ''' <summary>
    ''' Typed handle on the single table. It is set either by InitClass or, after deserialization
    ''' and cloning, by InitVars looking the table up by name. The _760_393 property returns this
    ''' field as it is.
    ''' </summary>
    Dim dt760_393 As _760_393DataTable
#End Region

#Region " Definizioni "

    ''' <summary>
    ''' The plain constructor builds the schema from code. The table and all its columns exist as
    ''' soon as the constructor returns, and no XML schema is needed.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Call InitClass()
    End Sub
    ''' <summary>
    ''' Deserialization path. The schema arrives as an XML string under the "XmlSchema" key. Rows
    ''' are restored afterwards by GetSerializationData. The set is rebuilt from the schema only
    ''' when that string is present; otherwise it falls back to the code-built schema.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' SerializationInfo.GetValue throws when the key is absent. The Nothing test below
        ' therefore only covers a key that was stored with a null value.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is made with the New(table) constructor, which copies only the name
            ' and defines no columns. If the schema has no table of that name, nothing is added,
            ' and InitVars later leaves dt760_393 as Nothing.
            If Not (ds.Tables("760_393") Is Nothing) Then Tables.Add(New _760_393DataTable(ds.Tables("760_393")))
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' Merging with MissingSchemaAction.Add copies the schema's columns and constraints
            ' into the already-added typed table, which starts empty. This is where that table
            ' gets its columns on this path.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must come after Merge. Before the merge the columns do not yet exist, and
            ' every column field would be bound to Nothing.
            Call InitVars()
        Else
            ' No stored schema, so the table is built exactly as in the plain constructor.
            Call InitClass()
        End If
        ' Runs on both branches, and it is last so that the data is read into a set whose schema
        ' is already complete.
        Call GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' Rebinds the cached table field by name, then lets the table rebind its own column fields.
    ''' Called after deserialization and after cloning, whenever the table object was not built by
    ''' InitClass.
    ''' </summary>
    Friend Sub InitVars()

        ' CType accepts Nothing, so a missing table gives Nothing here rather than an exception. A
        ' table of that name that is not a _760_393DataTable would make this cast throw.
        dt760_393 = CType(Tables("760_393"), _760_393DataTable)
        ' The table-level rebinding is skipped when the table is missing, so later access through
        ' the _760_393 property returns Nothing.
        If dt760_393 IsNot Nothing Then dt760_393.InitVars()

    End Sub
    ''' <summary>
    ''' Code-built schema, used by the plain constructor and by the deserialization fallback. It
    ''' creates the table through the parameterless constructor, which defines every column and the
    ''' unique key.
    ''' </summary>
    Private Sub InitClass()

        DataSetName = "ds760_393"
        ' With constraints enforced, adding a row whose five key columns duplicate an existing row
        ' is rejected at once.
        EnforceConstraints = True

        ' The field and the Tables entry are the same object. That is why InitVars is not needed
        ' on this path.
        dt760_393 = New _760_393DataTable()
        Tables.Add(dt760_393)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of designer serialization of this set. The
    ''' schema is always rebuilt by InitClass or by the schema-string path instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, but for Relations. This set defines no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Looks for a table by exact runtime type. A table whose type only derives from objtype does
    ''' not match. When nothing matches, for example with a type that is not a table of this set,
    ''' the result is Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each CurTable As DataTable In Tables
            ' Type equality is tested with Object.Equals on the two Type objects. The cast only
            ' succeeds when the matched table derives from DataTableBase, which holds for
            ' _760_393DataTable.
            If Object.Equals(CurTable.GetType, objtype) Then Return CType(CurTable, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
        Next
        Return Nothing
    End Function
#End Region

#Region " Proprietà "
    ''' <summary>
    ''' Typed access to the single table. It returns Nothing if InitVars found no table named
    ''' "760_393".
    ''' </summary>
    Public ReadOnly Property _760_393() As _760_393DataTable
        Get
            Return dt760_393
        End Get
    End Property

#End Region

#Region " Clone "
    ''' <summary>
    ''' DataSet.Clone copies the schema without rows, and the copy is a new ds760_393.
    ''' </summary>
    Public Overrides Function Clone() As Data.DataSet
        Dim cln As ds760_393 = CType(MyBase.Clone(), ds760_393)
        ' The clone's own table must be looked up by name. Without this, the clone's cached field
        ' might not refer to the table it actually holds, and its _760_393 property would be
        ' wrong.
        cln.InitVars()
        Return cln
    End Function
#End Region

#Region " Readers "

    '********************************************************************
    '* Tabella 760_393
    '********************************************************************
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_393DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One cached DataColumn per column, used by the Column properties and, through them, by
        ''' every row accessor. The fields are filled by InitClass when the table is built in code,
        ''' or by InitVars when the columns came from a schema or a clone.
        ''' </summary>
        Dim dcFLAG As DataColumn
        Dim dcDatVar As DataColumn
        Dim dcOraVar As DataColumn
        Dim dcFlagEdit As DataColumn
        Dim dcChiavePadreDic As DataColumn
        Dim dcChiavePadreCustom As DataColumn
        Dim dcChiaveCustom As DataColumn
        Dim dcCalc_H As DataColumn
        Dim dcCodFis As DataColumn
        Dim dcRagSoc As DataColumn
        Dim dcCodifNew As DataColumn
        Dim dcRedIrp As DataColumn
        Dim dcAli As DataColumn
        Dim dcPerdite As DataColumn
        Dim dcRedDich As DataColumn
        Dim dcRedMin As DataColumn
        Dim dcRitDich As DataColumn
        Dim dcCreDich As DataColumn
        Dim dcCreOrd As DataColumn
        Dim dcCreEst As DataColumn
        Dim dcOneDetr As DataColumn
        Dim dcQuoEcc As DataColumn
        Dim dcImpEst As DataColumn
        Dim dcQuoAcc As DataColumn
        Dim dcRipDaRH_Ires As DataColumn
        Dim dcRedDich_Ires As DataColumn
        Dim dcRedMin_Ires As DataColumn
        Dim dcCodCom As DataColumn
        Dim dcComRes As DataColumn
        Dim dcProRes As DataColumn
        Dim dcIndRes As DataColumn
        Dim dcCapRes As DataColumn
        Dim dcBarStudi As DataColumn
        Dim dcBarAgevZFU As DataColumn
        Dim dcSys_NumArc As DataColumn
        Dim dcSys_Identity As DataColumn
        Dim dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Code-built table: InitClass creates the columns and the five-column primary key before
        ''' the base properties are set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_393")
            Call InitClass()

            ' These base-class settings are repeated unchanged in the New(table) constructor. A
            ' change to one constructor has to be made in the other too, or the two build paths
            ' would differ.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Copies only the table name and defines no columns. It is used by the deserialization
        ''' path, where Merge later supplies the columns and InitVars binds the fields.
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
        ''' Must run whenever the columns were added by something other than InitClass, such as
        ''' Merge or Clone. Otherwise the column fields stay Nothing or point at columns of another
        ''' table.
        ''' </summary>
        Friend Sub InitVars()
            ' Columns(name) gives Nothing for a name that is not present. A schema missing a
            ' column leaves bridator field Nothing, and the failure shows up only when that accessor is
            ' used. These names must match the strings in InitClass exactly.
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCalc_H = Columns("Calc_H")
            dcCodFis = Columns("CodFis")
            dcRagSoc = Columns("RagSoc")
            dcCodifNew = Columns("CodifNew")
            dcRedIrp = Columns("RedIrp")
            dcAli = Columns("Ali")
            dcPerdite = Columns("Perdite")
            dcRedDich = Columns("RedDich")
            dcRedMin = Columns("RedMin")
            dcRitDich = Columns("RitDich")
            dcCreDich = Columns("CreDich")
            dcCreOrd = Columns("CreOrd")
            dcCreEst = Columns("CreEst")
            dcOneDetr = Columns("OneDetr")
            dcQuoEcc = Columns("QuoEcc")
            dcImpEst = Columns("ImpEst")
            dcQuoAcc = Columns("QuoAcc")
            dcRipDaRH_Ires = Columns("RipDaRH_Ires")
            dcRedDich_Ires = Columns("RedDich_Ires")
            dcRedMin_Ires = Columns("RedMin_Ires")
            dcCodCom = Columns("CodCom")
            dcComRes = Columns("ComRes")
            dcProRes = Columns("ProRes")
            dcIndRes = Columns("IndRes")
            dcCapRes = Columns("CapRes")
            dcBarStudi = Columns("BarStudi")
            dcBarAgevZFU = Columns("BarAgevZFU")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub
        ''' <summary>
        ''' Defines the columns in a fixed order, then the unique key over them. The string columns
        ''' get a MaxLength, so a value longer than that limit is refused by the column when
        ''' assigned.
        ''' </summary>
        Private Sub InitClass()

            ' The trailing arguments create each column with no expression, mapped as an XML
            ' element.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength 6 here and 4 for OraVar below set how many characters each column holds,
            ' for example a 7-character value does not fit in DatVar.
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
            ' The key columns are tagged with a "PK" extended property. These same three columns,
            ' together with Sys_NumArc and Sys_Identity, make up the unique constraint at the end
            ' of this method.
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

            ' Calc_H is stored as Int16. Its row setter accepts only 0 or 1.
            dcCalc_H = New DataColumn("Calc_H", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalc_H)

            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 16
            Columns.Add(dcCodFis)

            dcRagSoc = New DataColumn("RagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRagSoc.MaxLength = 35
            Columns.Add(dcRagSoc)

            dcCodifNew = New DataColumn("CodifNew", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodifNew.MaxLength = 6
            Columns.Add(dcCodifNew)

            ' The amount columns are Int64. Only Ali, below, is Decimal.
            dcRedIrp = New DataColumn("RedIrp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRedIrp)

            dcAli = New DataColumn("Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli)

            dcPerdite = New DataColumn("Perdite", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerdite.MaxLength = 1
            Columns.Add(dcPerdite)

            dcRedDich = New DataColumn("RedDich", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRedDich)

            dcRedMin = New DataColumn("RedMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRedMin)

            dcRitDich = New DataColumn("RitDich", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRitDich)

            dcCreDich = New DataColumn("CreDich", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreDich)

            dcCreOrd = New DataColumn("CreOrd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreOrd)

            dcCreEst = New DataColumn("CreEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreEst)

            dcOneDetr = New DataColumn("OneDetr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcOneDetr)

            dcQuoEcc = New DataColumn("QuoEcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQuoEcc)

            dcImpEst = New DataColumn("ImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImpEst)

            dcQuoAcc = New DataColumn("QuoAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQuoAcc)

            dcRipDaRH_Ires = New DataColumn("RipDaRH_Ires", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRipDaRH_Ires)

            dcRedDich_Ires = New DataColumn("RedDich_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRedDich_Ires)

            dcRedMin_Ires = New DataColumn("RedMin_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRedMin_Ires)

            dcCodCom = New DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCom.MaxLength = 4
            Columns.Add(dcCodCom)

            dcComRes = New DataColumn("ComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComRes.MaxLength = 20
            Columns.Add(dcComRes)

            dcProRes = New DataColumn("ProRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProRes.MaxLength = 2
            Columns.Add(dcProRes)

            dcIndRes = New DataColumn("IndRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIndRes.MaxLength = 28
            Columns.Add(dcIndRes)

            dcCapRes = New DataColumn("CapRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCapRes.MaxLength = 5
            Columns.Add(dcCapRes)

            dcBarStudi = New DataColumn("BarStudi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBarStudi.MaxLength = 1
            Columns.Add(dcBarStudi)

            dcBarAgevZFU = New DataColumn("BarAgevZFU", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBarAgevZFU.MaxLength = 1
            Columns.Add(dcBarAgevZFU)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)

            ' Sys_Identity must be non-null and is numbered automatically. DataTable assigns the
            ' value when NewRow creates a row: the first row gets 1, the next 2, and so on.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            ' Sys_NumDic is non-null, has no default and is not auto-numbered, so a row added
            ' without setting it is rejected by Rows.Add.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' The True argument makes these five columns the table's primary key. That also makes
            ' them non-null and is what allows Rows.Find in FindByKey. Two rows may share the
            ' first four values as long as their Sys_Identity differs.
            Constraints.Add(New UniqueConstraint("Uqc760_393", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

        End Sub

        ''' <summary>
        ''' The Column properties return the cached fields that the row accessors use, both for the
        ''' cell and for the column name passed to the base getters and SetField.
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

        Public ReadOnly Property ImpEstColumn() As DataColumn
            Get
                Return dcImpEst
            End Get
        End Property

        Public ReadOnly Property QuoAccColumn() As DataColumn
            Get
                Return dcQuoAcc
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
        ''' Counts every row in Rows, including rows marked deleted and not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Int32
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at a zero-based position. An index outside 0 to Count minus 1 throws from
        ''' the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Int32) As _760_393Row
            Get
                Return CType(Me.Rows(index), _760_393Row)
            End Get
        End Property

        ''' <summary>
        ''' DataTable.Clone copies the schema only.
        ''' </summary>
        Public Overrides Function Clone() As Data.DataTable
            Dim cln As _760_393DataTable = CType(MyBase.Clone(), _760_393DataTable)
            ' As with the data set, the clone has the schema but no rows. Bridator column fields are
            ' rebound by name so the accessors read the clone's own columns.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The row comes back detached: it is not in Rows until Add_760_393Row is called, but its
        ''' Sys_Identity has already been numbered. The cast works because NewRowFromBuilder builds
        ''' _760_393Row instances.
        ''' </summary>
        Public Function New_760_393Row() As _760_393Row
            Return CType(Me.NewRow(), _760_393Row)
        End Function

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change at once. The removed row therefore
        ''' leaves no Deleted state behind for a later update to pick up.
        ''' </summary>
        Public Sub Remove_760_393Row(ByVal row As _760_393Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the non-null columns and the unique key. A row missing Sys_NumDic or a key
        ''' value, or one that duplicates a key, is rejected.
        ''' </summary>
        Public Sub Add_760_393Row(ByVal row As _760_393Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the rows as DataRow objects, so a For Each caller must cast each item to
        ''' _760_393Row.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this for every new or loaded row. That makes every row in the table a
        ''' _760_393Row, which the casts in Item and New_760_393Row rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As Data.DataRow
            Return New _760_393Row(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to DataTable, consistent with NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_393Row)
        End Function

        ''' <summary>
        ''' The values must be given in the primary key's column order. For example, with "A", "B",
        ''' "C", "D" and 1, this returns the row with those key values, or Nothing if none matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _760_393Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_393Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row. Each property reads through a base getter chosen by column type and writes
    ''' through SetField, always passing the column name along with the cell.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_393Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Cached typed owner table, so each accessor can reach its column through the Column
        ''' properties.
        ''' </summary>
        Dim dt760_393 As _760_393DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Table is set by the row builder. The cast holds because only _760_393DataTable
            ' creates this row type.
            Me.dt760_393 = CType(Table, _760_393DataTable)
        End Sub
        ''' <summary>
        ''' FLAG is limited to 1 character by its column's MaxLength.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_393.FLAGColumn), dt760_393.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_393.FLAGColumn), Value, dt760_393.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_393.DatVarColumn), dt760_393.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_393.DatVarColumn), Value, dt760_393.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_393.OraVarColumn), dt760_393.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_393.OraVarColumn), Value, dt760_393.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_393.FlagEditColumn), dt760_393.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_393.FlagEditColumn), Value, dt760_393.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_393.ChiavePadreDicColumn), dt760_393.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_393.ChiavePadreDicColumn), Value, dt760_393.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_393.ChiavePadreCustomColumn), dt760_393.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_393.ChiavePadreCustomColumn), Value, dt760_393.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_393.ChiaveCustomColumn), dt760_393.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_393.ChiaveCustomColumn), Value, dt760_393.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The getter is unchecked, but the setter below accepts only 0 and 1.
        ''' </summary>
        Public Property Calc_H() As Short
            Get
                Return GetFieldShort(Me(dt760_393.Calc_HColumn), dt760_393.Calc_HColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value.ToString is tested as a substring of "0|1", and for a Short only "0" and
                ' "1" match. For example, 2 gives "2", which is not found, so a message box is
                ' shown and the field is left unchanged. -1 gives "-1", which is also refused.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_H della tabella 760_393", Value.ToString))
                Else
                    SetField(Me(dt760_393.Calc_HColumn), Value, dt760_393.Calc_HColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property CodFis() As String
            Get
                Return GetFieldString(Me(dt760_393.CodFisColumn), dt760_393.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_393.CodFisColumn), Value, dt760_393.CodFisColumn.ColumnName)
            End Set
        End Property
        Public Property RagSoc() As String
            Get
                Return GetFieldString(Me(dt760_393.RagSocColumn), dt760_393.RagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_393.RagSocColumn), Value, dt760_393.RagSocColumn.ColumnName)
            End Set
        End Property
        Public Property CodifNew() As String
            Get
                Return GetFieldString(Me(dt760_393.CodifNewColumn), dt760_393.CodifNewColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_393.CodifNewColumn), Value, dt760_393.CodifNewColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The amount fields have two forms: a read-write property, and a read-only overload taking
        ''' bolNegative.
        ''' </summary>
        Public Property RedIrp() As long
            Get
                Return GetFieldlong(Me(dt760_393.RedIrpColumn), dt760_393.RedIrpColumn.ColumnName)
            End Get
            Set(ByVal Value As long)
                SetField(Me(dt760_393.RedIrpColumn), Value, dt760_393.RedIrpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload passes bolNegative on to the base GetFieldlong. It has no setter, so writes
        ''' always go through the plain RedIrp property.
        ''' </summary>
        Public ReadOnly Property RedIrp(ByVal bolNegative As Boolean) as Long
            Get
                Return GetFieldlong(Me(dt760_393.RedIrpColumn), dt760_393.RedIrpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ali() As decimal
            Get
                Return GetFieldDec(Me(dt760_393.AliColumn), dt760_393.AliColumn.ColumnName)
            End Get
            Set(ByVal Value As decimal)
                SetField(Me(dt760_393.AliColumn), Value, dt760_393.AliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ali(ByVal bolNegative As Boolean) as decimal
            Get
                Return GetFieldDec(Me(dt760_393.AliColumn), dt760_393.AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Perdite() As String
            Get
                Return GetFieldString(Me(dt760_393.PerditeColumn), dt760_393.PerditeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_393.PerditeColumn), Value, dt760_393.PerditeColumn.ColumnName)
            End Set
        End Property
        Public Property RedDich() As long
            Get
                Return GetFieldlong(Me(dt760_393.RedDichColumn), dt760_393.RedDichColumn.ColumnName)
            End Get
            Set(ByVal Value As long)
                SetField(Me(dt760_393.RedDichColumn), Value, dt760_393.RedDichColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedDich(ByVal bolNegative As Boolean) as Long
            Get
                Return GetFieldlong(Me(dt760_393.RedDichColumn), dt760_393.RedDichColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedMin() As long
            Get
                Return GetFieldlong(Me(dt760_393.RedMinColumn), dt760_393.RedMinColumn.ColumnName)
            End Get
            Set(ByVal Value As long)
                SetField(Me(dt760_393.RedMinColumn), Value, dt760_393.RedMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedMin(ByVal bolNegative As Boolean) as Long
            Get
                Return GetFieldlong(Me(dt760_393.RedMinColumn), dt760_393.RedMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RitDich() As long
            Get
                Return GetFieldlong(Me(dt760_393.RitDichColumn), dt760_393.RitDichColumn.ColumnName)
            End Get
            Set(ByVal Value As long)
                SetField(Me(dt760_393.RitDichColumn), Value, dt760_393.RitDichColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RitDich(ByVal bolNegative As Boolean) as Long
            Get
                Return GetFieldlong(Me(dt760_393.RitDichColumn), dt760_393.RitDichColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreDich() As long
            Get
                Return GetFieldlong(Me(dt760_393.CreDichColumn), dt760_393.CreDichColumn.ColumnName)
            End Get
            Set(ByVal Value As long)
                SetField(Me(dt760_393.CreDichColumn), Value, dt760_393.CreDichColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreDich(ByVal bolNegative As Boolean) as Long
            Get
                Return GetFieldlong(Me(dt760_393.CreDichColumn), dt760_393.CreDichColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreOrd() As long
            Get
                Return GetFieldlong(Me(dt760_393.CreOrdColumn), dt760_393.CreOrdColumn.ColumnName)
            End Get
            Set(ByVal Value As long)
                SetField(Me(dt760_393.CreOrdColumn), Value, dt760_393.CreOrdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreOrd(ByVal bolNegative As Boolean) as Long
            Get
                Return GetFieldlong(Me(dt760_393.CreOrdColumn), dt760_393.CreOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreEst() As long
            Get
                Return GetFieldlong(Me(dt760_393.CreEstColumn), dt760_393.CreEstColumn.ColumnName)
            End Get
            Set(ByVal Value As long)
                SetField(Me(dt760_393.CreEstColumn), Value, dt760_393.CreEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreEst(ByVal bolNegative As Boolean) as Long
            Get
                Return GetFieldlong(Me(dt760_393.CreEstColumn), dt760_393.CreEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property OneDetr() As long
            Get
                Return GetFieldlong(Me(dt760_393.OneDetrColumn), dt760_393.OneDetrColumn.ColumnName)
            End Get
            Set(ByVal Value As long)
                SetField(Me(dt760_393.OneDetrColumn), Value, dt760_393.OneDetrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property OneDetr(ByVal bolNegative As Boolean) as Long
            Get
                Return GetFieldlong(Me(dt760_393.OneDetrColumn), dt760_393.OneDetrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoEcc() As long
            Get
                Return GetFieldlong(Me(dt760_393.QuoEccColumn), dt760_393.QuoEccColumn.ColumnName)
            End Get
            Set(ByVal Value As long)
                SetField(Me(dt760_393.QuoEccColumn), Value, dt760_393.QuoEccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoEcc(ByVal bolNegative As Boolean) as Long
            Get
                Return GetFieldlong(Me(dt760_393.QuoEccColumn), dt760_393.QuoEccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpEst() As long
            Get
                Return GetFieldlong(Me(dt760_393.ImpEstColumn), dt760_393.ImpEstColumn.ColumnName)
            End Get
            Set(ByVal Value As long)
                SetField(Me(dt760_393.ImpEstColumn), Value, dt760_393.ImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpEst(ByVal bolNegative As Boolean) as Long
            Get
                Return GetFieldlong(Me(dt760_393.ImpEstColumn), dt760_393.ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoAcc() As long
            Get
                Return GetFieldlong(Me(dt760_393.QuoAccColumn), dt760_393.QuoAccColumn.ColumnName)
            End Get
            Set(ByVal Value As long)
                SetField(Me(dt760_393.QuoAccColumn), Value, dt760_393.QuoAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoAcc(ByVal bolNegative As Boolean) as Long
            Get
                Return GetFieldlong(Me(dt760_393.QuoAccColumn), dt760_393.QuoAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RipDaRH_Ires is Int16, like Calc_H, and its setter applies the same check.
        ''' </summary>
        Public Property RipDaRH_Ires() As Short
            Get
                Return GetFieldShort(Me(dt760_393.RipDaRH_IresColumn), dt760_393.RipDaRH_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same 0/1 rule as Calc_H. A refused value is only reported in a message box, and
                ' the field keeps bridator previous content.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RipDaRH_Ires della tabella 760_393", Value.ToString))
                Else
                    SetField(Me(dt760_393.RipDaRH_IresColumn), Value, dt760_393.RipDaRH_IresColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property RedDich_Ires() As long
            Get
                Return GetFieldlong(Me(dt760_393.RedDich_IresColumn), dt760_393.RedDich_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As long)
                SetField(Me(dt760_393.RedDich_IresColumn), Value, dt760_393.RedDich_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedDich_Ires(ByVal bolNegative As Boolean) as Long
            Get
                Return GetFieldlong(Me(dt760_393.RedDich_IresColumn), dt760_393.RedDich_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedMin_Ires() As long
            Get
                Return GetFieldlong(Me(dt760_393.RedMin_IresColumn), dt760_393.RedMin_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As long)
                SetField(Me(dt760_393.RedMin_IresColumn), Value, dt760_393.RedMin_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedMin_Ires(ByVal bolNegative As Boolean) as Long
            Get
                Return GetFieldlong(Me(dt760_393.RedMin_IresColumn), dt760_393.RedMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CodCom() As String
            Get
                Return GetFieldString(Me(dt760_393.CodComColumn), dt760_393.CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_393.CodComColumn), Value, dt760_393.CodComColumn.ColumnName)
            End Set
        End Property
        Public Property ComRes() As String
            Get
                Return GetFieldString(Me(dt760_393.ComResColumn), dt760_393.ComResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_393.ComResColumn), Value, dt760_393.ComResColumn.ColumnName)
            End Set
        End Property
        Public Property ProRes() As String
            Get
                Return GetFieldString(Me(dt760_393.ProResColumn), dt760_393.ProResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_393.ProResColumn), Value, dt760_393.ProResColumn.ColumnName)
            End Set
        End Property
        Public Property IndRes() As String
            Get
                Return GetFieldString(Me(dt760_393.IndResColumn), dt760_393.IndResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_393.IndResColumn), Value, dt760_393.IndResColumn.ColumnName)
            End Set
        End Property
        Public Property CapRes() As String
            Get
                Return GetFieldString(Me(dt760_393.CapResColumn), dt760_393.CapResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_393.CapResColumn), Value, dt760_393.CapResColumn.ColumnName)
            End Set
        End Property
        Public Property BarStudi() As String
            Get
                Return GetFieldString(Me(dt760_393.BarStudiColumn), dt760_393.BarStudiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_393.BarStudiColumn), Value, dt760_393.BarStudiColumn.ColumnName)
            End Set
        End Property
        Public Property BarAgevZFU() As String
            Get
                Return GetFieldString(Me(dt760_393.BarAgevZFUColumn), dt760_393.BarAgevZFUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_393.BarAgevZFUColumn), Value, dt760_393.BarAgevZFUColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_393.Sys_NumArcColumn), dt760_393.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_393.Sys_NumArcColumn), Value, dt760_393.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The setter can overwrite the auto-numbered value. If an explicit value repeats an
        ''' existing key, that row is then rejected by the unique constraint.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dt760_393.Sys_IdentityColumn), dt760_393.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_393.Sys_IdentityColumn), Value, dt760_393.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_NumDic must be set on each new row before it is added, because its column disallows
        ''' null and has no default.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(dt760_393.Sys_NumDicColumn), dt760_393.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_393.Sys_NumDicColumn), Value, dt760_393.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region


End Class
