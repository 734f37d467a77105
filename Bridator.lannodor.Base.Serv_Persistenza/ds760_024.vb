' Defines a typed DataSet that holds one table, "760_024", along with a typed table class and a
' typed row class for it. A new instance builds the 36 columns and their composite key in code. A
' deserialized instance rebuilds the schema from the serialized XML schema and then reads the
' rows. In both cases the cached column fields must be bound to the table's actual columns before
' any row property is used. The dataset's and the table's InitVars do that binding, and both Clone
' overrides call InitVars again on the copy. Each row property then reads or writes its column
' through the DataRowBase field helpers, passing the column name along with the value.
Imports System
Imports System.Xml
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' The dataset can be serialized and carries a single typed table, which it caches in dt760_024 so
''' that callers can reach the table without a name lookup.
''' </summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds760_024
 Inherits DataSetBase

 ''' <summary>
 ''' Cached typed table. It has to be rebound whenever the Tables collection is rebuilt (by
 ''' deserialization or by Clone), because otherwise it would still point at a table that belongs to
 ''' another instance.
 ''' </summary>
 Private dt760_024 As _760_024DataTable

 ''' <summary>
 ''' The default constructor builds the whole schema in code through InitClass.
 ''' </summary>
 Sub New()
  MyBase.New()
  InitClass()
 End Sub

 ''' <summary>
 ''' Deserialization constructor. When the serialized data carries an XML schema, the tables are
 ''' rebuilt from that schema. Otherwise the code-built schema is used, and the rows are read last
 ''' in either case.
 ''' </summary>
 Protected Sub New(info As SerializationInfo, context As StreamingContext)
  ' Reads the "XmlSchema" entry. If it is Nothing, the Else branch falls back to InitClass.
  Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
  If Not strSchema Is Nothing Then
   ' A scratch DataSet parses the schema, so its name, its constraint setting and its structure
   ' can be copied onto this instance.
   Dim ds As DataSet = New DataSet()
   ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
   ' The typed table is added with only its name and no columns. Merge supplies the columns
   ' afterwards, so the table ends up with whatever the schema describes and not the in-code
   ' layout.
   If Not ds.Tables("760_024") Is Nothing Then Tables.Add(New _760_024DataTable(ds.Tables("760_024")))
   DataSetName = ds.DataSetName
   EnforceConstraints = ds.EnforceConstraints
   ' With MissingSchemaAction.Add, Merge adds to the matching table any columns and constraints it
   ' lacks, and it adds any other tables in the schema as plain tables. Passing False for
   ' preserveChanges means incoming values win.
   Merge(ds, False, MissingSchemaAction.Add)
   ' InitVars has to come after Merge, because it looks up columns by name and they only exist
   ' once Merge has run.
   InitVars()
  Else
   InitClass()
  End If
  ' Reads the serialized row data into the tables, which exist by now. If it ran before the schema
  ' was in place, the rows would have nowhere to go.
  GetSerializationData(info, context)
 End Sub

 ''' <summary>
 ''' Binds the cached table to the table named "760_024". If the schema had no such table, the field
 ''' stays Nothing, and the table-level binding is skipped by the guard below.
 ''' </summary>
 Friend Sub InitVars()
  dt760_024 = CType(Me.Tables("760_024"), _760_024DataTable)
  If dt760_024 Is Nothing = False Then dt760_024.InitVars()
 End Sub

 ''' <summary>
 ''' Builds the schema for a new instance. With EnforceConstraints set to True, the table's unique
 ''' key is checked whenever a row is added or changed.
 ''' </summary>
 Private Sub InitClass()
  Me.DataSetName = "ds760_024"
  Me.EnforceConstraints = True

  dt760_024 = New _760_024DataTable()
Tables.Add(dt760_024)

 End Sub

 ''' <summary>
 ''' Tables and relations are created by InitClass in every new instance, so neither is persisted on
 ''' bridator own; this override and the next both return False.
 ''' </summary>
 Protected Overrides Function ShouldSerializeTables() As Boolean
  Return False
 End Function

 Protected Overrides Function ShouldSerializeRelations() As Boolean
  Return False
 End Function

 ''' <summary>
 ''' Walks Tables and returns the first table whose runtime type is exactly objtype, cast to
 ''' DataTableBase. A subclass of objtype does not match, because Type objects are compared with
 ''' Equals. If nothing matches, the function returns Nothing. Passing GetType(_760_024DataTable)
 ''' here returns the single typed table.
 ''' </summary>
 Public Function GetTabellaByType(objtype As Type) As DataTableBase
  Dim obj As DataTable
  For Each obj In Me.Tables
   If Equals(obj.GetType(), objtype) Then
    Return CType(obj, DataTableBase)
   End If
  Next
  Return Nothing
 End Function
 
 ''' <summary>
 ''' Returns the cached table. This can be Nothing on an instance deserialized from a schema that
 ''' lacks "760_024".
 ''' </summary>
 Public ReadOnly Property _760_024 As _760_024DataTable
  Get
   Return dt760_024
  End Get
 End Property
 
 ''' <summary>
 ''' The base Clone copies the structure but not the private field. InitVars rebinds dt760_024 to
 ''' the table inside the clone, so the clone never hands back this instance's table.
 ''' </summary>
 Public Overrides Function Clone() As DataSet
  Dim cln As ds760_024 = CType(MyBase.Clone(), ds760_024)
  cln.InitVars()
  Return cln
 End Function
 
 ''' <summary>
 ''' Typed table for 760_024. Bridator column fields are set either by InitClass for a new table or by
 ''' InitVars for a table built from a schema.
 ''' </summary>
 <DebuggerStepThrough()> _
 Public Class _760_024DataTable
  Inherits DataTableBase
  Implements IEnumerable

  ''' <summary>
  ''' Each cached column below matches one column of the table by name. InitClass or InitVars sets
  ''' them, and the row properties go through them on every read and write.
  ''' </summary>
  Private dcFLAG As DataColumn
  Private dcDatVar As DataColumn
  Private dcOraVar As DataColumn
  Private dcFlagEdit As DataColumn
  Private dcChiavePadre As DataColumn
  Private dcChiaveCustom As DataColumn
  Private dcCalc_CE As DataColumn
  Private dcImpNetta_IA As DataColumn
  Private dcCredPrecDich_IA As DataColumn
  Private dcNumMod_IA As DataColumn
  Private dcCredPresDich_IB As DataColumn
  Private dcNumMod_IB As DataColumn
  Private dcEccImpNaz_IIA As DataColumn
  Private dcTotCred_SezIIA As DataColumn
  Private dcNumMod_IIA As DataColumn
  Private dcTotCred_SezIIB As DataColumn
  Private dcNumMod_IIB As DataColumn
  Private dcTotCred_SezIIC As DataColumn
  Private dcNumMod_IIC As DataColumn
  Private dcCE23 As DataColumn
  Private dcCE24 As DataColumn
  Private dcCE25 As DataColumn
  Private dcCE26Trust As DataColumn
  Private dcCE26 As DataColumn
  Private dcTotCred_SezIIA_Acc As DataColumn
  Private dcTotCred_SezIIB_Acc As DataColumn
  Private dcTotCred_SezIIC_Acc As DataColumn
  Private dcCE23_Acc As DataColumn
  Private dcCE24_Acc As DataColumn
  Private dcCE25_Acc As DataColumn
  Private dcCE26_Acc As DataColumn
  Private dcArt8 As DataColumn
  Private dcProvenienza As DataColumn
  Private dcSys_NumArc As DataColumn
  Private dcSys_Identity As DataColumn
  Private dcSys_NumDic As DataColumn

  ''' <summary>
  ''' The name "760_024" must match the name that the dataset looks up in Tables("760_024"), or the
  ''' dataset's InitVars leaves its cached table as Nothing.
  ''' </summary>
  Friend Sub New()
   MyBase.New("760_024")
   InitClass()
   ' Both constructors assign the same five base-class settings, so a table rebuilt from a schema
   ' carries the same values as one built in code.
   Me.NomeDatabase       = "TELROTRO-2023"
   Me.YearForDbUnico     = "2023"
   Me.Schema             = ""
   Me.OrdineAggiornamento= 0
   Me.ProgramNs = "lannodor"
  End Sub

  ''' <summary>
  ''' This constructor does not call InitClass, so the table starts with no columns. It relies on
  ''' the dataset's Merge to add them and on InitVars to bind the cached fields afterwards.
  ''' </summary>
  Friend Sub New(table As DataTable)
   MyBase.New(table.TableName)
   Me.NomeDatabase       = "TELROTRO-2023"
   Me.YearForDbUnico     = "2023"
   Me.Schema             = ""
   Me.OrdineAggiornamento= 0
   Me.ProgramNs = "lannodor"
  End Sub

  ''' <summary>
  ''' Columns are looked up by name, so a renamed or missing column leaves bridator field Nothing, and
  ''' the row accessors for it then fail.
  ''' </summary>
  Friend Sub InitVars()
   Me.dcFLAG = MyBase.Columns("FLAG")
   Me.dcDatVar = MyBase.Columns("DatVar")
   Me.dcOraVar = MyBase.Columns("OraVar")
   Me.dcFlagEdit = MyBase.Columns("FlagEdit")
   Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
   Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
   Me.dcCalc_CE = MyBase.Columns("Calc_CE")
   Me.dcImpNetta_IA = MyBase.Columns("ImpNetta_IA")
   Me.dcCredPrecDich_IA = MyBase.Columns("CredPrecDich_IA")
   Me.dcNumMod_IA = MyBase.Columns("NumMod_IA")
   Me.dcCredPresDich_IB = MyBase.Columns("CredPresDich_IB")
   Me.dcNumMod_IB = MyBase.Columns("NumMod_IB")
   Me.dcEccImpNaz_IIA = MyBase.Columns("EccImpNaz_IIA")
   Me.dcTotCred_SezIIA = MyBase.Columns("TotCred_SezIIA")
   Me.dcNumMod_IIA = MyBase.Columns("NumMod_IIA")
   Me.dcTotCred_SezIIB = MyBase.Columns("TotCred_SezIIB")
   Me.dcNumMod_IIB = MyBase.Columns("NumMod_IIB")
   Me.dcTotCred_SezIIC = MyBase.Columns("TotCred_SezIIC")
   Me.dcNumMod_IIC = MyBase.Columns("NumMod_IIC")
   Me.dcCE23 = MyBase.Columns("CE23")
   Me.dcCE24 = MyBase.Columns("CE24")
   Me.dcCE25 = MyBase.Columns("CE25")
   Me.dcCE26Trust = MyBase.Columns("CE26Trust")
   Me.dcCE26 = MyBase.Columns("CE26")
   Me.dcTotCred_SezIIA_Acc = MyBase.Columns("TotCred_SezIIA_Acc")
   Me.dcTotCred_SezIIB_Acc = MyBase.Columns("TotCred_SezIIB_Acc")
   Me.dcTotCred_SezIIC_Acc = MyBase.Columns("TotCred_SezIIC_Acc")
   Me.dcCE23_Acc = MyBase.Columns("CE23_Acc")
   Me.dcCE24_Acc = MyBase.Columns("CE24_Acc")
   Me.dcCE25_Acc = MyBase.Columns("CE25_Acc")
   Me.dcCE26_Acc = MyBase.Columns("CE26_Acc")
   Me.dcArt8 = MyBase.Columns("Art8")
   Me.dcProvenienza = MyBase.Columns("Provenienza")
   Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
   Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
   Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
  End Sub

  ''' <summary>
  ''' Columns are added in a fixed order, and that order sets their ordinals: FLAG is at ordinal 0
  ''' and Sys_NumDic at ordinal 35, out of 36 columns. Each column is created with no expression and
  ''' is mapped as an XML child element.
  ''' </summary>
  Private Sub InitClass()
   Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
   ' With MaxLength set to 1, assigning a string of two or more characters to FLAG raises an
   ' exception instead of truncating the value.
   Me.dcFLAG.MaxLength = 1
   MyBase.Columns.Add(Me.dcFLAG)
   Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
   Me.dcDatVar.MaxLength = 6
   MyBase.Columns.Add(Me.dcDatVar)
   Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
   Me.dcOraVar.MaxLength = 4
   MyBase.Columns.Add(Me.dcOraVar)
   Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
   Me.dcFlagEdit.MaxLength = 1
   MyBase.Columns.Add(Me.dcFlagEdit)
   Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
   Me.dcChiavePadre.MaxLength = 4
   ' The "PK" extended property is metadata only and adds no constraint by itself. The key is
   ' enforced by the UniqueConstraint at the end of this method. Sys_NumArc belongs to that
   ' constraint but does not get this marker.
   Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
   MyBase.Columns.Add(Me.dcChiavePadre)
   Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
   Me.dcChiaveCustom.MaxLength = 3
   Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
   MyBase.Columns.Add(Me.dcChiaveCustom)
   ' Calc_CE is stored as Int16. The row setter narrows what it accepts to the values 0 and 1.
   Me.dcCalc_CE = New DataColumn("Calc_CE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcCalc_CE)
   ' The amount columns are Int64. The NumMod columns, Calc_CE and Provenienza are Int16.
   Me.dcImpNetta_IA = New DataColumn("ImpNetta_IA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcImpNetta_IA)
   Me.dcCredPrecDich_IA = New DataColumn("CredPrecDich_IA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcCredPrecDich_IA)
   Me.dcNumMod_IA = New DataColumn("NumMod_IA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcNumMod_IA)
   Me.dcCredPresDich_IB = New DataColumn("CredPresDich_IB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcCredPresDich_IB)
   Me.dcNumMod_IB = New DataColumn("NumMod_IB", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcNumMod_IB)
   Me.dcEccImpNaz_IIA = New DataColumn("EccImpNaz_IIA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcEccImpNaz_IIA)
   Me.dcTotCred_SezIIA = New DataColumn("TotCred_SezIIA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcTotCred_SezIIA)
   Me.dcNumMod_IIA = New DataColumn("NumMod_IIA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcNumMod_IIA)
   Me.dcTotCred_SezIIB = New DataColumn("TotCred_SezIIB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcTotCred_SezIIB)
   Me.dcNumMod_IIB = New DataColumn("NumMod_IIB", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcNumMod_IIB)
   Me.dcTotCred_SezIIC = New DataColumn("TotCred_SezIIC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcTotCred_SezIIC)
   Me.dcNumMod_IIC = New DataColumn("NumMod_IIC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcNumMod_IIC)
   Me.dcCE23 = New DataColumn("CE23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcCE23)
   Me.dcCE24 = New DataColumn("CE24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcCE24)
   Me.dcCE25 = New DataColumn("CE25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcCE25)
   Me.dcCE26Trust = New DataColumn("CE26Trust", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcCE26Trust)
   Me.dcCE26 = New DataColumn("CE26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcCE26)
   Me.dcTotCred_SezIIA_Acc = New DataColumn("TotCred_SezIIA_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcTotCred_SezIIA_Acc)
   Me.dcTotCred_SezIIB_Acc = New DataColumn("TotCred_SezIIB_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcTotCred_SezIIB_Acc)
   Me.dcTotCred_SezIIC_Acc = New DataColumn("TotCred_SezIIC_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcTotCred_SezIIC_Acc)
   Me.dcCE23_Acc = New DataColumn("CE23_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcCE23_Acc)
   Me.dcCE24_Acc = New DataColumn("CE24_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcCE24_Acc)
   Me.dcCE25_Acc = New DataColumn("CE25_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcCE25_Acc)
   Me.dcCE26_Acc = New DataColumn("CE26_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcCE26_Acc)
   Me.dcArt8 = New DataColumn("Art8", GetType(System.String), Nothing, System.Data.MappingType.Element)
   Me.dcArt8.MaxLength = 1
   MyBase.Columns.Add(Me.dcArt8)
   Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
   MyBase.Columns.Add(Me.dcProvenienza)
   Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
   Me.dcSys_NumArc.MaxLength = 3
   MyBase.Columns.Add(Me.dcSys_NumArc)
   ' Sys_Identity is generated by the table. In a fresh table the first added row gets 1, the
   ' second gets 2, and so on, since both the seed and the step are 1. It can never be DBNull.
   Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
   Me.dcSys_Identity.AllowDBNull = False
   Me.dcSys_Identity.AutoIncrement   = True
   Me.dcSys_Identity.AutoIncrementSeed = 1
   Me.dcSys_Identity.AutoIncrementStep = 1
   MyBase.Columns.Add(Me.dcSys_Identity)
   Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
   ' Sys_NumDic disallows DBNull but has no default or auto-increment. A row whose Sys_NumDic was
   ' never set is rejected when it is added to the table.
   Me.dcSys_NumDic.AllowDBNull = False
   MyBase.Columns.Add(Me.dcSys_NumDic)
   ' The final True makes this constraint the table's primary key. Its key columns therefore
   ' cannot be DBNull, each ChiavePadre, ChiaveCustom and Sys_NumArc triple must be unique, and
   ' Rows.Find in FindByKey depends on this key. For example, a second row with the same three
   ' values is refused when it is added.
   Me.Constraints.Add(New UniqueConstraint("Uqc760_024", New DataColumn() { _
                Me.dcChiavePadre, _
                Me.dcChiaveCustom, _
                Me.dcSys_NumArc}, True))
  End Sub

  ''' <summary>
  ''' Each column accessor returns its cached field. The field is Nothing if InitVars found no
  ''' column with that name.
  ''' </summary>
  Public ReadOnly Property FLAGColumn() As DataColumn
   Get
    Return Me.dcFLAG
   End Get
  End Property
  Public ReadOnly Property DatVarColumn() As DataColumn
   Get
    Return Me.dcDatVar
   End Get
  End Property
  Public ReadOnly Property OraVarColumn() As DataColumn
   Get
    Return Me.dcOraVar
   End Get
  End Property
  Public ReadOnly Property FlagEditColumn() As DataColumn
   Get
    Return Me.dcFlagEdit
   End Get
  End Property
  Public ReadOnly Property ChiavePadreColumn() As DataColumn
   Get
    Return Me.dcChiavePadre
   End Get
  End Property
  Public ReadOnly Property ChiaveCustomColumn() As DataColumn
   Get
    Return Me.dcChiaveCustom
   End Get
  End Property
  Public ReadOnly Property Calc_CEColumn() As DataColumn
   Get
    Return Me.dcCalc_CE
   End Get
  End Property
  Public ReadOnly Property ImpNetta_IAColumn() As DataColumn
   Get
    Return Me.dcImpNetta_IA
   End Get
  End Property
  Public ReadOnly Property CredPrecDich_IAColumn() As DataColumn
   Get
    Return Me.dcCredPrecDich_IA
   End Get
  End Property
  Public ReadOnly Property NumMod_IAColumn() As DataColumn
   Get
    Return Me.dcNumMod_IA
   End Get
  End Property
  Public ReadOnly Property CredPresDich_IBColumn() As DataColumn
   Get
    Return Me.dcCredPresDich_IB
   End Get
  End Property
  Public ReadOnly Property NumMod_IBColumn() As DataColumn
   Get
    Return Me.dcNumMod_IB
   End Get
  End Property
  Public ReadOnly Property EccImpNaz_IIAColumn() As DataColumn
   Get
    Return Me.dcEccImpNaz_IIA
   End Get
  End Property
  Public ReadOnly Property TotCred_SezIIAColumn() As DataColumn
   Get
    Return Me.dcTotCred_SezIIA
   End Get
  End Property
  Public ReadOnly Property NumMod_IIAColumn() As DataColumn
   Get
    Return Me.dcNumMod_IIA
   End Get
  End Property
  Public ReadOnly Property TotCred_SezIIBColumn() As DataColumn
   Get
    Return Me.dcTotCred_SezIIB
   End Get
  End Property
  Public ReadOnly Property NumMod_IIBColumn() As DataColumn
   Get
    Return Me.dcNumMod_IIB
   End Get
  End Property
  Public ReadOnly Property TotCred_SezIICColumn() As DataColumn
   Get
    Return Me.dcTotCred_SezIIC
   End Get
  End Property
  Public ReadOnly Property NumMod_IICColumn() As DataColumn
   Get
    Return Me.dcNumMod_IIC
   End Get
  End Property
  Public ReadOnly Property CE23Column() As DataColumn
   Get
    Return Me.dcCE23
   End Get
  End Property
  Public ReadOnly Property CE24Column() As DataColumn
   Get
    Return Me.dcCE24
   End Get
  End Property
  Public ReadOnly Property CE25Column() As DataColumn
   Get
    Return Me.dcCE25
   End Get
  End Property
  Public ReadOnly Property CE26TrustColumn() As DataColumn
   Get
    Return Me.dcCE26Trust
   End Get
  End Property
  Public ReadOnly Property CE26Column() As DataColumn
   Get
    Return Me.dcCE26
   End Get
  End Property
  Public ReadOnly Property TotCred_SezIIA_AccColumn() As DataColumn
   Get
    Return Me.dcTotCred_SezIIA_Acc
   End Get
  End Property
  Public ReadOnly Property TotCred_SezIIB_AccColumn() As DataColumn
   Get
    Return Me.dcTotCred_SezIIB_Acc
   End Get
  End Property
  Public ReadOnly Property TotCred_SezIIC_AccColumn() As DataColumn
   Get
    Return Me.dcTotCred_SezIIC_Acc
   End Get
  End Property
  Public ReadOnly Property CE23_AccColumn() As DataColumn
   Get
    Return Me.dcCE23_Acc
   End Get
  End Property
  Public ReadOnly Property CE24_AccColumn() As DataColumn
   Get
    Return Me.dcCE24_Acc
   End Get
  End Property
  Public ReadOnly Property CE25_AccColumn() As DataColumn
   Get
    Return Me.dcCE25_Acc
   End Get
  End Property
  Public ReadOnly Property CE26_AccColumn() As DataColumn
   Get
    Return Me.dcCE26_Acc
   End Get
  End Property
  Public ReadOnly Property Art8Column() As DataColumn
   Get
    Return Me.dcArt8
   End Get
  End Property
  Public ReadOnly Property ProvenienzaColumn() As DataColumn
   Get
    Return Me.dcProvenienza
   End Get
  End Property
  Public ReadOnly Property Sys_NumArcColumn() As DataColumn
   Get
    Return Me.dcSys_NumArc
   End Get
  End Property
  Public ReadOnly Property Sys_IdentityColumn() As DataColumn
   Get
    Return Me.dcSys_Identity
   End Get
  End Property
  Public ReadOnly Property Sys_NumDicColumn() As DataColumn
   Get
    Return Me.dcSys_NumDic
   End Get
  End Property
  ''' <summary>
  ''' Count is the size of Rows, which includes rows marked as deleted but not yet accepted.
  ''' </summary>
  Public ReadOnly Property Count() As Integer
   Get
    Return Me.Rows.Count
   End Get
  End Property
  ''' <summary>
  ''' Indexes straight into Rows and casts the result. An index outside 0 to Count - 1 throws, and
  ''' the row comes back typed even if it is marked deleted.
  ''' </summary>
  Public Default ReadOnly Property Item(index As Integer) As _760_024Row
   Get
    Return CType(Me.Rows(index),_760_024Row)
   End Get
  End Property

  ''' <summary>
  ''' As with the dataset's Clone, the copied table's cached column fields are rebound to its own
  ''' columns through InitVars.
  ''' </summary>
  Public Overrides Function Clone() As DataTable
   Dim cln As _760_024DataTable = CType(MyBase.Clone(), _760_024DataTable)
   cln.InitVars()
   Return cln
  End Function

  ''' <summary>
  ''' NewRow goes through NewRowFromBuilder, so the cast always yields a _760_024Row. The row stays
  ''' detached, with its auto-increment value already assigned, until Add_760_024Row is called.
  ''' </summary>
  Public Function New_760_024Row() As _760_024Row
   Return CType(Me.NewRow(), _760_024Row)
  End Function

  ''' <summary>
  ''' Rows.Remove takes the row out of the table outright instead of marking it deleted, so no
  ''' pending deletion is left behind for it.
  ''' </summary>
  Public Sub Remove_760_024Row(row As _760_024Row)
   Me.Rows.Remove(row)
  End Sub

  ''' <summary>
  ''' Adding the row is the point where the primary key and the Sys_NumDic null check are enforced,
  ''' and a violation throws here.
  ''' </summary>
  Public Sub Add_760_024Row(row As _760_024Row)
   Me.Rows.Add(row)
  End Sub

  ''' <summary>
  ''' Enumerates the raw Rows collection as Object. Every element is a _760_024Row because of
  ''' NewRowFromBuilder, so For Each can declare the loop variable with that type.
  ''' </summary>
  Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
   Return Me.Rows.GetEnumerator()
  End Function

  ''' <summary>
  ''' The DataTable infrastructure calls this for every new row, which is what makes all rows in
  ''' this table typed.
  ''' </summary>
  Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
   Return New _760_024Row(builder)
  End Function

  ''' <summary>
  ''' Tells the DataTable infrastructure which row type to use when it builds row arrays for this
  ''' table.
  ''' </summary>
  Protected Overrides Function GetRowType() As System.Type
   Return GetType(_760_024Row)
  End Function

  ''' <summary>
  ''' Arguments must follow the key order ChiavePadre, ChiaveCustom, Sys_NumArc. Returns Nothing
  ''' when no row matches, and a value longer than bridator column's MaxLength can never match.
  ''' </summary>
  Public Function FindByKey(ChiavePadre as String,ChiaveCustom as String,Sys_NumArc as String) As _760_024Row
    ' The array order has to match the column order of the primary key. Rows.Find throws instead
    ' of returning Nothing on a table that has no primary key.
    Return CType(Me.Rows.Find(New Object(){ChiavePadre,ChiaveCustom,Sys_NumArc}),_760_024Row)
  End Function
 End Class
 
 ''' <summary>
 ''' Typed row with one property per column. Every getter reads the raw value through the table's
 ''' cached column and hands it, together with the column name, to a DataRowBase helper. Every
 ''' setter passes the value and the column name to SetField.
 ''' </summary>
 <DebuggerStepThrough()> _
 Public Class _760_024Row
  Inherits DataRowBase
  

  Private dt760_024 As _760_024DataTable
  ''' <summary>
  ''' The builder comes from NewRowFromBuilder, so Me.Table is always a _760_024DataTable at this
  ''' point and the cast cannot fail.
  ''' </summary>
  Friend Sub New(rb As DataRowBuilder)
   MyBase.New(rb)
   ' Caches the owning table so the property accessors can reach bridator column fields.
   Me.dt760_024 = CType(Me.Table,_760_024DataTable)
  End Sub

  ''' <summary>
  ''' The string getters go through GetFieldString. How a DBNull value is returned depends on that
  ''' helper, not on this row.
  ''' </summary>
  Public Property FLAG() As String
   Get
    Return MyBase.GetFieldString(Me(Me.dt760_024.FLAGColumn),Me.dt760_024.FLAGColumn.ColumnName)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.FLAGColumn), value,Me.dt760_024.FLAGColumn.ColumnName)
   End Set
  End Property
  Public Property DatVar() As String
   Get
    Return MyBase.GetFieldString(Me(Me.dt760_024.DatVarColumn),Me.dt760_024.DatVarColumn.ColumnName)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.DatVarColumn), value,Me.dt760_024.DatVarColumn.ColumnName)
   End Set
  End Property
  Public Property OraVar() As String
   Get
    Return MyBase.GetFieldString(Me(Me.dt760_024.OraVarColumn),Me.dt760_024.OraVarColumn.ColumnName)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.OraVarColumn), value,Me.dt760_024.OraVarColumn.ColumnName)
   End Set
  End Property
  Public Property FlagEdit() As String
   Get
    Return MyBase.GetFieldString(Me(Me.dt760_024.FlagEditColumn),Me.dt760_024.FlagEditColumn.ColumnName)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.FlagEditColumn), value,Me.dt760_024.FlagEditColumn.ColumnName)
   End Set
  End Property
  ''' <summary>
  ''' ChiavePadre is part of the primary key and holds up to 4 characters. On a row already in the
  ''' table, a change that repeats another row's key triple is refused by the constraint.
  ''' </summary>
  Public Property ChiavePadre() As String
   Get
    Return MyBase.GetFieldString(Me(Me.dt760_024.ChiavePadreColumn),Me.dt760_024.ChiavePadreColumn.ColumnName)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.ChiavePadreColumn), value,Me.dt760_024.ChiavePadreColumn.ColumnName)
   End Set
  End Property
  ''' <summary>
  ''' ChiaveCustom is part of the primary key and holds up to 3 characters.
  ''' </summary>
  Public Property ChiaveCustom() As String
   Get
    Return MyBase.GetFieldString(Me(Me.dt760_024.ChiaveCustomColumn),Me.dt760_024.ChiaveCustomColumn.ColumnName)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.ChiaveCustomColumn), value,Me.dt760_024.ChiaveCustomColumn.ColumnName)
   End Set
  End Property
  ''' <summary>
  ''' Calc_CE accepts only the two values offered by bridator combo; every other setter in this row
  ''' stores whatever it is given.
  ''' </summary>
  Public Property Calc_CE() As Int16
   Get
    ' Int16 columns are read through GetFieldShort, which gets both the raw value and the column
    ' name.
    Return MyBase.GetFieldShort(Me(Me.dt760_024.Calc_CEColumn),Me.dt760_024.Calc_CEColumn.ColumnName)
   End Get
   Set
    ' The value is checked as a substring of "0|1". For 0 or 1 the text "0" or "1" is found. For
    ' 10 the text "10" is not found, and for -1 the text "-1" is not found. So only 0 and 1 get
    ' past this check.
    If Not "0|1".Contains(value.ToString()) Then
     ' A rejected value only shows a message box. It is not stored, the field keeps bridator previous
     ' value, and the caller gets no exception.
     MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_CE della tabella 760_024",value.ToString()))
    Else
    ' Reached only for 0 or 1, which SetField writes just as the other setters do.
    MyBase.SetField(Me(Me.dt760_024.Calc_CEColumn), value,Me.dt760_024.Calc_CEColumn.ColumnName)
    End If
   End Set
  End Property
  Public Property ImpNetta_IA() As Int64
   Get
    ' The plain getter always passes False as the last argument to GetFieldlong. The overload
    ' below lets the caller choose that flag.
    Return MyBase.GetFieldlong(Me(Me.dt760_024.ImpNetta_IAColumn),Me.dt760_024.ImpNetta_IAColumn.ColumnName,False)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.ImpNetta_IAColumn), value,Me.dt760_024.ImpNetta_IAColumn.ColumnName)
   End Set
  End Property
  ''' <summary>
  ''' Reads the same column as ImpNetta_IA. The only difference is that bolNegative is passed
  ''' through to GetFieldlong, and this overload has no setter.
  ''' </summary>
  Public ReadOnly Property ImpNetta_IA(bolNegative as Boolean) As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.ImpNetta_IAColumn),Me.dt760_024.ImpNetta_IAColumn.ColumnName,bolNegative)
   End Get
  End Property
  Public Property CredPrecDich_IA() As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.CredPrecDich_IAColumn),Me.dt760_024.CredPrecDich_IAColumn.ColumnName,False)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.CredPrecDich_IAColumn), value,Me.dt760_024.CredPrecDich_IAColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property CredPrecDich_IA(bolNegative as Boolean) As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.CredPrecDich_IAColumn),Me.dt760_024.CredPrecDich_IAColumn.ColumnName,bolNegative)
   End Get
  End Property
  ''' <summary>
  ''' The NumMod values are Int16, so values outside the Int16 range cannot reach SetField through
  ''' this property.
  ''' </summary>
  Public Property NumMod_IA() As Int16
   Get
    Return MyBase.GetFieldShort(Me(Me.dt760_024.NumMod_IAColumn),Me.dt760_024.NumMod_IAColumn.ColumnName)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.NumMod_IAColumn), value,Me.dt760_024.NumMod_IAColumn.ColumnName)
   End Set
  End Property
  Public Property CredPresDich_IB() As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.CredPresDich_IBColumn),Me.dt760_024.CredPresDich_IBColumn.ColumnName,False)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.CredPresDich_IBColumn), value,Me.dt760_024.CredPresDich_IBColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property CredPresDich_IB(bolNegative as Boolean) As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.CredPresDich_IBColumn),Me.dt760_024.CredPresDich_IBColumn.ColumnName,bolNegative)
   End Get
  End Property
  Public Property NumMod_IB() As Int16
   Get
    Return MyBase.GetFieldShort(Me(Me.dt760_024.NumMod_IBColumn),Me.dt760_024.NumMod_IBColumn.ColumnName)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.NumMod_IBColumn), value,Me.dt760_024.NumMod_IBColumn.ColumnName)
   End Set
  End Property
  ''' <summary>
  ''' Follows the same pattern as ImpNetta_IA: a plain read with the flag set to False, and a setter
  ''' that writes the Int64 value as it is given.
  ''' </summary>
  Public Property EccImpNaz_IIA() As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.EccImpNaz_IIAColumn),Me.dt760_024.EccImpNaz_IIAColumn.ColumnName,False)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.EccImpNaz_IIAColumn), value,Me.dt760_024.EccImpNaz_IIAColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property EccImpNaz_IIA(bolNegative as Boolean) As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.EccImpNaz_IIAColumn),Me.dt760_024.EccImpNaz_IIAColumn.ColumnName,bolNegative)
   End Get
  End Property
  Public Property TotCred_SezIIA() As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.TotCred_SezIIAColumn),Me.dt760_024.TotCred_SezIIAColumn.ColumnName,False)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.TotCred_SezIIAColumn), value,Me.dt760_024.TotCred_SezIIAColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property TotCred_SezIIA(bolNegative as Boolean) As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.TotCred_SezIIAColumn),Me.dt760_024.TotCred_SezIIAColumn.ColumnName,bolNegative)
   End Get
  End Property
  Public Property NumMod_IIA() As Int16
   Get
    Return MyBase.GetFieldShort(Me(Me.dt760_024.NumMod_IIAColumn),Me.dt760_024.NumMod_IIAColumn.ColumnName)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.NumMod_IIAColumn), value,Me.dt760_024.NumMod_IIAColumn.ColumnName)
   End Set
  End Property
  Public Property TotCred_SezIIB() As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.TotCred_SezIIBColumn),Me.dt760_024.TotCred_SezIIBColumn.ColumnName,False)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.TotCred_SezIIBColumn), value,Me.dt760_024.TotCred_SezIIBColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property TotCred_SezIIB(bolNegative as Boolean) As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.TotCred_SezIIBColumn),Me.dt760_024.TotCred_SezIIBColumn.ColumnName,bolNegative)
   End Get
  End Property
  Public Property NumMod_IIB() As Int16
   Get
    Return MyBase.GetFieldShort(Me(Me.dt760_024.NumMod_IIBColumn),Me.dt760_024.NumMod_IIBColumn.ColumnName)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.NumMod_IIBColumn), value,Me.dt760_024.NumMod_IIBColumn.ColumnName)
   End Set
  End Property
  Public Property TotCred_SezIIC() As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.TotCred_SezIICColumn),Me.dt760_024.TotCred_SezIICColumn.ColumnName,False)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.TotCred_SezIICColumn), value,Me.dt760_024.TotCred_SezIICColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property TotCred_SezIIC(bolNegative as Boolean) As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.TotCred_SezIICColumn),Me.dt760_024.TotCred_SezIICColumn.ColumnName,bolNegative)
   End Get
  End Property
  Public Property NumMod_IIC() As Int16
   Get
    Return MyBase.GetFieldShort(Me(Me.dt760_024.NumMod_IICColumn),Me.dt760_024.NumMod_IICColumn.ColumnName)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.NumMod_IICColumn), value,Me.dt760_024.NumMod_IICColumn.ColumnName)
   End Set
  End Property
  ''' <summary>
  ''' CE23 through CE26, together with CE26Trust, are independent Int64 columns. None of these
  ''' setters derives or checks one value from another.
  ''' </summary>
  Public Property CE23() As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.CE23Column),Me.dt760_024.CE23Column.ColumnName,False)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.CE23Column), value,Me.dt760_024.CE23Column.ColumnName)
   End Set
  End Property
  Public ReadOnly Property CE23(bolNegative as Boolean) As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.CE23Column),Me.dt760_024.CE23Column.ColumnName,bolNegative)
   End Get
  End Property
  Public Property CE24() As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.CE24Column),Me.dt760_024.CE24Column.ColumnName,False)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.CE24Column), value,Me.dt760_024.CE24Column.ColumnName)
   End Set
  End Property
  Public ReadOnly Property CE24(bolNegative as Boolean) As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.CE24Column),Me.dt760_024.CE24Column.ColumnName,bolNegative)
   End Get
  End Property
  Public Property CE25() As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.CE25Column),Me.dt760_024.CE25Column.ColumnName,False)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.CE25Column), value,Me.dt760_024.CE25Column.ColumnName)
   End Set
  End Property
  Public ReadOnly Property CE25(bolNegative as Boolean) As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.CE25Column),Me.dt760_024.CE25Column.ColumnName,bolNegative)
   End Get
  End Property
  Public Property CE26Trust() As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.CE26TrustColumn),Me.dt760_024.CE26TrustColumn.ColumnName,False)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.CE26TrustColumn), value,Me.dt760_024.CE26TrustColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property CE26Trust(bolNegative as Boolean) As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.CE26TrustColumn),Me.dt760_024.CE26TrustColumn.ColumnName,bolNegative)
   End Get
  End Property
  Public Property CE26() As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.CE26Column),Me.dt760_024.CE26Column.ColumnName,False)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.CE26Column), value,Me.dt760_024.CE26Column.ColumnName)
   End Set
  End Property
  Public ReadOnly Property CE26(bolNegative as Boolean) As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.CE26Column),Me.dt760_024.CE26Column.ColumnName,bolNegative)
   End Get
  End Property
  ''' <summary>
  ''' The _Acc columns follow the same Int64 pattern, each with its own pair of overloads.
  ''' </summary>
  Public Property TotCred_SezIIA_Acc() As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.TotCred_SezIIA_AccColumn),Me.dt760_024.TotCred_SezIIA_AccColumn.ColumnName,False)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.TotCred_SezIIA_AccColumn), value,Me.dt760_024.TotCred_SezIIA_AccColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property TotCred_SezIIA_Acc(bolNegative as Boolean) As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.TotCred_SezIIA_AccColumn),Me.dt760_024.TotCred_SezIIA_AccColumn.ColumnName,bolNegative)
   End Get
  End Property
  Public Property TotCred_SezIIB_Acc() As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.TotCred_SezIIB_AccColumn),Me.dt760_024.TotCred_SezIIB_AccColumn.ColumnName,False)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.TotCred_SezIIB_AccColumn), value,Me.dt760_024.TotCred_SezIIB_AccColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property TotCred_SezIIB_Acc(bolNegative as Boolean) As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.TotCred_SezIIB_AccColumn),Me.dt760_024.TotCred_SezIIB_AccColumn.ColumnName,bolNegative)
   End Get
  End Property
  Public Property TotCred_SezIIC_Acc() As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.TotCred_SezIIC_AccColumn),Me.dt760_024.TotCred_SezIIC_AccColumn.ColumnName,False)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.TotCred_SezIIC_AccColumn), value,Me.dt760_024.TotCred_SezIIC_AccColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property TotCred_SezIIC_Acc(bolNegative as Boolean) As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.TotCred_SezIIC_AccColumn),Me.dt760_024.TotCred_SezIIC_AccColumn.ColumnName,bolNegative)
   End Get
  End Property
  Public Property CE23_Acc() As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.CE23_AccColumn),Me.dt760_024.CE23_AccColumn.ColumnName,False)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.CE23_AccColumn), value,Me.dt760_024.CE23_AccColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property CE23_Acc(bolNegative as Boolean) As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.CE23_AccColumn),Me.dt760_024.CE23_AccColumn.ColumnName,bolNegative)
   End Get
  End Property
  Public Property CE24_Acc() As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.CE24_AccColumn),Me.dt760_024.CE24_AccColumn.ColumnName,False)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.CE24_AccColumn), value,Me.dt760_024.CE24_AccColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property CE24_Acc(bolNegative as Boolean) As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.CE24_AccColumn),Me.dt760_024.CE24_AccColumn.ColumnName,bolNegative)
   End Get
  End Property
  Public Property CE25_Acc() As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.CE25_AccColumn),Me.dt760_024.CE25_AccColumn.ColumnName,False)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.CE25_AccColumn), value,Me.dt760_024.CE25_AccColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property CE25_Acc(bolNegative as Boolean) As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.CE25_AccColumn),Me.dt760_024.CE25_AccColumn.ColumnName,bolNegative)
   End Get
  End Property
  Public Property CE26_Acc() As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.CE26_AccColumn),Me.dt760_024.CE26_AccColumn.ColumnName,False)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.CE26_AccColumn), value,Me.dt760_024.CE26_AccColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property CE26_Acc(bolNegative as Boolean) As Int64
   Get
    Return MyBase.GetFieldlong(Me(Me.dt760_024.CE26_AccColumn),Me.dt760_024.CE26_AccColumn.ColumnName,bolNegative)
   End Get
  End Property
  ''' <summary>
  ''' Art8 holds at most one character, so a longer string assigned here fails in the column and is
  ''' not stored.
  ''' </summary>
  Public Property Art8() As String
   Get
    Return MyBase.GetFieldString(Me(Me.dt760_024.Art8Column),Me.dt760_024.Art8Column.ColumnName)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.Art8Column), value,Me.dt760_024.Art8Column.ColumnName)
   End Set
  End Property
  ''' <summary>
  ''' Provenienza is an unrestricted Int16 column; unlike Calc_CE, it has no combo check.
  ''' </summary>
  Public Property Provenienza() As Int16
   Get
    Return MyBase.GetFieldShort(Me(Me.dt760_024.ProvenienzaColumn),Me.dt760_024.ProvenienzaColumn.ColumnName)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.ProvenienzaColumn), value,Me.dt760_024.ProvenienzaColumn.ColumnName)
   End Set
  End Property
  ''' <summary>
  ''' Sys_NumArc is the third key column and holds up to 3 characters. The same uniqueness rule as
  ''' for ChiavePadre applies when it changes.
  ''' </summary>
  Public Property Sys_NumArc() As String
   Get
    Return MyBase.GetFieldString(Me(Me.dt760_024.Sys_NumArcColumn),Me.dt760_024.Sys_NumArcColumn.ColumnName)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.Sys_NumArcColumn), value,Me.dt760_024.Sys_NumArcColumn.ColumnName)
   End Set
  End Property
  ''' <summary>
  ''' Sys_Identity is normally filled by the auto-increment when the row is created. This setter
  ''' lets a caller write over that value.
  ''' </summary>
  Public Property Sys_Identity() As Integer
   Get
    Return MyBase.GetFieldInt(Me(Me.dt760_024.Sys_IdentityColumn),Me.dt760_024.Sys_IdentityColumn.ColumnName)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.Sys_IdentityColumn), value,Me.dt760_024.Sys_IdentityColumn.ColumnName)
   End Set
  End Property
  ''' <summary>
  ''' Sys_NumDic has to be given a value before the row is added to the table, because the column
  ''' allows no DBNull and has no default.
  ''' </summary>
  Public Property Sys_NumDic() As Integer
   Get
    Return MyBase.GetFieldInt(Me(Me.dt760_024.Sys_NumDicColumn),Me.dt760_024.Sys_NumDicColumn.ColumnName)
   End Get
   Set
    MyBase.SetField(Me(Me.dt760_024.Sys_NumDicColumn), value,Me.dt760_024.Sys_NumDicColumn.ColumnName)
   End Set
  End Property
 End Class
End Class
