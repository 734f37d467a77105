''' <summary>
''' A typed ADO.NET data set whose InitClass path builds one table, "760_392", with nested table and
''' row classes that give each column a named, typed accessor. The table creates its columns, length
''' limits and a five-column primary key in InitClass and caches every DataColumn in a field. Its
''' row factory overrides make each row a _760_392Row, whose properties pass the cell value and
''' column name to the base class helpers. Any path that builds the table from a schema or a clone
''' instead of InitClass must then run InitVars on both the data set and the table to rebind those
''' cached references; the serialization constructor and both Clone overrides do so. A few row
''' setters check the value against a fixed list and show a message box instead of storing a
''' rejected value.
''' </summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_392
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached typed reference to the table named "760_392", returned by the _760_392 property.
    ''' InitClass sets it directly, and the serialization and Clone paths set it through InitVars.
    ''' Nothing updates it when Tables changes later, so removing or replacing that table leaves the
    ''' property returning the old object.
    ''' </summary>
    Private dt760_392 As _760_392DataTable

    ''' <summary>
    ''' Builds an empty data set holding one typed table whose columns and primary key are already
    ''' in place, ready for New_760_392Row and Add_760_392Row.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' The serialization runtime calls this constructor when a ds760_392 is deserialized, because
    ''' DataSet implements ISerializable and the class is marked Serializable. The typed table must
    ''' exist and be bound before GetSerializationData fills it at the end.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
                      ByVal context As System.Runtime.Serialization.StreamingContext)

        ' The schema travels as XML text under the "XmlSchema" key. When it is absent, the data
        ' set is built from scratch by InitClass instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        ' Is binds more tightly than Not, so the test reads as Not (strSchema Is Nothing).
        If (Not (strSchema) Is Nothing) Then
            ' The schema first goes into a scratch data set, so its tables can be inspected before
            ' this instance is touched.
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ' ReadXmlSchema reads structure only, so ds ends up with tables, columns and
            ' constraints but no rows.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table is added before Merge. Merge then fills this existing table by name
            ' instead of creating a plain DataTable. Without it the data would arrive in an
            ' untyped table and the typed accessors would return Nothing.
            If (Not (ds.Tables("760_392")) Is Nothing) Then
                ' This constructor copies only the table name, so the columns come from the schema
                ' through Merge.
                Me.Tables.Add(New _760_392DataTable(ds.Tables("760_392")))
            End If

            ' InitClass does not run on this branch, so DataSetName and EnforceConstraints are set
            ' only here, copied from the sender's schema.
            Me.DataSetName = ds.DataSetName
            ' If the sender had EnforceConstraints False, the restored set also accepts duplicate
            ' keys and nulls in key columns until it is switched back on.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add creates the columns the empty typed table lacks. Passing
            ' False for preserveChanges lets incoming values overwrite any existing ones.
            Me.Merge(ds, False, Data.MissingSchemaAction.Add)
            ' InitVars must run after Merge, because the column fields can only be bound once
            ' Merge has created the columns. If it runs earlier, every accessor fails on a Nothing
            ' column.
            InitVars()
        Else
            ' Without a schema the set is built just as the parameterless constructor builds it:
            ' name "ds760_392", constraints enforced, one empty typed table.
            InitClass()
        End If
        ' This runs on both branches, after the tables exist.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' This rebinds the cached table and column references after the table has been created from a
    ''' schema or cloned. If the table is not present, the field stays Nothing and the _760_392
    ''' property returns Nothing.
    ''' </summary>
    Friend Sub InitVars()

        ' If a table of that name exists but is not a _760_392DataTable, the CType throws
        ' InvalidCastException.
        Me.dt760_392 = CType(Me.Tables("760_392"), _760_392DataTable)

        ' The guard skips table binding when the schema held no such table, so the data set can
        ' still be created without it.
        If Not dt760_392 Is Nothing Then
            ' Binds each column field of the table to the column of the same name that Merge has
            ' placed in Columns.
            Me.dt760_392.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Used by the parameterless constructor and by the schema-less branch of the deserialization
    ''' constructor.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_392"
        ' With constraints enforced, the primary key on the table is checked on every Add.
        Me.EnforceConstraints = True

        ' The table's parameterless constructor already creates and binds every column, so on this
        ' path neither the data set nor the table needs InitVars.
        dt760_392 = New _760_392DataTable
        Me.Tables.Add(dt760_392)
    End Sub

    ''' <summary>
    ''' The table and bridator relation are rebuilt by InitClass, so the designer is told not to persist
    ''' the Tables and Relations properties.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Relations follow the same rule; the code here creates no relation, so there is nothing
        ' to persist.
        Return False
    End Function

    ''' <summary>
    ''' The type must match exactly, so a subclass of objtype is not found. When no table matches,
    ''' the result is Nothing. The match is returned as a DataTableBase, so objtype should be a type
    ''' derived from DataTableBase.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As Data.DataTable

        ' Tables are visited in collection order and the first exact type match wins. For a set
        ' built by InitClass, GetType(ds760_392._760_392DataTable) returns its single table, while
        ' GetType(DataTableBase) returns Nothing because no table's runtime type is the base class
        ' itself.
        For Each dt In Tables
            ' Type.Equals with Nothing is False, so a Nothing objtype falls through to the Nothing
            ' result instead of throwing.
            If (dt.GetType).Equals(objtype) Then
                ' The DataTable is narrowed to DataTableBase on return; if the matched table is
                ' not a DataTableBase, that conversion throws InvalidCastException.
                Return dt
            End If
        Next

        ' Reached when Tables is empty or no table has exactly the requested type.
        Return Nothing
    End Function

    Public ReadOnly Property _760_392() As _760_392DataTable
        Get
            ' This is Nothing when the data set was deserialized from a schema that lacked the
            ' "760_392" table.
            Return Me.dt760_392
        End Get
    End Property


    ''' <summary>
    ''' MyBase.Clone returns a fresh instance whose cached table field does not point at the copied
    ''' table. InitVars rebinds it, or _760_392 on the clone would return Nothing or a table the
    ''' clone does not contain.
    ''' </summary>
    Public Overrides Function Clone() As Data.DataSet
        ' MyBase.Clone copies the schema, tables and constraints but none of the rows.
        Dim cln As ds760_392 = CType(MyBase.Clone, ds760_392)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table for "760_392". InitClass defines the columns and the key, one field per column
    ''' caches each DataColumn, and the row factory overrides make every row a _760_392Row whose
    ''' properties read those fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_392DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each of these fields is written only on two paths: it is created in InitClass or looked
        ''' up by name in InitVars. Nothing else writes them, so after a Columns.Remove the field
        ''' still points at the removed column.
        ''' </summary>
        Private dcFLAG As Data.DataColumn
        Private dcDatVar As Data.DataColumn
        Private dcOraVar As Data.DataColumn
        Private dcFlagEdit As Data.DataColumn
        Private dcChiavePadreDic As Data.DataColumn
        Private dcChiavePadreCustom As Data.DataColumn
        Private dcChiaveCustom As Data.DataColumn
        Private dcCodFis As Data.DataColumn
        Private dcCalc_H As Data.DataColumn
        Private dcRagSoc As Data.DataColumn
        Private dcCodifNew As Data.DataColumn
        Private dcTipo As Data.DataColumn
        Private dcRedIrp As Data.DataColumn
        Private dcAli As Data.DataColumn
        Private dcPerdite As Data.DataColumn
        Private dcReddTerr As Data.DataColumn
        Private dcCodAna As Data.DataColumn
        Private dcDatVarAna As Data.DataColumn
        Private dcOraVarAna As Data.DataColumn
        Private dcDatVarCarR As Data.DataColumn
        Private dcOraVarCarR As Data.DataColumn
        Private dcPartNoAnag As Data.DataColumn
        Private dcRedDich As Data.DataColumn
        Private dcRedMin As Data.DataColumn
        Private dcRitDich As Data.DataColumn
        Private dcCreDich As Data.DataColumn
        Private dcCreOrd As Data.DataColumn
        Private dcImpEst As Data.DataColumn
        Private dcOneDetr As Data.DataColumn
        Private dcRipDaRH_Ires As Data.DataColumn
        Private dcRedDich_Ires As Data.DataColumn
        Private dcRedMin_Ires As Data.DataColumn
        Private dcCodCom As Data.DataColumn
        Private dcComRes As Data.DataColumn
        Private dcProRes As Data.DataColumn
        Private dcIndRes As Data.DataColumn
        Private dcCapRes As Data.DataColumn
        Private dcBarStudi As Data.DataColumn
        Private dcBarAgevZFU As Data.DataColumn
        Private dcSys_NumArc As Data.DataColumn
        Private dcSys_Identity As Data.DataColumn
        Private dcSys_NumDic As Data.DataColumn


        ''' <summary>
        ''' Builds a complete table, because InitClass supplies the columns, the limits, the key and
        ''' the bound fields.
        ''' </summary>
        Friend Sub New()
            ' The name "760_392" is the key used by Tables("760_392") in the data set. The two
            ' must stay identical.
            MyBase.New("760_392")
            ' InitClass runs before the base settings below, so the columns and the primary key
            ' already exist when those properties are assigned.
            Me.InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' The table name is the only thing taken from the given table, and InitClass is not called
        ''' here. Columns must be added, for example by Merge, and InitVars must run before any
        ''' accessor is used. The settings below must stay the same as in the parameterless
        ''' constructor.
        ''' </summary>
        Friend Sub New(ByVal table As Data.DataTable)
            ' The given table must not be Nothing, because its TableName is read here.
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Columns are looked up by name. A column absent from the schema leaves bridator field Nothing,
        ''' and only that field's accessors fail.
        ''' </summary>
        Friend Sub InitVars()
            ' Columns(name) tries an exact-case match first and then a case-insensitive one, so a
            ' schema column spelled "flag" still binds to dcFLAG when it is the only such column.
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcCodFis = Me.Columns("CodFis")
            Me.dcCalc_H = Me.Columns("Calc_H")
            Me.dcRagSoc = Me.Columns("RagSoc")
            Me.dcCodifNew = Me.Columns("CodifNew")
            Me.dcTipo = Me.Columns("Tipo")
            Me.dcRedIrp = Me.Columns("RedIrp")
            Me.dcAli = Me.Columns("Ali")
            Me.dcPerdite = Me.Columns("Perdite")
            Me.dcReddTerr = Me.Columns("ReddTerr")
            Me.dcCodAna = Me.Columns("CodAna")
            Me.dcDatVarAna = Me.Columns("DatVarAna")
            Me.dcOraVarAna = Me.Columns("OraVarAna")
            Me.dcDatVarCarR = Me.Columns("DatVarCarR")
            Me.dcOraVarCarR = Me.Columns("OraVarCarR")
            Me.dcPartNoAnag = Me.Columns("PartNoAnag")
            Me.dcRedDich = Me.Columns("RedDich")
            Me.dcRedMin = Me.Columns("RedMin")
            Me.dcRitDich = Me.Columns("RitDich")
            Me.dcCreDich = Me.Columns("CreDich")
            Me.dcCreOrd = Me.Columns("CreOrd")
            Me.dcImpEst = Me.Columns("ImpEst")
            Me.dcOneDetr = Me.Columns("OneDetr")
            Me.dcRipDaRH_Ires = Me.Columns("RipDaRH_Ires")
            Me.dcRedDich_Ires = Me.Columns("RedDich_Ires")
            Me.dcRedMin_Ires = Me.Columns("RedMin_Ires")
            Me.dcCodCom = Me.Columns("CodCom")
            Me.dcComRes = Me.Columns("ComRes")
            Me.dcProRes = Me.Columns("ProRes")
            Me.dcIndRes = Me.Columns("IndRes")
            Me.dcCapRes = Me.Columns("CapRes")
            Me.dcBarStudi = Me.Columns("BarStudi")
            Me.dcBarAgevZFU = Me.Columns("BarAgevZFU")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Private and called only from the parameterless constructor. The order of the Add calls
        ''' below sets the order of Columns.
        ''' </summary>
        Private Sub InitClass()

            ' A string longer than a column's MaxLength is refused by ADO.NET with an
            ' ArgumentException when it is assigned.
            Me.dcFLAG = New Data.DataColumn("FLAG", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)

            ' DatVar allows 6 characters and OraVar 4, so a 7-character DatVar such as "1234567"
            ' is refused when it is assigned.
            Me.dcDatVar = New Data.DataColumn("DatVar", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)

            Me.dcOraVar = New Data.DataColumn("OraVar", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)

            ' FlagEdit holds at most one character, as do FLAG, Tipo, Perdite, ReddTerr,
            ' PartNoAnag, BarStudi and BarAgevZFU.
            Me.dcFlagEdit = New Data.DataColumn("FlagEdit", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)

            ' ChiavePadreDic holds up to 4 characters and is the first key column, so it is also
            ' the first argument of FindByKey.
            Me.dcChiavePadreDic = New Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom and CodFis all carry the "PK"
            ' extended property. This marker is separate from the primary key set at the end of
            ' this method, and the two sets of columns are not the same.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreDic)

            ' ChiavePadreCustom and ChiaveCustom each hold up to 3 characters, so a 4-character
            ' value like "ABCD" is refused before the key is ever checked.
            Me.dcChiavePadreCustom = New Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreCustom)

            Me.dcChiaveCustom = New Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)

            ' CodFis holds up to 16 characters. It carries the "PK" marker but stays nullable,
            ' because it is outside the unique constraint.
            Me.dcCodFis = New Data.DataColumn("CodFis", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 16
            Me.dcCodFis.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcCodFis)

            ' Calc_H gets no MaxLength; its Int16 type bounds it to -32768 through 32767.
            Me.dcCalc_H = New Data.DataColumn("Calc_H", GetType(System.Int16), Nothing, Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalc_H)

            Me.dcRagSoc = New Data.DataColumn("RagSoc", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcRagSoc.MaxLength = 35
            Me.Columns.Add(Me.dcRagSoc)

            Me.dcCodifNew = New Data.DataColumn("CodifNew", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcCodifNew.MaxLength = 6
            Me.Columns.Add(Me.dcCodifNew)

            Me.dcTipo = New Data.DataColumn("Tipo", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcTipo.MaxLength = 1
            Me.Columns.Add(Me.dcTipo)

            ' RedIrp is the first of the Int64 columns. They take whole numbers up to about 9.2
            ' quintillion of either sign, and the row class reads them through GetFieldlong.
            Me.dcRedIrp = New Data.DataColumn("RedIrp", GetType(System.Int64), Nothing, Data.MappingType.Element)
            Me.Columns.Add(Me.dcRedIrp)

            ' Ali is the only Decimal column, and the row class reads it through GetFieldDec.
            Me.dcAli = New Data.DataColumn("Ali", GetType(System.Decimal), Nothing, Data.MappingType.Element)
            Me.Columns.Add(Me.dcAli)

            Me.dcPerdite = New Data.DataColumn("Perdite", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcPerdite.MaxLength = 1
            Me.Columns.Add(Me.dcPerdite)

            Me.dcReddTerr = New Data.DataColumn("ReddTerr", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcReddTerr.MaxLength = 1
            Me.Columns.Add(Me.dcReddTerr)

            ' CodAna holds up to 12 characters.
            Me.dcCodAna = New Data.DataColumn("CodAna", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcCodAna.MaxLength = 12
            Me.Columns.Add(Me.dcCodAna)

            ' The DatVarAna/OraVarAna and DatVarCarR/OraVarCarR pairs allow 8 and 6 characters,
            ' two more each than the DatVar/OraVar pair with 6 and 4.
            Me.dcDatVarAna = New Data.DataColumn("DatVarAna", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcDatVarAna.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarAna)

            Me.dcOraVarAna = New Data.DataColumn("OraVarAna", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcOraVarAna.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarAna)

            Me.dcDatVarCarR = New Data.DataColumn("DatVarCarR", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcDatVarCarR.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarCarR)

            Me.dcOraVarCarR = New Data.DataColumn("OraVarCarR", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcOraVarCarR.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarCarR)

            Me.dcPartNoAnag = New Data.DataColumn("PartNoAnag", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcPartNoAnag.MaxLength = 1
            Me.Columns.Add(Me.dcPartNoAnag)

            ' RedDich through OneDetr are nullable Int64 columns with no default value, so a new
            ' row holds DBNull in them until they are set.
            Me.dcRedDich = New Data.DataColumn("RedDich", GetType(System.Int64), Nothing, Data.MappingType.Element)
            Me.Columns.Add(Me.dcRedDich)

            Me.dcRedMin = New Data.DataColumn("RedMin", GetType(System.Int64), Nothing, Data.MappingType.Element)
            Me.Columns.Add(Me.dcRedMin)

            Me.dcRitDich = New Data.DataColumn("RitDich", GetType(System.Int64), Nothing, Data.MappingType.Element)
            Me.Columns.Add(Me.dcRitDich)

            Me.dcCreDich = New Data.DataColumn("CreDich", GetType(System.Int64), Nothing, Data.MappingType.Element)
            Me.Columns.Add(Me.dcCreDich)

            Me.dcCreOrd = New Data.DataColumn("CreOrd", GetType(System.Int64), Nothing, Data.MappingType.Element)
            Me.Columns.Add(Me.dcCreOrd)

            Me.dcImpEst = New Data.DataColumn("ImpEst", GetType(System.Int64), Nothing, Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpEst)

            Me.dcOneDetr = New Data.DataColumn("OneDetr", GetType(System.Int64), Nothing, Data.MappingType.Element)
            Me.Columns.Add(Me.dcOneDetr)

            ' RipDaRH_Ires is Int16 like Calc_H, but its row setter stores only 0 and 1.
            Me.dcRipDaRH_Ires = New Data.DataColumn("RipDaRH_Ires", GetType(System.Int16), Nothing, Data.MappingType.Element)
            Me.Columns.Add(Me.dcRipDaRH_Ires)

            ' RedDich_Ires and RedMin_Ires are nullable Int64 columns, like RedDich and RedMin.
            Me.dcRedDich_Ires = New Data.DataColumn("RedDich_Ires", GetType(System.Int64), Nothing, Data.MappingType.Element)
            Me.Columns.Add(Me.dcRedDich_Ires)

            Me.dcRedMin_Ires = New Data.DataColumn("RedMin_Ires", GetType(System.Int64), Nothing, Data.MappingType.Element)
            Me.Columns.Add(Me.dcRedMin_Ires)

            ' CodCom holds up to 4 characters, ComRes 20, ProRes 2, IndRes 28 and CapRes 5.
            Me.dcCodCom = New Data.DataColumn("CodCom", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcCodCom.MaxLength = 4
            Me.Columns.Add(Me.dcCodCom)

            Me.dcComRes = New Data.DataColumn("ComRes", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcComRes.MaxLength = 20
            Me.Columns.Add(Me.dcComRes)

            Me.dcProRes = New Data.DataColumn("ProRes", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcProRes.MaxLength = 2
            Me.Columns.Add(Me.dcProRes)

            Me.dcIndRes = New Data.DataColumn("IndRes", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcIndRes.MaxLength = 28
            Me.Columns.Add(Me.dcIndRes)

            Me.dcCapRes = New Data.DataColumn("CapRes", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcCapRes.MaxLength = 5
            Me.Columns.Add(Me.dcCapRes)

            Me.dcBarStudi = New Data.DataColumn("BarStudi", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcBarStudi.MaxLength = 1
            Me.Columns.Add(Me.dcBarStudi)

            Me.dcBarAgevZFU = New Data.DataColumn("BarAgevZFU", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcBarAgevZFU.MaxLength = 1
            Me.Columns.Add(Me.dcBarAgevZFU)

            ' Sys_NumArc holds up to 3 characters and is the fourth key column, so the constraint
            ' makes it required.
            Me.dcSys_NumArc = New Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)

            ' Sys_Identity is Int32 and the last key column, passed as the fifth argument of
            ' FindByKey.
            Me.dcSys_Identity = New Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            ' Each table numbers bridator rows itself, starting at 1 and counting up by 1. Three new
            ' rows get 1, 2 and 3 even when their other key columns are equal. This keeps them
            ' distinct under the primary key.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)

            Me.dcSys_NumDic = New Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, Data.MappingType.Element)
            ' There is no default and nulls are refused, so Sys_NumDic must be assigned before
            ' Add. Otherwise adding the row raises NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)

            ' The final True makes this the table's primary key, which forces all five columns to
            ' be non-null. A row needs ChiavePadreDic, ChiavePadreCustom, ChiaveCustom and
            ' Sys_NumArc set before it is added. With EnforceConstraints on, a duplicate key on
            ' Add raises a ConstraintException. CodFis carries the "PK" marker but is not one of
            ' these five columns.
            Me.Constraints.Add(New Data.UniqueConstraint("Uqc760_392", New Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))

        End Sub

        ''' <summary>
        ''' Each ...Column property returns its cached field as it is, so it is Nothing wherever
        ''' that field is Nothing. The row class reaches every cell through these properties.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' ChiavePadreDic, ChiavePadreCustom and ChiaveCustom here, together with Sys_NumArc and
        ''' Sys_Identity further down, are the five primary key columns.
        ''' </summary>
        Public ReadOnly Property ChiavePadreDicColumn() As Data.DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As Data.DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As Data.DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property

        Public ReadOnly Property Calc_HColumn() As Data.DataColumn
            Get
                Return Me.dcCalc_H
            End Get
        End Property

        Public ReadOnly Property RagSocColumn() As Data.DataColumn
            Get
                Return Me.dcRagSoc
            End Get
        End Property

        Public ReadOnly Property CodifNewColumn() As Data.DataColumn
            Get
                Return Me.dcCodifNew
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Data.DataColumn
            Get
                Return Me.dcTipo
            End Get
        End Property

        Public ReadOnly Property RedIrpColumn() As Data.DataColumn
            Get
                Return Me.dcRedIrp
            End Get
        End Property

        Public ReadOnly Property AliColumn() As Data.DataColumn
            Get
                Return Me.dcAli
            End Get
        End Property

        Public ReadOnly Property PerditeColumn() As Data.DataColumn
            Get
                Return Me.dcPerdite
            End Get
        End Property

        Public ReadOnly Property ReddTerrColumn() As Data.DataColumn
            Get
                Return Me.dcReddTerr
            End Get
        End Property

        Public ReadOnly Property CodAnaColumn() As Data.DataColumn
            Get
                Return Me.dcCodAna
            End Get
        End Property

        Public ReadOnly Property DatVarAnaColumn() As Data.DataColumn
            Get
                Return Me.dcDatVarAna
            End Get
        End Property

        Public ReadOnly Property OraVarAnaColumn() As Data.DataColumn
            Get
                Return Me.dcOraVarAna
            End Get
        End Property

        Public ReadOnly Property DatVarCarRColumn() As Data.DataColumn
            Get
                Return Me.dcDatVarCarR
            End Get
        End Property

        Public ReadOnly Property OraVarCarRColumn() As Data.DataColumn
            Get
                Return Me.dcOraVarCarR
            End Get
        End Property

        Public ReadOnly Property PartNoAnagColumn() As Data.DataColumn
            Get
                Return Me.dcPartNoAnag
            End Get
        End Property

        Public ReadOnly Property RedDichColumn() As Data.DataColumn
            Get
                Return Me.dcRedDich
            End Get
        End Property

        Public ReadOnly Property RedMinColumn() As Data.DataColumn
            Get
                Return Me.dcRedMin
            End Get
        End Property

        Public ReadOnly Property RitDichColumn() As Data.DataColumn
            Get
                Return Me.dcRitDich
            End Get
        End Property

        Public ReadOnly Property CreDichColumn() As Data.DataColumn
            Get
                Return Me.dcCreDich
            End Get
        End Property

        Public ReadOnly Property CreOrdColumn() As Data.DataColumn
            Get
                Return Me.dcCreOrd
            End Get
        End Property

        Public ReadOnly Property ImpEstColumn() As Data.DataColumn
            Get
                Return Me.dcImpEst
            End Get
        End Property

        Public ReadOnly Property OneDetrColumn() As Data.DataColumn
            Get
                Return Me.dcOneDetr
            End Get
        End Property

        Public ReadOnly Property RipDaRH_IresColumn() As Data.DataColumn
            Get
                Return Me.dcRipDaRH_Ires
            End Get
        End Property

        Public ReadOnly Property RedDich_IresColumn() As Data.DataColumn
            Get
                Return Me.dcRedDich_Ires
            End Get
        End Property

        Public ReadOnly Property RedMin_IresColumn() As Data.DataColumn
            Get
                Return Me.dcRedMin_Ires
            End Get
        End Property

        Public ReadOnly Property CodComColumn() As Data.DataColumn
            Get
                Return Me.dcCodCom
            End Get
        End Property

        Public ReadOnly Property ComResColumn() As Data.DataColumn
            Get
                Return Me.dcComRes
            End Get
        End Property

        Public ReadOnly Property ProResColumn() As Data.DataColumn
            Get
                Return Me.dcProRes
            End Get
        End Property

        Public ReadOnly Property IndResColumn() As Data.DataColumn
            Get
                Return Me.dcIndRes
            End Get
        End Property

        Public ReadOnly Property CapResColumn() As Data.DataColumn
            Get
                Return Me.dcCapRes
            End Get
        End Property

        Public ReadOnly Property BarStudiColumn() As Data.DataColumn
            Get
                Return Me.dcBarStudi
            End Get
        End Property

        Public ReadOnly Property BarAgevZFUColumn() As Data.DataColumn
            Get
                Return Me.dcBarAgevZFU
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumDic is not in the key, but among the columns outside the key it is the only one
        ''' that refuses nulls.
        ''' </summary>
        Public ReadOnly Property Sys_NumDicColumn() As Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until AcceptChanges removes them, so Count can
        ''' exceed the number of live rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is a position in Rows, from 0 to Count - 1. Any other value raises
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_392Row
            Get
                ' A row in Deleted state is still returned here, and reading its properties then
                ' throws DeletedRowInaccessibleException.
                Return CType(Me.Rows(index), _760_392Row)
            End Get
        End Property

        ''' <summary>
        ''' The clone's column fields must be rebound to bridator own columns. Otherwise bridator accessors
        ''' would read columns that belong to the source table.
        ''' </summary>
        Public Overrides Function Clone() As Data.DataTable
            ' MyBase.Clone copies the structure and constraints, including the autoincrement
            ' settings, but none of the rows.
            Dim cln As _760_392DataTable = CType(MyBase.Clone, _760_392DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder always builds a _760_392Row.
        ''' </summary>
        Public Function New_760_392Row() As _760_392Row
            ' The new row is detached. It gets a Sys_Identity counter value at once, but it is not
            ' in Rows and FindByKey cannot find it until Add_760_392Row.
            Return CType(Me.NewRow, _760_392Row)
        End Function

        ''' <summary>
        ''' Rows.Remove acts as Delete followed by AcceptChanges on that row. The row leaves no
        ''' Deleted state behind, so change tracking will not report it as a deletion.
        ''' </summary>
        Public Sub Remove_760_392Row(ByVal row As _760_392Row)
            ' After this call Count is one lower at once, and FindByKey no longer finds the row.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The row must come from New_760_392Row on this same table. A row owned by another table
        ''' is refused, and a duplicate primary key raises a ConstraintException.
        ''' </summary>
        Public Sub Add_760_392Row(ByVal row As _760_392Row)
            ' On success the row is in Added state and FindByKey can find it immediately.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumeration yields the underlying rows as Object, so callers cast each item to
        ''' _760_392Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Rows also holds Deleted rows, so a loop over the table meets them and must skip them
            ' before reading any field.
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' These two overrides make NewRow and the row collection produce _760_392Row instances.
        ''' The casts in Item, New_760_392Row and FindByKey depend on them.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Data.DataRowBuilder) As Data.DataRow
            Return New _760_392Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_392Row)
        End Function

        ''' <summary>
        ''' The arguments must follow the order of the primary key columns in Uqc760_392, because
        ''' Rows.Find matches them by position. It returns Nothing when no row has that key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As [String], ByVal ChiavePadreCustom As [String], ByVal ChiaveCustom As [String], ByVal Sys_NumArc As [String], ByVal Sys_Identity As Integer) As _760_392Row
            ' For example, FindByKey("AB12", "X1", "Y2", "001", 3) returns the row whose five key
            ' cells hold those values, or Nothing. The Integer is boxed as Int32, which matches
            ' the Sys_Identity column type.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_392Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_392Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The typed owner table, cached so each property can reach its column fields without
        ''' casting Me.Table.
        ''' </summary>
        Private dt760_392 As _760_392DataTable

        ''' <summary>
        ''' Rows are created only through the table's NewRowFromBuilder, so Me.Table is always a
        ''' _760_392DataTable. The reference is cached once for all the accessors.
        ''' </summary>
        Friend Sub New(ByVal rb As Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already tied the row to its table, so Me.Table is available inside
            ' this constructor.
            Me.dt760_392 = CType(Me.Table, _760_392DataTable)
        End Sub


        ''' <summary>
        ''' Every string property reads the raw cell through the typed column and hands that value
        ''' and the column name to GetFieldString. Its setter hands the current cell, the new value
        ''' and the column name to SetField, and how DBNull and conversions are handled is decided
        ''' in those base helpers.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' The column comes from the cached table's FLAGColumn, so if that field is Nothing
                ' the row indexer throws before the base helper is reached.
                Return Me.GetFieldString(Me(Me.dt760_392.FLAGColumn), Me.dt760_392.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter uses the same column lookup, so a Nothing column field fails here
                ' too, before SetField runs.
                Me.SetField(Me(Me.dt760_392.FLAGColumn), Value, Me.dt760_392.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.DatVarColumn), Me.dt760_392.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.DatVarColumn), Value, Me.dt760_392.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.OraVarColumn), Me.dt760_392.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.OraVarColumn), Value, Me.dt760_392.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.FlagEditColumn), Me.dt760_392.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.FlagEditColumn), Value, Me.dt760_392.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadreDic is part of the key. Changing it on a row already in the table re-checks
        ''' the primary key, and a clash with another row raises ConstraintException while
        ''' EnforceConstraints is True.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.ChiavePadreDicColumn), Me.dt760_392.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.ChiavePadreDicColumn), Value, Me.dt760_392.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.ChiavePadreCustomColumn), Me.dt760_392.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.ChiavePadreCustomColumn), Value, Me.dt760_392.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.ChiaveCustomColumn), Me.dt760_392.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.ChiaveCustomColumn), Value, Me.dt760_392.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodFis is outside the primary key, so changing it triggers no key check.
        ''' </summary>
        Public Property CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.CodFisColumn), Me.dt760_392.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.CodFisColumn), Value, Me.dt760_392.CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int16 fields use GetFieldShort and, unlike the Int64 and Decimal fields, have no
        ''' overload that takes a negative flag.
        ''' </summary>
        Public Property Calc_H() As Int16
            Get
                ' GetFieldShort receives the raw cell as Object, which can be an Int16 or DBNull
                ' because the column is nullable.
                Return Me.GetFieldShort(Me(Me.dt760_392.Calc_HColumn), Me.dt760_392.Calc_HColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dt760_392.Calc_HColumn), Value, Me.dt760_392.Calc_HColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RagSoc takes at most 35 characters.
        ''' </summary>
        Public Property RagSoc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.RagSocColumn), Me.dt760_392.RagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.RagSocColumn), Value, Me.dt760_392.RagSocColumn.ColumnName)
            End Set
        End Property

        Public Property CodifNew() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.CodifNewColumn), Me.dt760_392.CodifNewColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.CodifNewColumn), Value, Me.dt760_392.CodifNewColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only the setter checks the allowed list. Values written by Merge or straight through the
        ''' row indexer bypass that check.
        ''' </summary>
        Public Property Tipo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.TipoColumn), Me.dt760_392.TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Tipo accepts a value only if it equals one whole entry of " |1|2|5|6", compared
                ' ordinally. For this one-character column that lets through a space, 1, 2,
                ' 5 and 6, but not "|". For example, "5" is stored and "3" is rejected. An empty
                ' string is also rejected, because it is not an entry of the list.
                If Value IsNot Nothing AndAlso Not (" |1|2|5|6".Split("|"c).Contains(Value.ToString)) Then
                    ' On a rejected value the setter shows a modal message box and returns without
                    ' throwing. The field keeps bridator previous value, so a caller can only detect
                    ' the refusal by reading the field back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 760_392", Value.ToString))
                    ' Exit Property leaves before SetField, so no cell assignment happens and the
                    ' row's state does not change.
                    Exit Property
                End If
                ' Nothing skips the list check and reaches SetField here, along with the accepted
                ' values " ", "1", "2", "5" and "6".
                Me.SetField(Me(Me.dt760_392.TipoColumn), Value, Me.dt760_392.TipoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain getter passes False as the negative flag; what the flag changes is decided
        ''' inside GetFieldlong.
        ''' </summary>
        Public Property RedIrp() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_392.RedIrpColumn), Me.dt760_392.RedIrpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_392.RedIrpColumn), Value, Me.dt760_392.RedIrpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless RedIrp passes False. This overload passes the caller's flag to
        ''' GetFieldlong unchanged, and the other Int64 and Decimal overloads follow the same
        ''' pattern.
        ''' </summary>
        Public ReadOnly Property RedIrp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_392.RedIrpColumn), Me.dt760_392.RedIrpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Ali follows the Int64 pattern but through GetFieldDec: False in the plain getter, and
        ''' the caller's flag in the overload below.
        ''' </summary>
        Public Property Ali() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_392.AliColumn), Me.dt760_392.AliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_392.AliColumn), Value, Me.dt760_392.AliColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only, because the flag only affects how the value is read; writing goes through the
        ''' plain Ali setter.
        ''' </summary>
        Public ReadOnly Property Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_392.AliColumn), Me.dt760_392.AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Perdite and ReddTerr are one-character fields whose setters do no list check of their
        ''' own, unlike Tipo.
        ''' </summary>
        Public Property Perdite() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.PerditeColumn), Me.dt760_392.PerditeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.PerditeColumn), Value, Me.dt760_392.PerditeColumn.ColumnName)
            End Set
        End Property

        Public Property ReddTerr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.ReddTerrColumn), Me.dt760_392.ReddTerrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.ReddTerrColumn), Value, Me.dt760_392.ReddTerrColumn.ColumnName)
            End Set
        End Property

        Public Property CodAna() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.CodAnaColumn), Me.dt760_392.CodAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.CodAnaColumn), Value, Me.dt760_392.CodAnaColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarAna() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.DatVarAnaColumn), Me.dt760_392.DatVarAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.DatVarAnaColumn), Value, Me.dt760_392.DatVarAnaColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarAna() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.OraVarAnaColumn), Me.dt760_392.OraVarAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.OraVarAnaColumn), Value, Me.dt760_392.OraVarAnaColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarCarR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.DatVarCarRColumn), Me.dt760_392.DatVarCarRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.DatVarCarRColumn), Value, Me.dt760_392.DatVarCarRColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarCarR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.OraVarCarRColumn), Me.dt760_392.OraVarCarRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.OraVarCarRColumn), Value, Me.dt760_392.OraVarCarRColumn.ColumnName)
            End Set
        End Property

        Public Property PartNoAnag() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.PartNoAnagColumn), Me.dt760_392.PartNoAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.PartNoAnagColumn), Value, Me.dt760_392.PartNoAnagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RedDich through OneDetr and the two _Ires amounts all follow the RedIrp pattern: a
        ''' read-write property that passes False, and a read-only overload that passes the caller's
        ''' flag.
        ''' </summary>
        Public Property RedDich() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_392.RedDichColumn), Me.dt760_392.RedDichColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_392.RedDichColumn), Value, Me.dt760_392.RedDichColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedDich(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_392.RedDichColumn), Me.dt760_392.RedDichColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedMin() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_392.RedMinColumn), Me.dt760_392.RedMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_392.RedMinColumn), Value, Me.dt760_392.RedMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedMin(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_392.RedMinColumn), Me.dt760_392.RedMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RitDich() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_392.RitDichColumn), Me.dt760_392.RitDichColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_392.RitDichColumn), Value, Me.dt760_392.RitDichColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RitDich(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_392.RitDichColumn), Me.dt760_392.RitDichColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreDich() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_392.CreDichColumn), Me.dt760_392.CreDichColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_392.CreDichColumn), Value, Me.dt760_392.CreDichColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreDich(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_392.CreDichColumn), Me.dt760_392.CreDichColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreOrd() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_392.CreOrdColumn), Me.dt760_392.CreOrdColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_392.CreOrdColumn), Value, Me.dt760_392.CreOrdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreOrd(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_392.CreOrdColumn), Me.dt760_392.CreOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpEst() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_392.ImpEstColumn), Me.dt760_392.ImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_392.ImpEstColumn), Value, Me.dt760_392.ImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_392.ImpEstColumn), Me.dt760_392.ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property OneDetr() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_392.OneDetrColumn), Me.dt760_392.OneDetrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_392.OneDetrColumn), Value, Me.dt760_392.OneDetrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property OneDetr(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_392.OneDetrColumn), Me.dt760_392.OneDetrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter reads through GetFieldShort with no list check, so any Int16 already stored
        ''' in the cell is returned.
        ''' </summary>
        Public Property RipDaRH_Ires() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_392.RipDaRH_IresColumn), Me.dt760_392.RipDaRH_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The Int16 is turned into text and looked up in "0|1", so only 0 and 1 are
                ' stored. For example, 1 gives "1" and is found, while 10 gives "10" and -1 gives
                ' "-1", and neither is found. A rejected value leaves the field unchanged after
                ' the message box.
                If Not ("0|1".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RipDaRH_Ires della tabella 760_392", Value.ToString))
                    Exit Property
                End If
                ' Only 0 and 1 reach this line. Int16 cannot be Nothing, so this setter has no
                ' Nothing bypass like the one in Tipo.
                Me.SetField(Me(Me.dt760_392.RipDaRH_IresColumn), Value, Me.dt760_392.RipDaRH_IresColumn.ColumnName)
            End Set
        End Property

        Public Property RedDich_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_392.RedDich_IresColumn), Me.dt760_392.RedDich_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_392.RedDich_IresColumn), Value, Me.dt760_392.RedDich_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedDich_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_392.RedDich_IresColumn), Me.dt760_392.RedDich_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedMin_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_392.RedMin_IresColumn), Me.dt760_392.RedMin_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_392.RedMin_IresColumn), Value, Me.dt760_392.RedMin_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedMin_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_392.RedMin_IresColumn), Me.dt760_392.RedMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CodCom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.CodComColumn), Me.dt760_392.CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.CodComColumn), Value, Me.dt760_392.CodComColumn.ColumnName)
            End Set
        End Property

        Public Property ComRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.ComResColumn), Me.dt760_392.ComResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.ComResColumn), Value, Me.dt760_392.ComResColumn.ColumnName)
            End Set
        End Property

        Public Property ProRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.ProResColumn), Me.dt760_392.ProResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.ProResColumn), Value, Me.dt760_392.ProResColumn.ColumnName)
            End Set
        End Property

        Public Property IndRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.IndResColumn), Me.dt760_392.IndResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.IndResColumn), Value, Me.dt760_392.IndResColumn.ColumnName)
            End Set
        End Property

        Public Property CapRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.CapResColumn), Me.dt760_392.CapResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.CapResColumn), Value, Me.dt760_392.CapResColumn.ColumnName)
            End Set
        End Property

        Public Property BarStudi() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.BarStudiColumn), Me.dt760_392.BarStudiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.BarStudiColumn), Value, Me.dt760_392.BarStudiColumn.ColumnName)
            End Set
        End Property

        Public Property BarAgevZFU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.BarAgevZFUColumn), Me.dt760_392.BarAgevZFUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.BarAgevZFUColumn), Value, Me.dt760_392.BarAgevZFUColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumArc is part of the key, so changing it to a value that duplicates another row's
        ''' key raises ConstraintException while constraints are enforced.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_392.Sys_NumArcColumn), Me.dt760_392.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_392.Sys_NumArcColumn), Value, Me.dt760_392.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Setting Sys_Identity replaces the counter value for this row, and the new number must
        ''' still leave the five-part key unique.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                ' Sys_Identity and Sys_NumDic are read through GetFieldInt, the Int32 helper.
                Return Me.GetFieldInt(Me(Me.dt760_392.Sys_IdentityColumn), Me.dt760_392.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(Me.dt760_392.Sys_IdentityColumn), Value, Me.dt760_392.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic is outside the key, so several rows may share a number.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_392.Sys_NumDicColumn), Me.dt760_392.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(Me.dt760_392.Sys_NumDicColumn), Value, Me.dt760_392.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
