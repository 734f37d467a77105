' Defines a serializable typed DataSet that holds one table named "760_106", along with the typed
' table and row classes for it. A new instance builds the table and its columns in InitClass. A
' deserialized instance rebuilds them from the stored XML schema, merges that schema in, and
' rebinds its cached table and column fields by name through the InitVars methods. The table class
' keeps each DataColumn in a field, enforces one unique key over ChiavePadre, ChiaveCustom and
' Sys_NumArc, and creates rows of the typed row class. Each row property reads or writes its cell
' through the DataRowBase helpers using those cached columns, so the fields must be bound before
' any row is touched.
Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Serializable lets a formatter use the protected serialization constructor below, and
''' DebuggerStepThrough makes the debugger step over these members rather than into them.
''' </summary>
<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_106
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    ''' <summary>
    ''' Cached reference to the typed table, set by InitClass for a new instance or by InitVars
    ''' after deserialization or cloning. It stays Nothing when a deserialized schema has no table
    ''' named "760_106".
    ''' </summary>
    Private dt760_106 As _760_106DataTable
    
    ''' <summary>
    ''' Builds the schema from nothing. The base constructor runs first, so InitClass adds the table
    ''' to a collection that already exists.
    ''' </summary>
    Public Sub New()
        MyBase.New
        
        Me.InitClass
    End Sub
    
    ''' <summary>
    ''' Serialization path: the formatter calls this, and the stored schema, when present, decides
    ''' which tables and columns exist before any data is loaded.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New
        
        ' The "XmlSchema" entry must be present in info, or GetValue throws. A stored null becomes
        ' Nothing here and falls through to InitClass.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Not (strSchema) Is Nothing) Then 
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ' The schema is parsed into a scratch DataSet first, so its tables can be inspected
            ' and adopted selectively instead of loading straight into this instance.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added only if the schema names it. It is built with the
            ' table-copy constructor, which copies only the name, so it starts with no columns;
            ' the Merge below supplies them.
            If (Not (ds.Tables("760_106")) Is Nothing) Then 
                Me.Tables.Add(New _760_106DataTable(ds.Tables("760_106")))
            End If
            ' Name and constraint enforcement come from the stored schema rather than the
            ' InitClass defaults, so a stored EnforceConstraints of False is kept.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge matches tables by name, so the columns and constraints for "760_106" are added
            ' to the typed instance created above, not to a new plain DataTable.
            ' MissingSchemaAction.Add also brings in any other table the schema holds.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' This has to follow the Merge, because only now do the columns exist for the typed
            ' table to bind by name.
            Me.InitVars
        Else 
            ' No schema was stored, so the default table and columns are built exactly as in the
            ' parameterless constructor.
            Me.InitClass
        End If
        ' Loads the serialized data into the tables set up above, so it has to come last;
        ' without the table and bridator columns in place the data would have nowhere to go.
        Me.GetSerializationData(info, context)
    End Sub
    
    ''' <summary>
    ''' Rebinds the cached table field, and through it the column fields, by name. Whatever sits
    ''' under "760_106" must be a _760_106DataTable, or the CType throws.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_106 = CType(Me.Tables("760_106"),_760_106DataTable)
        ' A missing table leaves the field Nothing; the column rebinding is skipped, and _760_106
        ' then returns Nothing.
        If (Not (Me.dt760_106) Is Nothing) Then 
            Me.dt760_106.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Used only for fresh instances. With EnforceConstraints True, the unique key declared in the
    ''' table's InitClass is checked on every row add and every key change.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_106"
        Me.EnforceConstraints = true
        Me.dt760_106 = New _760_106DataTable
        Me.Tables.Add(Me.dt760_106)
    End Sub
    
    ''' <summary>
    ''' Returning False tells serializers that follow the ShouldSerialize pattern not to write
    ''' the Tables collection on bridator own; the constructors create the table themselves.
    ''' ShouldSerializeRelations below does the same for relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype; with a single typed table,
    ''' only GetType(_760_106DataTable) can match.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim t As System.Data.DataTable
        For Each t In Me.Tables
            ' Object.Equals on the two Type objects is an exact match, so a table of a type
            ' derived from objtype does not match.
            If object.Equals(t.GetType,objtype) Then
                ' The cast assumes objtype derives from DataTableBase; a match on any other table
                ' type would fail here.
                Return CType(t,Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        
        Next
        ' Reached when no table matches, including when Tables is empty.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Typed access to the single table; it returns whatever InitClass or InitVars last stored,
    ''' which may be Nothing after deserializing a schema without it.
    ''' </summary>
    Public ReadOnly Property _760_106() As _760_106DataTable
        Get
            Return Me.dt760_106
        End Get
    End Property
    
    ''' <summary>
    ''' MyBase.Clone copies the schema into a new instance of this class but carries no rows.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_106 = CType(MyBase.Clone,ds760_106)
        ' The cloned tables are not the ones InitClass cached in the clone, so InitVars rebinds
        ' the table and column fields to the clone's own tables; without it, _760_106 on the clone
        ' would point elsewhere.
        cln.InitVars
        Return cln
    End Function
    
    ''' <summary>
    ''' Typed table for "760_106". It keeps one field per column for direct access, and bridator
    ''' primary key (ChiavePadre, ChiaveCustom, Sys_NumArc) backs FindByKey.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_106DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' One cached DataColumn per column. InitClass sets them when the table builds its own
        ''' columns, and InitVars sets them when the columns arrive from a schema or a clone; every
        ''' typed row accessor goes through these fields.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        
        Private dcDatVar As System.Data.DataColumn
        
        Private dcOraVar As System.Data.DataColumn
        
        Private dcFlagEdit As System.Data.DataColumn
        
        Private dcChiavePadre As System.Data.DataColumn
        
        Private dcChiaveCustom As System.Data.DataColumn
        
        Private dcIVAFETotImpDov As System.Data.DataColumn
        
        Private dcIVAFEEccDicPrec As System.Data.DataColumn
        
        Private dcIVAFEEccCompF24 As System.Data.DataColumn
        
        Private dcIVAFEAccVers As System.Data.DataColumn
        
        Private dcIVAFEImpDeb As System.Data.DataColumn
        
        Private dcIVAFEImpCred As System.Data.DataColumn
        
        Private dcIVAFEIAccDov As System.Data.DataColumn
        
        Private dcIVAFEIAccVer As System.Data.DataColumn
        
        Private dcIVAFEIIAccDov As System.Data.DataColumn
        
        Private dcIVAFEIIAccVer As System.Data.DataColumn
        
        Private dcIVIETotImpDov As System.Data.DataColumn
        
        Private dcIVIEEccDicPrec As System.Data.DataColumn
        
        Private dcIVIEEccCompF24 As System.Data.DataColumn
        
        Private dcIVIEAccVers As System.Data.DataColumn
        
        Private dcIVIEImpDeb As System.Data.DataColumn
        
        Private dcIVIEImpCred As System.Data.DataColumn
        
        Private dcIVIEIAccDov As System.Data.DataColumn
        
        Private dcIVIEIAccVer As System.Data.DataColumn
        
        Private dcIVIEIIAccDov As System.Data.DataColumn
        
        Private dcIVIEIIAccVer As System.Data.DataColumn
        
        Private dcNumModInsW As System.Data.DataColumn
        
        Private dcForzaDati As System.Data.DataColumn
        
        ''' <summary>
        ''' Third part of the unique key, with at most three characters, although, unlike the other
        ''' two key columns, it carries no "PK" extended property.
        ''' </summary>
        Private dcSys_NumArc As System.Data.DataColumn
        
        Private dcSys_Identity As System.Data.DataColumn
        
        Private dcSys_NumDic As System.Data.DataColumn
        
        ''' <summary>
        ''' Friend, so only code in this assembly creates the table this way. Columns are built
        ''' first; the DataTableBase settings that follow are the same as in the other constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_106")
            Me.InitClass
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        
        ''' <summary>
        ''' Copies only the table name from the given table, not its columns or rows. Callers must
        ''' add the columns and then call InitVars, as the DataSet's serialization constructor does
        ''' through Merge.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        
        ''' <summary>
        ''' Looks up each column by name and stores it in its field, without creating anything.
        ''' </summary>
        Friend Sub InitVars()
            ' The DataColumnCollection indexer returns Nothing for an unknown name, so a column
            ' absent from the schema leaves its field Nothing, and the matching row property then
            ' fails when used.
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadre = Me.Columns("ChiavePadre")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcIVAFETotImpDov = Me.Columns("IVAFETotImpDov")
            Me.dcIVAFEEccDicPrec = Me.Columns("IVAFEEccDicPrec")
            Me.dcIVAFEEccCompF24 = Me.Columns("IVAFEEccCompF24")
            Me.dcIVAFEAccVers = Me.Columns("IVAFEAccVers")
            Me.dcIVAFEImpDeb = Me.Columns("IVAFEImpDeb")
            Me.dcIVAFEImpCred = Me.Columns("IVAFEImpCred")
            Me.dcIVAFEIAccDov = Me.Columns("IVAFEIAccDov")
            Me.dcIVAFEIAccVer = Me.Columns("IVAFEIAccVer")
            Me.dcIVAFEIIAccDov = Me.Columns("IVAFEIIAccDov")
            Me.dcIVAFEIIAccVer = Me.Columns("IVAFEIIAccVer")
            Me.dcIVIETotImpDov = Me.Columns("IVIETotImpDov")
            Me.dcIVIEEccDicPrec = Me.Columns("IVIEEccDicPrec")
            Me.dcIVIEEccCompF24 = Me.Columns("IVIEEccCompF24")
            Me.dcIVIEAccVers = Me.Columns("IVIEAccVers")
            Me.dcIVIEImpDeb = Me.Columns("IVIEImpDeb")
            Me.dcIVIEImpCred = Me.Columns("IVIEImpCred")
            Me.dcIVIEIAccDov = Me.Columns("IVIEIAccDov")
            Me.dcIVIEIAccVer = Me.Columns("IVIEIAccVer")
            Me.dcIVIEIIAccDov = Me.Columns("IVIEIIAccDov")
            Me.dcIVIEIIAccVer = Me.Columns("IVIEIIAccVer")
            Me.dcNumModInsW = Me.Columns("NumModInsW")
            Me.dcForzaDati = Me.Columns("ForzaDati")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub
        
        ''' <summary>
        ''' Declares all 31 columns; their Columns.Add order fixes the ordinals, from FLAG at 0 to
        ''' Sys_NumDic at 30. MappingType.Element writes each one as a child element in XML output.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' String columns with a MaxLength reject longer values: assigning "AB" to FLAG throws,
            ' while "A" is accepted.
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' DatVar and OraVar are fixed to six and four characters; they are stored as plain
            ' strings, with no date or time type.
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only metadata stored on the column, and ADO.NET does not act on
            ' it; the real key is the UniqueConstraint added at the end.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcChiaveCustom)
            ' The total and balance columns in each block are Long, while the four I/II columns in
            ' each block are Decimal, so the row accessors use GetFieldlong and GetFieldDec
            ' respectively.
            Me.dcIVAFETotImpDov = New System.Data.DataColumn("IVAFETotImpDov", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIVAFETotImpDov)
            Me.dcIVAFEEccDicPrec = New System.Data.DataColumn("IVAFEEccDicPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIVAFEEccDicPrec)
            Me.dcIVAFEEccCompF24 = New System.Data.DataColumn("IVAFEEccCompF24", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIVAFEEccCompF24)
            Me.dcIVAFEAccVers = New System.Data.DataColumn("IVAFEAccVers", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIVAFEAccVers)
            Me.dcIVAFEImpDeb = New System.Data.DataColumn("IVAFEImpDeb", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIVAFEImpDeb)
            Me.dcIVAFEImpCred = New System.Data.DataColumn("IVAFEImpCred", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIVAFEImpCred)
            Me.dcIVAFEIAccDov = New System.Data.DataColumn("IVAFEIAccDov", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIVAFEIAccDov)
            Me.dcIVAFEIAccVer = New System.Data.DataColumn("IVAFEIAccVer", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIVAFEIAccVer)
            Me.dcIVAFEIIAccDov = New System.Data.DataColumn("IVAFEIIAccDov", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIVAFEIIAccDov)
            Me.dcIVAFEIIAccVer = New System.Data.DataColumn("IVAFEIIAccVer", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIVAFEIIAccVer)
            ' The IVIE block repeats the IVAFE block column for column, with the same types in the
            ' same order.
            Me.dcIVIETotImpDov = New System.Data.DataColumn("IVIETotImpDov", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIVIETotImpDov)
            Me.dcIVIEEccDicPrec = New System.Data.DataColumn("IVIEEccDicPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIVIEEccDicPrec)
            Me.dcIVIEEccCompF24 = New System.Data.DataColumn("IVIEEccCompF24", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIVIEEccCompF24)
            Me.dcIVIEAccVers = New System.Data.DataColumn("IVIEAccVers", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIVIEAccVers)
            Me.dcIVIEImpDeb = New System.Data.DataColumn("IVIEImpDeb", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIVIEImpDeb)
            Me.dcIVIEImpCred = New System.Data.DataColumn("IVIEImpCred", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIVIEImpCred)
            Me.dcIVIEIAccDov = New System.Data.DataColumn("IVIEIAccDov", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIVIEIAccDov)
            Me.dcIVIEIAccVer = New System.Data.DataColumn("IVIEIAccVer", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIVIEIAccVer)
            Me.dcIVIEIIAccDov = New System.Data.DataColumn("IVIEIIAccDov", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIVIEIIAccDov)
            Me.dcIVIEIIAccVer = New System.Data.DataColumn("IVIEIIAccVer", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIVIEIIAccVer)
            ' NumModInsW is the only Short column, and its row accessor has no bolNegative
            ' overload.
            Me.dcNumModInsW = New System.Data.DataColumn("NumModInsW", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumModInsW)
            Me.dcForzaDati = New System.Data.DataColumn("ForzaDati", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcForzaDati.MaxLength = 1
            Me.Columns.Add(Me.dcForzaDati)
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Non-nullable, but every new row gets the next auto-increment value, so callers never
            ' need to set it.
            Me.dcSys_Identity.AllowDBNull = false
            ' Each table instance numbers bridator own new rows 1, 2, 3 and so on. Sys_Identity is
            ' not part of the unique key, so FindByKey never uses it.
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Non-nullable with no default or auto-increment, so a row added while Sys_NumDic is
            ' still DBNull is rejected by Rows.Add.
            Me.dcSys_NumDic.AllowDBNull = false
            Me.Columns.Add(Me.dcSys_NumDic)
            ' Passing True makes this constraint the table's PrimaryKey, which also makes the
            ' three columns non-nullable and lets Rows.Find work. Adding ("0001","A1","001") twice
            ' raises a ConstraintException on the second add, while ("0001","A1","002") is
            ' accepted.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_106", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, true))
        End Sub
        
        ''' <summary>
        ''' Each column property returns the cached field as it stands, so it returns Nothing until
        ''' InitClass or InitVars has run.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property IVAFETotImpDovColumn() As System.Data.DataColumn
            Get
                Return Me.dcIVAFETotImpDov
            End Get
        End Property
        
        Public ReadOnly Property IVAFEEccDicPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcIVAFEEccDicPrec
            End Get
        End Property
        
        Public ReadOnly Property IVAFEEccCompF24Column() As System.Data.DataColumn
            Get
                Return Me.dcIVAFEEccCompF24
            End Get
        End Property
        
        Public ReadOnly Property IVAFEAccVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcIVAFEAccVers
            End Get
        End Property
        
        Public ReadOnly Property IVAFEImpDebColumn() As System.Data.DataColumn
            Get
                Return Me.dcIVAFEImpDeb
            End Get
        End Property
        
        Public ReadOnly Property IVAFEImpCredColumn() As System.Data.DataColumn
            Get
                Return Me.dcIVAFEImpCred
            End Get
        End Property
        
        Public ReadOnly Property IVAFEIAccDovColumn() As System.Data.DataColumn
            Get
                Return Me.dcIVAFEIAccDov
            End Get
        End Property
        
        Public ReadOnly Property IVAFEIAccVerColumn() As System.Data.DataColumn
            Get
                Return Me.dcIVAFEIAccVer
            End Get
        End Property
        
        Public ReadOnly Property IVAFEIIAccDovColumn() As System.Data.DataColumn
            Get
                Return Me.dcIVAFEIIAccDov
            End Get
        End Property
        
        Public ReadOnly Property IVAFEIIAccVerColumn() As System.Data.DataColumn
            Get
                Return Me.dcIVAFEIIAccVer
            End Get
        End Property
        
        Public ReadOnly Property IVIETotImpDovColumn() As System.Data.DataColumn
            Get
                Return Me.dcIVIETotImpDov
            End Get
        End Property
        
        Public ReadOnly Property IVIEEccDicPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcIVIEEccDicPrec
            End Get
        End Property
        
        Public ReadOnly Property IVIEEccCompF24Column() As System.Data.DataColumn
            Get
                Return Me.dcIVIEEccCompF24
            End Get
        End Property
        
        Public ReadOnly Property IVIEAccVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcIVIEAccVers
            End Get
        End Property
        
        Public ReadOnly Property IVIEImpDebColumn() As System.Data.DataColumn
            Get
                Return Me.dcIVIEImpDeb
            End Get
        End Property
        
        Public ReadOnly Property IVIEImpCredColumn() As System.Data.DataColumn
            Get
                Return Me.dcIVIEImpCred
            End Get
        End Property
        
        Public ReadOnly Property IVIEIAccDovColumn() As System.Data.DataColumn
            Get
                Return Me.dcIVIEIAccDov
            End Get
        End Property
        
        Public ReadOnly Property IVIEIAccVerColumn() As System.Data.DataColumn
            Get
                Return Me.dcIVIEIAccVer
            End Get
        End Property
        
        Public ReadOnly Property IVIEIIAccDovColumn() As System.Data.DataColumn
            Get
                Return Me.dcIVIEIIAccDov
            End Get
        End Property
        
        Public ReadOnly Property IVIEIIAccVerColumn() As System.Data.DataColumn
            Get
                Return Me.dcIVIEIIAccVer
            End Get
        End Property
        
        Public ReadOnly Property NumModInsWColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumModInsW
            End Get
        End Property
        
        Public ReadOnly Property ForzaDatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcForzaDati
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        ''' <summary>
        ''' Exposes the auto-increment column so callers can read the seed or step or look up the
        ''' value a new row received.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        ''' <summary>
        ''' Delegates to Rows.Count, so it counts rows in every state, including rows marked Deleted
        ''' but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default property, so table(0) gives the first row already typed. An index outside 0 to
        ''' Count-1 throws from the Rows indexer.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_106Row
            Get
                ' The cast holds because NewRowFromBuilder creates every row in this table.
                Return CType(Me.Rows(index),_760_106Row)
            End Get
        End Property
        
        ''' <summary>
        ''' The base Clone copies the columns and constraints but no rows; InitVars then rebinds the
        ''' column fields to the clone's columns, so the clone's row accessors do not use this
        ''' table's columns.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_106DataTable = CType(MyBase.Clone,_760_106DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returns a detached row that already has the table's columns. It must be filled and
        ''' passed to Add_760_106Row before it belongs to Rows or counts toward the key check.
        ''' </summary>
        Public Function New_760_106Row() As _760_106Row
            Return CType(Me.NewRow,_760_106Row)
        End Function
        
        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it Deleted, so no Deleted row
        ''' remains to be reported as a change afterward.
        ''' </summary>
        Public Sub Remove_760_106Row(ByVal row As _760_106Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' The key constraint and the non-null rules for Sys_NumDic and the key columns are checked
        ''' here, so a failing row throws and is not added.
        ''' </summary>
        Public Sub Add_760_106Row(ByVal row As _760_106Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Lets For Each run over the table itself; items come back as Object and need casting to
        ''' _760_106Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator  Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' ADO.NET calls this for every row it creates, including in NewRow, merges and loads,
        ''' which is what makes all rows of this table _760_106Row instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_106Row(builder)
        End Function
        
        ''' <summary>
        ''' Tells DataTable which row class to use when it builds typed row arrays, for example for
        ''' Select results.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_106Row)
        End Function
        
        ''' <summary>
        ''' Looks up by the primary key built from the UniqueConstraint; the three values must
        ''' follow its column order, ChiavePadre, ChiaveCustom, Sys_NumArc.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_106Row
            ' Rows.Find returns Nothing when no row matches, and CType of Nothing stays Nothing,
            ' so callers must check the result. Values are compared as strings, so "001" and "1"
            ' are different keys.
            Return CType(Me.Rows.Find(New Object(2) {ChiavePadre, ChiaveCustom, Sys_NumArc}),_760_106Row)
        End Function
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_106Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' The owning table, cached so that every property reaches its column field without a cast.
        ''' </summary>
        Private dt760_106 As _760_106DataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table so each accessor reaches bridator column field directly. The
            ' cast holds only because rows are created by _760_106DataTable.NewRowFromBuilder.
            Me.dt760_106 = CType(Me.Table,_760_106DataTable)
        End Sub
        
        ''' <summary>
        ''' Every property follows the same pattern: the getter hands the raw cell and the column
        ''' name to a DataRowBase Get helper, and the setter hands the cell, the new value and the
        ''' name to SetField. Conversions and DBNull handling are left to those helpers.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' Me.Item(column) looks up the cell by DataColumn, so a column field left Nothing
                ' by InitVars makes this call fail.
                Return Me.GetFieldString(Me.Item(Me.dt760_106.FLAGColumn), Me.dt760_106.FLAGColumn.ColumnName)
            End Get
            Set
                ' Writing to a string column with a MaxLength, such as FLAG, is subject to that
                ' limit once the value reaches the column.
                Me.SetField(Me.Item(Me.dt760_106.FLAGColumn), value, Me.dt760_106.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_106.DatVarColumn), Me.dt760_106.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.DatVarColumn), value, Me.dt760_106.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_106.OraVarColumn), Me.dt760_106.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.OraVarColumn), value, Me.dt760_106.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_106.FlagEditColumn), Me.dt760_106.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.FlagEditColumn), value, Me.dt760_106.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' ChiavePadre is part of the unique key, so changing it on a row already in the table
        ''' re-checks the key and throws if another row has the same three values.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_106.ChiavePadreColumn), Me.dt760_106.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.ChiavePadreColumn), value, Me.dt760_106.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_106.ChiaveCustomColumn), Me.dt760_106.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.ChiaveCustomColumn), value, Me.dt760_106.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Long columns have two properties: this read-write one, whose getter passes False for the
        ''' flag, and a read-only overload that lets the caller choose the flag.
        ''' </summary>
        Public Property IVAFETotImpDov() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_106.IVAFETotImpDovColumn), Me.dt760_106.IVAFETotImpDovColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.IVAFETotImpDovColumn), value, Me.dt760_106.IVAFETotImpDovColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB tells the two IVAFETotImpDov properties apart by their parameter lists; this one only
        ''' reads, passing bolNegative straight to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property IVAFETotImpDov(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_106.IVAFETotImpDovColumn), Me.dt760_106.IVAFETotImpDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVAFEEccDicPrec() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_106.IVAFEEccDicPrecColumn), Me.dt760_106.IVAFEEccDicPrecColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.IVAFEEccDicPrecColumn), value, Me.dt760_106.IVAFEEccDicPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVAFEEccDicPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_106.IVAFEEccDicPrecColumn), Me.dt760_106.IVAFEEccDicPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVAFEEccCompF24() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_106.IVAFEEccCompF24Column), Me.dt760_106.IVAFEEccCompF24Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.IVAFEEccCompF24Column), value, Me.dt760_106.IVAFEEccCompF24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVAFEEccCompF24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_106.IVAFEEccCompF24Column), Me.dt760_106.IVAFEEccCompF24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVAFEAccVers() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_106.IVAFEAccVersColumn), Me.dt760_106.IVAFEAccVersColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.IVAFEAccVersColumn), value, Me.dt760_106.IVAFEAccVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVAFEAccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_106.IVAFEAccVersColumn), Me.dt760_106.IVAFEAccVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVAFEImpDeb() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_106.IVAFEImpDebColumn), Me.dt760_106.IVAFEImpDebColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.IVAFEImpDebColumn), value, Me.dt760_106.IVAFEImpDebColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVAFEImpDeb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_106.IVAFEImpDebColumn), Me.dt760_106.IVAFEImpDebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVAFEImpCred() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_106.IVAFEImpCredColumn), Me.dt760_106.IVAFEImpCredColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.IVAFEImpCredColumn), value, Me.dt760_106.IVAFEImpCredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVAFEImpCred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_106.IVAFEImpCredColumn), Me.dt760_106.IVAFEImpCredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal columns use the same pairing as the Long ones, with GetFieldDec and the same
        ''' fixed False flag in the plain getter.
        ''' </summary>
        Public Property IVAFEIAccDov() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_106.IVAFEIAccDovColumn), Me.dt760_106.IVAFEIAccDovColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.IVAFEIAccDovColumn), value, Me.dt760_106.IVAFEIAccDovColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVAFEIAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_106.IVAFEIAccDovColumn), Me.dt760_106.IVAFEIAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVAFEIAccVer() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_106.IVAFEIAccVerColumn), Me.dt760_106.IVAFEIAccVerColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.IVAFEIAccVerColumn), value, Me.dt760_106.IVAFEIAccVerColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVAFEIAccVer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_106.IVAFEIAccVerColumn), Me.dt760_106.IVAFEIAccVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVAFEIIAccDov() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_106.IVAFEIIAccDovColumn), Me.dt760_106.IVAFEIIAccDovColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.IVAFEIIAccDovColumn), value, Me.dt760_106.IVAFEIIAccDovColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVAFEIIAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_106.IVAFEIIAccDovColumn), Me.dt760_106.IVAFEIIAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVAFEIIAccVer() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_106.IVAFEIIAccVerColumn), Me.dt760_106.IVAFEIIAccVerColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.IVAFEIIAccVerColumn), value, Me.dt760_106.IVAFEIIAccVerColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVAFEIIAccVer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_106.IVAFEIIAccVerColumn), Me.dt760_106.IVAFEIIAccVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The IVIE properties mirror the IVAFE ones column for column, each with a plain
        ''' read-write property and a bolNegative read-only overload.
        ''' </summary>
        Public Property IVIETotImpDov() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_106.IVIETotImpDovColumn), Me.dt760_106.IVIETotImpDovColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.IVIETotImpDovColumn), value, Me.dt760_106.IVIETotImpDovColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVIETotImpDov(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_106.IVIETotImpDovColumn), Me.dt760_106.IVIETotImpDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVIEEccDicPrec() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_106.IVIEEccDicPrecColumn), Me.dt760_106.IVIEEccDicPrecColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.IVIEEccDicPrecColumn), value, Me.dt760_106.IVIEEccDicPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVIEEccDicPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_106.IVIEEccDicPrecColumn), Me.dt760_106.IVIEEccDicPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVIEEccCompF24() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_106.IVIEEccCompF24Column), Me.dt760_106.IVIEEccCompF24Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.IVIEEccCompF24Column), value, Me.dt760_106.IVIEEccCompF24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVIEEccCompF24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_106.IVIEEccCompF24Column), Me.dt760_106.IVIEEccCompF24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVIEAccVers() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_106.IVIEAccVersColumn), Me.dt760_106.IVIEAccVersColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.IVIEAccVersColumn), value, Me.dt760_106.IVIEAccVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVIEAccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_106.IVIEAccVersColumn), Me.dt760_106.IVIEAccVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVIEImpDeb() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_106.IVIEImpDebColumn), Me.dt760_106.IVIEImpDebColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.IVIEImpDebColumn), value, Me.dt760_106.IVIEImpDebColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVIEImpDeb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_106.IVIEImpDebColumn), Me.dt760_106.IVIEImpDebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVIEImpCred() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_106.IVIEImpCredColumn), Me.dt760_106.IVIEImpCredColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.IVIEImpCredColumn), value, Me.dt760_106.IVIEImpCredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVIEImpCred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_106.IVIEImpCredColumn), Me.dt760_106.IVIEImpCredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVIEIAccDov() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_106.IVIEIAccDovColumn), Me.dt760_106.IVIEIAccDovColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.IVIEIAccDovColumn), value, Me.dt760_106.IVIEIAccDovColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVIEIAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_106.IVIEIAccDovColumn), Me.dt760_106.IVIEIAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVIEIAccVer() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_106.IVIEIAccVerColumn), Me.dt760_106.IVIEIAccVerColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.IVIEIAccVerColumn), value, Me.dt760_106.IVIEIAccVerColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVIEIAccVer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_106.IVIEIAccVerColumn), Me.dt760_106.IVIEIAccVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVIEIIAccDov() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_106.IVIEIIAccDovColumn), Me.dt760_106.IVIEIIAccDovColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.IVIEIIAccDovColumn), value, Me.dt760_106.IVIEIIAccDovColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVIEIIAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_106.IVIEIIAccDovColumn), Me.dt760_106.IVIEIIAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVIEIIAccVer() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_106.IVIEIIAccVerColumn), Me.dt760_106.IVIEIIAccVerColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.IVIEIIAccVerColumn), value, Me.dt760_106.IVIEIIAccVerColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVIEIIAccVer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_106.IVIEIIAccVerColumn), Me.dt760_106.IVIEIIAccVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Short column read through GetFieldShort, which takes no flag, so there is no overload.
        ''' </summary>
        Public Property NumModInsW() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_106.NumModInsWColumn), Me.dt760_106.NumModInsWColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.NumModInsWColumn), value, Me.dt760_106.NumModInsWColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' ForzaDati holds at most one character, like FLAG and FlagEdit.
        ''' </summary>
        Public Property ForzaDati() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_106.ForzaDatiColumn), Me.dt760_106.ForzaDatiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.ForzaDatiColumn), value, Me.dt760_106.ForzaDatiColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Third key column: as with ChiavePadre, setting it on an attached row re-checks the
        ''' unique key.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_106.Sys_NumArcColumn), Me.dt760_106.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.Sys_NumArcColumn), value, Me.dt760_106.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Although auto-increment fills this value on new rows, the setter can overwrite it. No
        ''' uniqueness is enforced on it, so duplicate values are accepted.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt760_106.Sys_IdentityColumn), Me.dt760_106.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.Sys_IdentityColumn), value, Me.dt760_106.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The non-null column that callers must set before adding a row, since the table gives it
        ''' no value of its own.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt760_106.Sys_NumDicColumn), Me.dt760_106.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_106.Sys_NumDicColumn), value, Me.dt760_106.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
