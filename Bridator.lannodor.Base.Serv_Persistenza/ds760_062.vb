' Holds one table, named 760_062, in a typed ADO.NET data set, and gives typed access to its
' string, Int16, Int32, Int64 and Decimal columns, keyed on ChiavePadre, ChiaveCustom and
' Sys_NumArc. The public constructor builds the table, its columns and its key in code through
' InitClass. The serialization constructor instead rebuilds them from a stored XML schema, merges
' that structure in and calls InitVars. The data set and its table each cache references (the
' table field and the column fields), and InitVars must refresh these whenever the structure is
' recreated or copied, as Clone does. The table creates every row as a _760_062Row, whose
' properties pass each column's current value and name to the base row's GetField and SetField
' helpers.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Math
''' <summary>
''' Serializable lets the set go through ISerializable formatters, which rebuild it through the
''' protected constructor taking SerializationInfo. DebuggerStepThrough makes the debugger step over
''' the code of this class rather than into it.
''' </summary>
<Serializable()> _
<System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_062
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
   
#Region "DataTables"
    '------DataTable members---------
      
    '"760_062"
    Private dt760_062 As _760_062DataTable
    
    '-------------------
#End Region
    
    'constructor
    Public Sub New()
        ' The base constructor must run first so that the Tables collection exists before
        ' InitClass adds the typed table to it.
        MyBase.New
        InitClass()
    End Sub
    
    'Serialize DS
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        
        ' GetValue throws SerializationException when info has no XmlSchema entry, so such a
        ' stream fails here. A stored Nothing is the only value that takes the Else branch and
        ' builds the structure from code.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If (Not (strSchema) Is Nothing) Then
            ' The schema is read into a throwaway DataSet first, so that its tables can be
            ' inspected and the typed table inserted before the structure is merged into this
            ' instance.
            Dim ds As System.Data.DataSet = New DataSet()
            Dim schemaReader As New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema))
            ' With DTD processing prohibited and no resolver, reading a schema text that contains
            ' a DTD throws XmlException. No external reference is fetched while the schema loads.
            schemaReader.DtdProcessing = System.Xml.DtdProcessing.Prohibit
            schemaReader.XmlResolver = Nothing
            ds.ReadXmlSchema(schemaReader)
            ' When the stored schema has no table named 760_062, no typed table is added. Merge
            ' then adds the stored tables as plain DataTables, and InitVars leaves dt760_062
            ' Nothing.
            If (Not (ds.Tables("760_062")) Is Nothing) Then
                ' The table is added before the Merge below. Bridator constructor skips InitClass, so
                ' at this point it has no columns and no unique key. Both arrive only from the
                ' stored schema.
                Tables.Add(New _760_062DataTable(ds.Tables("760_062")))
            End If
            ' Name and EnforceConstraints come from the stored schema, so after deserialization
            ' they match the serialized set rather than the values InitClass would give.
            ' EnforceConstraints is set before Merge, so the stored setting is already in force
            ' while the structure is merged.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The throwaway set was loaded with a schema only, so Merge brings no rows.
            ' MissingSchemaAction.Add copies in the columns, constraints and tables this instance
            ' lacks, which fills the empty typed table.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow Merge. It finds the table and its columns by name, and before
            ' the merge it would see an empty table and leave every column field Nothing.
            InitVars()
        Else
            ' Without a stored schema the structure is built from code, the same way the public
            ' constructor builds it.
            InitClass()
        End If
        ' This runs last in both branches, so the tables and columns are already in place when the
        ' serialized data is read from info.
        GetSerializationData(info, context)

    End Sub
    
    'init datavariables
    Friend Sub InitVars()
        ' The Tables lookup by name gives Nothing when no table is called 760_062, and the If
        ' below handles that case. A table with that name that is not a _760_062DataTable makes
        ' CType throw InvalidCastException.
        dt760_062 = CType(Me.Tables("760_062"), _760_062DataTable)
        If ((Not (dt760_062) Is Nothing)) Then
            dt760_062.InitVars()
        End If
    End Sub
    
    'init Class
    Private Sub InitClass()
        '
        DataSetName = "ds760_062"
        'Active enforce constraints!
        EnforceConstraints = True
        'tables
        '
        dt760_062 = New _760_062DataTable()
        ' The table constructor has already named the table 760_062, the name that InitVars and
        ' the serialization constructor use to find it again. With EnforceConstraints set to True
        ' above, the unique key and the non-null columns are checked whenever rows are added or
        ' changed.
        MyBase.Tables.Add(dt760_062)
    End Sub
    
    'Necessario ad xml serializzazione (dichiarato Overridable da .Net)
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the Tables property out of the set's own property serialization.
        ' The serialization constructor rebuilds the tables from the XmlSchema entry instead.
        Return False
    End Function
    
    'Necessario ad xml serializzazione (dichiarato Overridable da .Net)
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Returning False keeps Relations out of XML serialization, the same way as Tables. This
        ' data set defines no relations of bridator own.
        Return False
    End Function

    'Routine Get DataTable by type
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As System.Data.DataTable
        For Each dt In Tables
            ' A table matches only when bridator runtime type equals objtype exactly. Base types and
            ' derived types do not match. The first match wins, and Nothing is returned when no
            ' table matches.
            If (Object.Equals(dt.GetType(), objtype)) Then
                ' For example, GetTabellaByType(GetType(ds760_062._760_062DataTable)) returns the
                ' 760_062 table, while GetType(DataTableBase) returns Nothing. If the matching
                ' table's type did not derive from DataTableBase, this CType would throw
                ' InvalidCastException.
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    '-------------------
    Public ReadOnly Property _760_062() As _760_062DataTable
        Get
            ' Returns the cached field instead of searching Tables. It is Nothing when a
            ' deserialized schema had no 760_062 table, and otherwise refers to the table last
            ' bound by InitClass or InitVars.
            Return dt760_062
        End Get
    End Property
    
    Public Overrides Function Clone() As System.Data.DataSet
        ' MyBase.Clone copies structure only. InitVars rebinds the copy's field to the table in
        ' bridator own Tables, so the copy's _760_062 property does not point at a table it doesn't
        ' hold.
        Dim cln As ds760_062 = CType(MyBase.Clone, ds760_062)
        cln.InitVars()
        Return cln
    End Function
    


    ''' <summary>
    ''' The typed table owns the columns and the unique key and hands out typed rows. It implements
    ''' IEnumerable, so a For Each over the table walks its Rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_062DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        
#Region "Default Columns"
        '---- columns members----
        
        Private dcFLAG As System.Data.DataColumn
        ''' <summary>
        ''' dcFLAG and the fields that follow each cache one column of the table. InitClass sets
        ''' them as it creates the columns, and InitVars sets them again by name after Clone or
        ''' deserialization. The Column properties and every row property read these fields, so a
        ''' field left Nothing makes those properties fail.
        ''' </summary>
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadre As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcCalc_M As System.Data.DataColumn
        Private dcTotImp As System.Data.DataColumn
        Private dcM5c1 As System.Data.DataColumn
        Private dcM5c2 As System.Data.DataColumn
        Private dcNumModSezII As System.Data.DataColumn
        Private dcTotImposta As System.Data.DataColumn
        Private dcTotImpEst As System.Data.DataColumn
        Private dcTotImpDov As System.Data.DataColumn
        Private dcM10EccPre As System.Data.DataColumn
        Private dcM10EccComp As System.Data.DataColumn
        Private dcM10IAccDov As System.Data.DataColumn
        Private dcM10IAccVer As System.Data.DataColumn
        Private dcM10IIAccDov As System.Data.DataColumn
        Private dcM10IIAccVer As System.Data.DataColumn
        Private dcM10AccVer As System.Data.DataColumn
        Private dcM10ImpVer As System.Data.DataColumn
        Private dcM10ImpCre As System.Data.DataColumn
        Private dcNumModSezIII As System.Data.DataColumn
        Private dcTotValRiv As System.Data.DataColumn
        Private dcForzaDati As System.Data.DataColumn
        Private dcTotImpDaVers As System.Data.DataColumn
        Private dcNumModSezI_13 As System.Data.DataColumn
        Private dcNumModSezI_4 As System.Data.DataColumn
        Private dcTotAmmRedd As System.Data.DataColumn
        Private dcTotImpSosDov As System.Data.DataColumn
        Private dcTotRataII_2 As System.Data.DataColumn
        Private dcTotRataIII_2 As System.Data.DataColumn
        Private dcTotImpSostDaVers As System.Data.DataColumn
        Private dcTotRataII_2_2 As System.Data.DataColumn
        Private dcTotRataIII_2_2 As System.Data.DataColumn
        Private dcTotImpSostDaVers_2 As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn
        '-------------------------
#End Region
        Friend Sub New()
            ' The name passed here, 760_062, is the one the data set looks up in Tables. InitClass
            ' then adds all columns and the key before the info properties below are set.
            MyBase.New("760_062")
            InitClass()
            'INIT_INFO_TABLE
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
            'END_INFO_TABLE
        End Sub
        ''' <summary>
        ''' Only table.TableName is taken from the argument. The five info settings below repeat
        ''' those of the other constructor and must be kept equal to them, because the
        ''' deserialization path builds the table through this constructor.
        ''' </summary>
        Friend Sub New(table As DataTable)
            MyBase.New(table.TableName)
            'INIT_INFO_TABLE
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
            'END_INFO_TABLE
        End Sub

        
        'init datavariables
        Friend Sub InitVars()
            ' Columns are looked up by name, so each name here must match InitClass and any stored
            ' schema. A name that is not found leaves bridator field Nothing.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_M = MyBase.Columns("Calc_M")
            dcTotImp = MyBase.Columns("TotImp")
            dcM5c1 = MyBase.Columns("M5c1")
            dcM5c2 = MyBase.Columns("M5c2")
            dcNumModSezII = MyBase.Columns("NumModSezII")
            dcTotImposta = MyBase.Columns("TotImposta")
            dcTotImpEst = MyBase.Columns("TotImpEst")
            dcTotImpDov = MyBase.Columns("TotImpDov")
            dcM10EccPre = MyBase.Columns("M10EccPre")
            dcM10EccComp = MyBase.Columns("M10EccComp")
            dcM10IAccDov = MyBase.Columns("M10IAccDov")
            dcM10IAccVer = MyBase.Columns("M10IAccVer")
            dcM10IIAccDov = MyBase.Columns("M10IIAccDov")
            dcM10IIAccVer = MyBase.Columns("M10IIAccVer")
            dcM10AccVer = MyBase.Columns("M10AccVer")
            dcM10ImpVer = MyBase.Columns("M10ImpVer")
            dcM10ImpCre = MyBase.Columns("M10ImpCre")
            dcNumModSezIII = MyBase.Columns("NumModSezIII")
            dcTotValRiv = MyBase.Columns("TotValRiv")
            dcForzaDati = MyBase.Columns("ForzaDati")
            dcTotImpDaVers = MyBase.Columns("TotImpDaVers")
            dcNumModSezI_13 = MyBase.Columns("NumModSezI_13")
            dcNumModSezI_4 = MyBase.Columns("NumModSezI_4")
            dcTotAmmRedd = MyBase.Columns("TotAmmRedd")
            dcTotImpSosDov = MyBase.Columns("TotImpSosDov")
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
        
        'init Class
        Private Sub InitClass()
            
            ' Every column is built with no expression and is mapped as an XML element. On string
            ' columns MaxLength is enforced on assignment: FLAG allows one character, so storing
            ' "AB" throws ArgumentException.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar takes at most six characters and OraVar at most four. A seven-character
            ' DatVar or a five-character OraVar is rejected when it is written into the row.
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            
            dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The PK extended property is only a marker stored on the column and adds no
            ' constraint by itself. Only ChiavePadre and ChiaveCustom carry it. The key that
            ' DataTable enforces is the UniqueConstraint at the end of InitClass.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)

            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            ' Calc_M is an Int16 column, but the row's Calc_M setter lets only 0 and 1 through.
            ' Values written straight into the column, for example by Merge or by deserialized
            ' data, do not pass through that setter check.
            dcCalc_M = New System.Data.DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_M)
            
            ' Int64 columns are read back through GetFieldlong and Decimal columns through
            ' GetFieldDec. The row class offers each of them with an extra read-only overload that
            ' takes bolNegative.
            dcTotImp = New System.Data.DataColumn("TotImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotImp)
            
            dcM5c1 = New System.Data.DataColumn("M5c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM5c1)
            
            dcM5c2 = New System.Data.DataColumn("M5c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM5c2)
            
            ' The NumModSez columns are Int16, so they hold -32768 to 32767, and their row
            ' properties have no bolNegative overload.
            dcNumModSezII = New System.Data.DataColumn("NumModSezII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumModSezII)
            
            dcTotImposta = New System.Data.DataColumn("TotImposta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotImposta)
            
            dcTotImpEst = New System.Data.DataColumn("TotImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotImpEst)
            
            dcTotImpDov = New System.Data.DataColumn("TotImpDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotImpDov)
            
            dcM10EccPre = New System.Data.DataColumn("M10EccPre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM10EccPre)
            
            dcM10EccComp = New System.Data.DataColumn("M10EccComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM10EccComp)
            
            ' The four M10 AccDov and AccVer columns are Decimal, while the M10 columns on either
            ' side of them are Int64. Only these four keep a fractional part as stored.
            dcM10IAccDov = New System.Data.DataColumn("M10IAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM10IAccDov)
            
            dcM10IAccVer = New System.Data.DataColumn("M10IAccVer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM10IAccVer)
            
            dcM10IIAccDov = New System.Data.DataColumn("M10IIAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM10IIAccDov)
            
            dcM10IIAccVer = New System.Data.DataColumn("M10IIAccVer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM10IIAccVer)
            
            dcM10AccVer = New System.Data.DataColumn("M10AccVer", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM10AccVer)
            
            dcM10ImpVer = New System.Data.DataColumn("M10ImpVer", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM10ImpVer)
            
            dcM10ImpCre = New System.Data.DataColumn("M10ImpCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM10ImpCre)
            
            dcNumModSezIII = New System.Data.DataColumn("NumModSezIII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumModSezIII)
            
            dcTotValRiv = New System.Data.DataColumn("TotValRiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotValRiv)
            
            dcForzaDati = New System.Data.DataColumn("ForzaDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcForzaDati.MaxLength = 1
            MyBase.Columns.Add(dcForzaDati)
            
            dcTotImpDaVers = New System.Data.DataColumn("TotImpDaVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotImpDaVers)
            
            dcNumModSezI_13 = New System.Data.DataColumn("NumModSezI_13", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumModSezI_13)
            
            dcNumModSezI_4 = New System.Data.DataColumn("NumModSezI_4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumModSezI_4)
            
            dcTotAmmRedd = New System.Data.DataColumn("TotAmmRedd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotAmmRedd)
            
            dcTotImpSosDov = New System.Data.DataColumn("TotImpSosDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotImpSosDov)
            
            ' From TotRataII_2 through TotImpSostDaVers_2 the amount columns are Decimal, unlike
            ' the Int64 totals declared above them.
            dcTotRataII_2 = New System.Data.DataColumn("TotRataII_2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotRataII_2)
            
            dcTotRataIII_2 = New System.Data.DataColumn("TotRataIII_2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotRataIII_2)
            
            dcTotImpSostDaVers = New System.Data.DataColumn("TotImpSostDaVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotImpSostDaVers)
            
            dcTotRataII_2_2 = New System.Data.DataColumn("TotRataII_2_2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotRataII_2_2)
            
            dcTotRataIII_2_2 = New System.Data.DataColumn("TotRataIII_2_2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotRataIII_2_2)
            
            dcTotImpSostDaVers_2 = New System.Data.DataColumn("TotImpSostDaVers_2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotImpSostDaVers_2)
            
            ' Sys_NumArc holds up to three characters and is the third member of the unique key.
            ' Two rows may therefore share ChiavePadre and ChiaveCustom as long as their
            ' Sys_NumArc values differ.
            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            
            ' The table numbers Sys_Identity itself. With seed 1 and step 1, the first three rows
            ' the table creates get 1, 2 and 3. The column is not read-only and not part of the
            ' key, so the row setter can overwrite the number.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            
            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic refuses DBNull and has no default value. A new row must have it set
            ' before Add_760_062Row, or adding throws NoNullAllowedException while constraints are
            ' enforced.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            
            ' Passing True makes this the PrimaryKey, in the order ChiavePadre, ChiaveCustom,
            ' Sys_NumArc. Those three columns then refuse DBNull. While EnforceConstraints is
            ' True, adding a second row with the same three values raises ConstraintException.
            ' FindByKey depends on this key, and bridator argument order must stay the same.
            Constraints.Add(New UniqueConstraint("Uqc760_062", New System.Data.DataColumn(){dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub
        
#Region "Columns Properties"
        
        ''' <summary>
        ''' Each Column property returns the cached field rather than looking the column up. After a
        ''' structure change it is current only once InitVars has run.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property Calc_MColumn() As System.Data.DataColumn
            Get
                Return dcCalc_M
            End Get
        End Property
        
        Public ReadOnly Property TotImpColumn() As System.Data.DataColumn
            Get
                Return dcTotImp
            End Get
        End Property
        
        Public ReadOnly Property M5c1Column() As System.Data.DataColumn
            Get
                Return dcM5c1
            End Get
        End Property
        
        Public ReadOnly Property M5c2Column() As System.Data.DataColumn
            Get
                Return dcM5c2
            End Get
        End Property
        
        Public ReadOnly Property NumModSezIIColumn() As System.Data.DataColumn
            Get
                Return dcNumModSezII
            End Get
        End Property
        
        Public ReadOnly Property TotImpostaColumn() As System.Data.DataColumn
            Get
                Return dcTotImposta
            End Get
        End Property
        
        Public ReadOnly Property TotImpEstColumn() As System.Data.DataColumn
            Get
                Return dcTotImpEst
            End Get
        End Property
        
        Public ReadOnly Property TotImpDovColumn() As System.Data.DataColumn
            Get
                Return dcTotImpDov
            End Get
        End Property
        
        Public ReadOnly Property M10EccPreColumn() As System.Data.DataColumn
            Get
                Return dcM10EccPre
            End Get
        End Property
        
        Public ReadOnly Property M10EccCompColumn() As System.Data.DataColumn
            Get
                Return dcM10EccComp
            End Get
        End Property
        
        Public ReadOnly Property M10IAccDovColumn() As System.Data.DataColumn
            Get
                Return dcM10IAccDov
            End Get
        End Property
        
        Public ReadOnly Property M10IAccVerColumn() As System.Data.DataColumn
            Get
                Return dcM10IAccVer
            End Get
        End Property
        
        Public ReadOnly Property M10IIAccDovColumn() As System.Data.DataColumn
            Get
                Return dcM10IIAccDov
            End Get
        End Property
        
        Public ReadOnly Property M10IIAccVerColumn() As System.Data.DataColumn
            Get
                Return dcM10IIAccVer
            End Get
        End Property
        
        Public ReadOnly Property M10AccVerColumn() As System.Data.DataColumn
            Get
                Return dcM10AccVer
            End Get
        End Property
        
        Public ReadOnly Property M10ImpVerColumn() As System.Data.DataColumn
            Get
                Return dcM10ImpVer
            End Get
        End Property
        
        Public ReadOnly Property M10ImpCreColumn() As System.Data.DataColumn
            Get
                Return dcM10ImpCre
            End Get
        End Property
        
        Public ReadOnly Property NumModSezIIIColumn() As System.Data.DataColumn
            Get
                Return dcNumModSezIII
            End Get
        End Property
        
        Public ReadOnly Property TotValRivColumn() As System.Data.DataColumn
            Get
                Return dcTotValRiv
            End Get
        End Property
        
        Public ReadOnly Property ForzaDatiColumn() As System.Data.DataColumn
            Get
                Return dcForzaDati
            End Get
        End Property
        
        Public ReadOnly Property TotImpDaVersColumn() As System.Data.DataColumn
            Get
                Return dcTotImpDaVers
            End Get
        End Property
        
        Public ReadOnly Property NumModSezI_13Column() As System.Data.DataColumn
            Get
                Return dcNumModSezI_13
            End Get
        End Property
        
        Public ReadOnly Property NumModSezI_4Column() As System.Data.DataColumn
            Get
                Return dcNumModSezI_4
            End Get
        End Property
        
        Public ReadOnly Property TotAmmReddColumn() As System.Data.DataColumn
            Get
                Return dcTotAmmRedd
            End Get
        End Property
        
        Public ReadOnly Property TotImpSosDovColumn() As System.Data.DataColumn
            Get
                Return dcTotImpSosDov
            End Get
        End Property
        
        Public ReadOnly Property TotRataII_2Column() As System.Data.DataColumn
            Get
                Return dcTotRataII_2
            End Get
        End Property
        
        Public ReadOnly Property TotRataIII_2Column() As System.Data.DataColumn
            Get
                Return dcTotRataIII_2
            End Get
        End Property
        
        Public ReadOnly Property TotImpSostDaVersColumn() As System.Data.DataColumn
            Get
                Return dcTotImpSostDaVers
            End Get
        End Property
        
        Public ReadOnly Property TotRataII_2_2Column() As System.Data.DataColumn
            Get
                Return dcTotRataII_2_2
            End Get
        End Property
        
        Public ReadOnly Property TotRataIII_2_2Column() As System.Data.DataColumn
            Get
                Return dcTotRataIII_2_2
            End Get
        End Property
        
        Public ReadOnly Property TotImpSostDaVers_2Column() As System.Data.DataColumn
            Get
                Return dcTotImpSostDaVers_2
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property
        
#End Region

#Region "TablePropreties"
        ''' <summary>
        ''' Count reads Rows.Count, so it includes rows marked Deleted, which stay in Rows until
        ''' AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder makes each row a _760_062Row. An index below 0,
        ''' or at or above Count, throws IndexOutOfRangeException; for example, Item(3) on a table
        ''' of three rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_062Row
            Get
                Return CType(Rows.Item(index), _760_062Row)
            End Get
        End Property
#End Region

        ''' <summary>
        ''' Like the data set's Clone, this copies structure and no rows. InitVars then makes the
        ''' copy's column fields refer to the copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_062DataTable = CType(MyBase.Clone, _760_062DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow builds a detached row through NewRowFromBuilder, so the cast cannot fail. The row
        ''' already carries defaults and its next Sys_Identity number, but it is not in Rows until
        ''' Add_760_062Row is called.
        ''' </summary>
        Public Function New_760_062Row() As _760_062Row
            Return CType(Me.NewRow, _760_062Row)
        End Function
        
        ''' <summary>
        ''' Rows.Remove takes the row out at once and leaves it Detached. Unlike row.Delete, it
        ''' leaves no Deleted row for GetChanges or a later update to see. A row that is not in this
        ''' table makes Remove throw IndexOutOfRangeException.
        ''' </summary>
        Public Sub Remove_760_062Row(ByVal row As _760_062Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' While constraints are enforced, Rows.Add checks the row against the unique key and the
        ''' non-null columns and throws ConstraintException or NoNullAllowedException. A row that
        ''' already belongs to a table throws ArgumentException.
        ''' </summary>
        Public Sub Add_760_062Row(ByVal row As _760_062Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The enumerator yields the rows as Object, each one a _760_062Row. Adding or removing
        ''' rows during the For Each makes the next step throw InvalidOperationException.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this every time it builds a row, whether through New_760_062Row, Merge
        ''' or loaded data. Every row in Rows is therefore a _760_062Row, which the casts in Item
        ''' and FindByKey rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_062Row(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row class to DataTable, so that it matches the type NewRowFromBuilder
        ''' creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_062Row)
        End Function
        
        ''' <summary>
        ''' Find searches the primary key that InitClass sets, with values in the order ChiavePadre,
        ''' ChiaveCustom, Sys_NumArc, and returns Nothing when no row matches. For example,
        ''' FindByKey("A1", "B2", "001") returns the row whose three key columns hold those values.
        ''' If the table has no primary key, Find throws MissingPrimaryKeyException.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_062Row
            Return CType(Me.Rows.Find(New Object(){ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_062Row)
        End Function
        
        
        
    End Class            
    

    ''' <summary>
    ''' In the typed row, each property ties one column to a base row helper, passing the column's
    ''' current value and its name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_062Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' This field is separate from the data set's field of the same name. It is set once in the
        ''' constructor, and every property goes through it to reach the table's column fields.
        ''' </summary>
        Private dt760_062 As _760_062DataTable
        Friend Sub New(rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The row keeps bridator owning typed table so the properties can reach bridator column fields.
            ' This assumes the builder comes from a _760_062DataTable.
            dt760_062 = CType(MyBase.Table, _760_062DataTable)
        End Sub
        
        
        ''' <summary>
        ''' Me(column) reads the row's current value before GetFieldString receives it. Reading any
        ''' property of a row marked Deleted therefore throws DeletedRowInaccessibleException.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt760_062.FLAGColumn), dt760_062.FLAGColumn.ColumnName)
            End Get
            Set(value As String)
                ' The setter hands SetField the current value, the new value and the column name,
                ' and SetField decides what is stored. Every other setter in the class follows the
                ' same pattern.
                Me.SetField(Me(dt760_062.FLAGColumn), value, dt760_062.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_062.DatVarColumn), dt760_062.DatVarColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt760_062.DatVarColumn), value, dt760_062.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_062.OraVarColumn), dt760_062.OraVarColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt760_062.OraVarColumn), value, dt760_062.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt760_062.FlagEditColumn), dt760_062.FlagEditColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt760_062.FlagEditColumn), value, dt760_062.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' ChiavePadre is the first key column. Once a write reaches the column of a row already in
        ''' the table, the unique key is checked again, and a triple another row already holds
        ''' throws ConstraintException while constraints are enforced.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(dt760_062.ChiavePadreColumn), dt760_062.ChiavePadreColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt760_062.ChiavePadreColumn), value, dt760_062.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_062.ChiaveCustomColumn), dt760_062.ChiaveCustomColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt760_062.ChiaveCustomColumn), value, dt760_062.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_M() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_062.Calc_MColumn), dt760_062.Calc_MColumn.ColumnName)
            End Get
            Set(value As Int16)
                ' The check is a substring test on the text of the value, so only 0 and 1 pass.
                ' For example, 2 gives "2" and 10 gives "10", and neither appears in "0|1". A
                ' rejected value shows a modal message box and raises no exception. The column
                ' keeps bridator previous value.
                If Not ("0|1".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_M della tabella 760_062", value.ToString))
                Else
                    Me.SetField(Me(dt760_062.Calc_MColumn), value, dt760_062.Calc_MColumn.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' TotImp and TotImp(False) call GetFieldlong with the same arguments, so they return the
        ''' same value. Only the overload lets a caller pass True for bolNegative.
        ''' </summary>
        Public Property TotImp() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.TotImpColumn), dt760_062.TotImpColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(dt760_062.TotImpColumn), value, dt760_062.TotImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotImp(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.TotImpColumn), dt760_062.TotImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M5c1() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.M5c1Column), dt760_062.M5c1Column.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(dt760_062.M5c1Column), value, dt760_062.M5c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M5c1(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.M5c1Column), dt760_062.M5c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M5c2() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.M5c2Column), dt760_062.M5c2Column.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(dt760_062.M5c2Column), value, dt760_062.M5c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M5c2(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.M5c2Column), dt760_062.M5c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' With Option Strict Off, a caller's Integer is narrowed to Int16 on the way in, so
        ''' assigning 40000 throws OverflowException before SetField runs. Unlike Calc_M, no set of
        ''' allowed values is checked here.
        ''' </summary>
        Public Property NumModSezII() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_062.NumModSezIIColumn), dt760_062.NumModSezIIColumn.ColumnName)
            End Get
            Set(value As Int16)
                Me.SetField(Me(dt760_062.NumModSezIIColumn), value, dt760_062.NumModSezIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property TotImposta() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.TotImpostaColumn), dt760_062.TotImpostaColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(dt760_062.TotImpostaColumn), value, dt760_062.TotImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotImposta(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.TotImpostaColumn), dt760_062.TotImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotImpEst() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.TotImpEstColumn), dt760_062.TotImpEstColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(dt760_062.TotImpEstColumn), value, dt760_062.TotImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotImpEst(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.TotImpEstColumn), dt760_062.TotImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotImpDov() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.TotImpDovColumn), dt760_062.TotImpDovColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(dt760_062.TotImpDovColumn), value, dt760_062.TotImpDovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotImpDov(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.TotImpDovColumn), dt760_062.TotImpDovColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M10EccPre() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.M10EccPreColumn), dt760_062.M10EccPreColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(dt760_062.M10EccPreColumn), value, dt760_062.M10EccPreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M10EccPre(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.M10EccPreColumn), dt760_062.M10EccPreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M10EccComp() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.M10EccCompColumn), dt760_062.M10EccCompColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(dt760_062.M10EccCompColumn), value, dt760_062.M10EccCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M10EccComp(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.M10EccCompColumn), dt760_062.M10EccCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Decimal properties go through GetFieldDec with the same bolNegative switch, and the
        ''' parameterless form always passes False.
        ''' </summary>
        Public Property M10IAccDov() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_062.M10IAccDovColumn), dt760_062.M10IAccDovColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt760_062.M10IAccDovColumn), value, dt760_062.M10IAccDovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M10IAccDov(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_062.M10IAccDovColumn), dt760_062.M10IAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M10IAccVer() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_062.M10IAccVerColumn), dt760_062.M10IAccVerColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt760_062.M10IAccVerColumn), value, dt760_062.M10IAccVerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M10IAccVer(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_062.M10IAccVerColumn), dt760_062.M10IAccVerColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M10IIAccDov() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_062.M10IIAccDovColumn), dt760_062.M10IIAccDovColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt760_062.M10IIAccDovColumn), value, dt760_062.M10IIAccDovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M10IIAccDov(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_062.M10IIAccDovColumn), dt760_062.M10IIAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M10IIAccVer() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_062.M10IIAccVerColumn), dt760_062.M10IIAccVerColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt760_062.M10IIAccVerColumn), value, dt760_062.M10IIAccVerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M10IIAccVer(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_062.M10IIAccVerColumn), dt760_062.M10IIAccVerColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' M10AccVer is Int64, while M10IAccVer and M10IIAccVer above it are Decimal. A fractional
        ''' value assigned here is rounded half to even on conversion: 7.5 becomes 8 and 6.5 becomes
        ''' 6.
        ''' </summary>
        Public Property M10AccVer() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.M10AccVerColumn), dt760_062.M10AccVerColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(dt760_062.M10AccVerColumn), value, dt760_062.M10AccVerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M10AccVer(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.M10AccVerColumn), dt760_062.M10AccVerColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M10ImpVer() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.M10ImpVerColumn), dt760_062.M10ImpVerColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(dt760_062.M10ImpVerColumn), value, dt760_062.M10ImpVerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M10ImpVer(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.M10ImpVerColumn), dt760_062.M10ImpVerColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M10ImpCre() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.M10ImpCreColumn), dt760_062.M10ImpCreColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(dt760_062.M10ImpCreColumn), value, dt760_062.M10ImpCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M10ImpCre(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.M10ImpCreColumn), dt760_062.M10ImpCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumModSezIII() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_062.NumModSezIIIColumn), dt760_062.NumModSezIIIColumn.ColumnName)
            End Get
            Set(value As Int16)
                Me.SetField(Me(dt760_062.NumModSezIIIColumn), value, dt760_062.NumModSezIIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property TotValRiv() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.TotValRivColumn), dt760_062.TotValRivColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(dt760_062.TotValRivColumn), value, dt760_062.TotValRivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotValRiv(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.TotValRivColumn), dt760_062.TotValRivColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The ForzaDati column allows one character, so a longer string is rejected once it
        ''' reaches the column.
        ''' </summary>
        Public Property ForzaDati() As String
            Get
                Return Me.GetFieldString(Me(dt760_062.ForzaDatiColumn), dt760_062.ForzaDatiColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt760_062.ForzaDatiColumn), value, dt760_062.ForzaDatiColumn.ColumnName)
            End Set
        End Property
        
        Public Property TotImpDaVers() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.TotImpDaVersColumn), dt760_062.TotImpDaVersColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(dt760_062.TotImpDaVersColumn), value, dt760_062.TotImpDaVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotImpDaVers(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.TotImpDaVersColumn), dt760_062.TotImpDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumModSezI_13() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_062.NumModSezI_13Column), dt760_062.NumModSezI_13Column.ColumnName)
            End Get
            Set(value As Int16)
                Me.SetField(Me(dt760_062.NumModSezI_13Column), value, dt760_062.NumModSezI_13Column.ColumnName)
            End Set
        End Property
        
        Public Property NumModSezI_4() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_062.NumModSezI_4Column), dt760_062.NumModSezI_4Column.ColumnName)
            End Get
            Set(value As Int16)
                Me.SetField(Me(dt760_062.NumModSezI_4Column), value, dt760_062.NumModSezI_4Column.ColumnName)
            End Set
        End Property
        
        Public Property TotAmmRedd() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.TotAmmReddColumn), dt760_062.TotAmmReddColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(dt760_062.TotAmmReddColumn), value, dt760_062.TotAmmReddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotAmmRedd(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.TotAmmReddColumn), dt760_062.TotAmmReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotImpSosDov() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.TotImpSosDovColumn), dt760_062.TotImpSosDovColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(dt760_062.TotImpSosDovColumn), value, dt760_062.TotImpSosDovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotImpSosDov(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_062.TotImpSosDovColumn), dt760_062.TotImpSosDovColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRataII_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_062.TotRataII_2Column), dt760_062.TotRataII_2Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt760_062.TotRataII_2Column), value, dt760_062.TotRataII_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRataII_2(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_062.TotRataII_2Column), dt760_062.TotRataII_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRataIII_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_062.TotRataIII_2Column), dt760_062.TotRataIII_2Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt760_062.TotRataIII_2Column), value, dt760_062.TotRataIII_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRataIII_2(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_062.TotRataIII_2Column), dt760_062.TotRataIII_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotImpSostDaVers is Decimal, unlike the Int64 TotImpDaVers above it. It is read through
        ''' GetFieldDec, and assigning it to a Long variable narrows it to a whole number.
        ''' </summary>
        Public Property TotImpSostDaVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_062.TotImpSostDaVersColumn), dt760_062.TotImpSostDaVersColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt760_062.TotImpSostDaVersColumn), value, dt760_062.TotImpSostDaVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotImpSostDaVers(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_062.TotImpSostDaVersColumn), dt760_062.TotImpSostDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRataII_2_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_062.TotRataII_2_2Column), dt760_062.TotRataII_2_2Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt760_062.TotRataII_2_2Column), value, dt760_062.TotRataII_2_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRataII_2_2(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_062.TotRataII_2_2Column), dt760_062.TotRataII_2_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRataIII_2_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_062.TotRataIII_2_2Column), dt760_062.TotRataIII_2_2Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt760_062.TotRataIII_2_2Column), value, dt760_062.TotRataIII_2_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRataIII_2_2(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_062.TotRataIII_2_2Column), dt760_062.TotRataIII_2_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotImpSostDaVers_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_062.TotImpSostDaVers_2Column), dt760_062.TotImpSostDaVers_2Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt760_062.TotImpSostDaVers_2Column), value, dt760_062.TotImpSostDaVers_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotImpSostDaVers_2(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_062.TotImpSostDaVers_2Column), dt760_062.TotImpSostDaVers_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the third key column and holds at most three characters. A four-character
        ''' value is rejected by the column, and a write that repeats another row's key triple
        ''' throws ConstraintException while constraints are enforced.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_062.Sys_NumArcColumn), dt760_062.Sys_NumArcColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt760_062.Sys_NumArcColumn), value, dt760_062.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity starts out with the number from the table's counter, and assigning it here
        ''' replaces that number. The column carries no unique constraint, so two rows can end up
        ''' with the same value.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_062.Sys_IdentityColumn), dt760_062.Sys_IdentityColumn.ColumnName)
            End Get
            Set(value As Integer)
                Me.SetField(Me(dt760_062.Sys_IdentityColumn), value, dt760_062.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic must be given a value through this setter, or by other means, before the row
        ''' is added, because its column refuses DBNull and has no default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_062.Sys_NumDicColumn), dt760_062.Sys_NumDicColumn.ColumnName)
            End Get
            Set(value As Integer)
                Me.SetField(Me(dt760_062.Sys_NumDicColumn), value, dt760_062.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class            
            
End Class
