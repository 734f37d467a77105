' Defines a typed DataSet that holds one table, "760_211", and exposes its rows through typed
' properties. The set builds that table in one of two ways: from scratch through its own
' InitClass, or from an XML schema carried in serialization data. In either case the table's
' column fields must be bound afterwards, either directly by InitClass or by InitVars once the
' columns exist. Rows are made with New_760_211Row, filled through the _760_211Row properties,
' then added with Add_760_211Row, which is when the five-column key and the non-null rules are
' checked; FindByKey looks rows up by that same key.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Collections
Imports System.ComponentModel

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_211
   Inherits DataSetBase
   
   ''' <summary>
   ''' Typed handle on the set's only table, read by the _760_211 property and set by InitClass or
   ''' InitVars.
   ''' </summary>
   Private dt760_211 As _760_211DataTable
   
   Public Sub New()
      InitClass
   End Sub
   
   Protected Sub New(info As SerializationInfo, context As StreamingContext)
      ' On this path the schema string is the only source of table structure; when it is absent
      ' the set falls back to building its own columns.
      Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))
      If Not (strSchema Is Nothing) Then
          Dim ds As DataSet = New DataSet()
          Dim schemaReader As Xml.XmlTextReader = New Xml.XmlTextReader(New IO.StringReader(strSchema))
          ' With no resolver, the reader does not fetch any external resources the schema text
          ' refers to.
          schemaReader.XmlResolver = Nothing
          ds.ReadXmlSchema(schemaReader)
          If (ds.Tables("760_211") IsNot Nothing) Then
               ' The new table takes only its name from the schema table, because this constructor
               ' skips InitClass; its columns arrive through the Merge below.
               Me.Tables.Add(New _760_211DataTable(ds.Tables("760_211")))
          End If
          Me.DataSetName = ds.DataSetName
          Me.EnforceConstraints = ds.EnforceConstraints          
          ' MissingSchemaAction.Add lets the merge create the columns the new table lacks, copying
          ' the schema's structure into it.
          Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
          ' Must follow the merge: before it the table has no columns, so every column field would
          ' be bound to Nothing.
          InitVars
      Else
          InitClass
      End If
      ' Runs in both branches after the table exists, so the serialized data has a structure to
      ' load into.
      Me.GetSerializationData(info, context)
    End Sub
   
   Friend Sub InitVars()
      ' The lookup is by name; if the table is missing, the field stays Nothing and the
      ' table-level InitVars is skipped.
      Me.dt760_211 = CType(Me.Tables("760_211"),_760_211DataTable)
      If (Not Me.dt760_211 Is Nothing) Then
         Me.dt760_211.InitVars
      End If
   End Sub
   
   Private Sub InitClass()
      Me.DataSetName = "ds760_211"
      Me.EnforceConstraints = true
      Me.dt760_211 = New _760_211DataTable()
      Me.Tables.Add(Me.dt760_211)
   End Sub
   
   ''' <summary>
   ''' Returning False keeps the Tables collection out of DataSet's own property serialization; the
   ''' constructors rebuild the table instead.
   ''' </summary>
   Protected Overrides Function ShouldSerializeTables () As Boolean
      Return False
   End Function
    
   ''' <summary>
   ''' Same reasoning for Relations; the shown code adds no relations.
   ''' </summary>
   Protected Overrides Function ShouldSerializeRelations () As Boolean
      Return False
   End Function
   
   ''' <summary>
   ''' Scans the tables in order and returns the first one whose runtime type equals objtype
   ''' exactly, so a table of a derived type does not match; returns Nothing when nothing matches.
   ''' Under Option Strict Off the match is converted to DataTableBase on return, which throws if
   ''' objtype does not derive from it.
   ''' </summary>
   Public Overloads Function GetTabellaByType(objtype as Type) As DataTableBase
      Dim dt as DataTable
      For Each dt In Me.Tables
          If dt.GetType = objtype Then
              Return dt
          End If
      Next
      Return Nothing
   End Function
   
   Public ReadOnly Property _760_211() As _760_211DataTable
      Get
         Return Me.dt760_211
      End Get
   End Property
   
   ''' <summary>
   ''' The clone has the structure but no rows. InitVars points the clone's field at bridator own table
   ''' rather than at this set's table.
   ''' </summary>
   Public Overrides Function Clone() As DataSet
      Dim dsClone As ds760_211 = CType(MyBase.Clone, ds760_211)
      dsClone.InitVars
      Return dsClone
   End Function
   
   <System.Diagnostics.DebuggerStepThrough()>  _
   Public Class _760_211DataTable
      Inherits DataTableBase
      Implements System.Collections.IEnumerable
      
      ''' <summary>
      ''' Column fields shared by InitClass, InitVars and the typed column accessors; the row
      ''' properties reach their columns only through these.
      ''' </summary>
      Private dcFLAG As DataColumn
      Private dcDatVar As DataColumn
      Private dcOraVar As DataColumn
      Private dcFlagEdit As DataColumn
      Private dcChiavePadreDic As DataColumn
      Private dcChiavePadreCustom As DataColumn
      Private dcChiaveCustom As DataColumn
      Private dcChiaveMov As DataColumn
      Private dcVoci As DataColumn
      Private dcImpIres As DataColumn
      Private dcImpIrap As DataColumn
      Private dcSys_NumArc As DataColumn
      Private dcSys_Identity As DataColumn
      Private dcSys_NumDic As DataColumn
      
      ''' <summary>
      ''' Builds the full column set first; the identifying properties set after it match those set
      ''' by the other constructor.
      ''' </summary>
      Friend Sub New()
         MyBase.New("760_211")
         InitClass
         Me.NomeDatabase = "TELROTRO-2023"
         Me.YearForDbUnico = "2023"
         Me.Schema = ""
         Me.OrdineAggiornamento = 0
         Me.ProgramNs = "lannodor"
      End Sub
      
      ''' <summary>
      ''' Copies only the name from table and creates no columns; a later merge adds them, after
      ''' which InitVars binds the fields.
      ''' </summary>
      Friend Sub New(table As DataTable)
         MyBase.New(table.TableName)
         Me.NomeDatabase = "TELROTRO-2023"
         Me.YearForDbUnico = "2023"
         Me.Schema = ""
         Me.OrdineAggiornamento = 0
         Me.ProgramNs = "lannodor"
      End Sub
      
      ''' <summary>
      ''' Column names must match those created in InitClass exactly. A missing column leaves bridator
      ''' field Nothing, and the row properties for it then fail.
      ''' </summary>
      Friend Sub InitVars()
         Me.dcFLAG = _
             Me.Columns("FLAG")
         Me.dcDatVar = _
             Me.Columns("DatVar")
         Me.dcOraVar = _
             Me.Columns("OraVar")
         Me.dcFlagEdit = _
             Me.Columns("FlagEdit")
         Me.dcChiavePadreDic = _
             Me.Columns("ChiavePadreDic")
         Me.dcChiavePadreCustom = _
             Me.Columns("ChiavePadreCustom")
         Me.dcChiaveCustom = _
             Me.Columns("ChiaveCustom")
         Me.dcChiaveMov = _
             Me.Columns("ChiaveMov")
         Me.dcVoci = _
             Me.Columns("Voci")
         Me.dcImpIres = _
             Me.Columns("ImpIres")
         Me.dcImpIrap = _
             Me.Columns("ImpIrap")
         Me.dcSys_NumArc = _
             Me.Columns("Sys_NumArc")
         Me.dcSys_Identity = _
             Me.Columns("Sys_Identity")
         Me.dcSys_NumDic = _
             Me.Columns("Sys_NumDic")
      End Sub
      
      ''' <summary>
      ''' MaxLength caps each string column, and assigning a longer string throws. The order of Add
      ''' calls fixes each column's ordinal position.
      ''' </summary>
      Private Sub InitClass()
         Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcFLAG.MaxLength = 1
         Me.Columns.Add(Me.dcFLAG)
         Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcDatVar.MaxLength = 6
         Me.Columns.Add(Me.dcDatVar)
         Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcOraVar.MaxLength = 4
         Me.Columns.Add(Me.dcOraVar)
         Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcFlagEdit.MaxLength = 1
         Me.Columns.Add(Me.dcFlagEdit)
         Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcChiavePadreDic.MaxLength = 4
         ' The PK extended property is only metadata on the column; the key that is actually
         ' enforced is the constraint added at the end of this method.
         Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
         Me.Columns.Add(Me.dcChiavePadreDic)
         Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcChiavePadreCustom.MaxLength = 3
         Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
         Me.Columns.Add(Me.dcChiavePadreCustom)
         Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcChiaveCustom.MaxLength = 3
         Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
         Me.Columns.Add(Me.dcChiaveCustom)
         Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcChiaveMov.MaxLength = 4
         Me.dcChiaveMov.ExtendedProperties.Add("PK", true)
         Me.Columns.Add(Me.dcChiaveMov)
         Me.dcVoci = New DataColumn("Voci", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcVoci.MaxLength = 60
         Me.Columns.Add(Me.dcVoci)
         Me.dcImpIres = New DataColumn("ImpIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
         Me.Columns.Add(Me.dcImpIres)
         Me.dcImpIrap = New DataColumn("ImpIrap", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
         Me.Columns.Add(Me.dcImpIrap)
         Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcSys_NumArc.MaxLength = 3
         Me.Columns.Add(Me.dcSys_NumArc)
         ' AllowDBNull False forbids null here; with seed 1 and step 1, each row created by NewRow
         ' takes the next number: 1, then 2, then 3.
         Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
         Me.dcSys_Identity.AllowDBNull = false
         Me.dcSys_Identity.AutoIncrement = true
         Me.dcSys_Identity.AutoIncrementSeed = 1
         Me.dcSys_Identity.AutoIncrementStep = 1
         Me.Columns.Add(Me.dcSys_Identity)
         ' Has no default and no auto-increment, so Sys_NumDic must be set on each new row before
         ' it is added, or the Add throws.
         Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
         Me.dcSys_NumDic.AllowDBNull = false         
         Me.Columns.Add(Me.dcSys_NumDic)
         ' True makes this the table's primary key, which also sets AllowDBNull False on the five
         ' columns and gives FindByKey its key. Example: two rows both holding A, B, C, D, E in
         ' these columns cannot coexist; while constraints are enforced, adding the second one
         ' throws.
         MyBase.Constraints.Add(New UniqueConstraint("Uqc760_211", New DataColumn() { dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
      End Sub
      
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
      
      Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
         Get
            Return Me.dcChiavePadreDic
         End Get
      End Property
      
      Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
         Get
            Return Me.dcChiavePadreCustom
         End Get
      End Property
      
      Public ReadOnly Property ChiaveCustomColumn() As DataColumn
         Get
            Return Me.dcChiaveCustom
         End Get
      End Property
      
      Public ReadOnly Property ChiaveMovColumn() As DataColumn
         Get
            Return Me.dcChiaveMov
         End Get
      End Property
      
      Public ReadOnly Property VociColumn() As DataColumn
         Get
            Return Me.dcVoci
         End Get
      End Property
      
      Public ReadOnly Property ImpIresColumn() As DataColumn
         Get
            Return Me.dcImpIres
         End Get
      End Property
      
      Public ReadOnly Property ImpIrapColumn() As DataColumn
         Get
            Return Me.dcImpIrap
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
      ''' Same as Rows.Count, so it includes rows marked Deleted that are not yet accepted.
      ''' </summary>
      Public ReadOnly Property Count() As Integer
         Get
            Return Me.Rows.Count
         End Get
      End Property
      
      ''' <summary>
      ''' The index is a position in Rows, from 0 to Count - 1; outside that range the collection
      ''' throws.
      ''' </summary>
      Public Default ReadOnly Property Item(index As Integer) As _760_211Row
         Get
            Return CType(Me.Rows(index),_760_211Row)
         End Get
      End Property
      
      ''' <summary>
      ''' InitVars rebinds the clone's column fields to the columns held by the clone itself, not to
      ''' this table's columns.
      ''' </summary>
      Public Overrides Function Clone() As DataTable
         Dim dtClone As _760_211DataTable = CType(MyBase.Clone, _760_211DataTable)
         dtClone.InitVars
         Return dtClone
      End Function
      
      ''' <summary>
      ''' The new row is detached. It only joins the table and bridator constraints through
      ''' Add_760_211Row.
      ''' </summary>
      Public Function New_760_211Row() As _760_211Row
         Return CType(Me.NewRow,_760_211Row)
      End Function
      
      ''' <summary>
      ''' Rows.Remove takes the row out at once instead of marking it Deleted, so the removal leaves
      ''' no pending change behind.
      ''' </summary>
      Public Sub Remove_760_211Row(row As _760_211Row)
         Me.Rows.Remove(row)
      End Sub
      
      ''' <summary>
      ''' Add checks the unique key and the non-null columns at this point and throws on a
      ''' violation; a row that already belongs to a table also throws.
      ''' </summary>
      Public Sub Add_760_211Row(row As _760_211Row)
         Me.Rows.Add(row)
      End Sub
      
      ''' <summary>
      ''' Lets For Each run over the table; each item is a row, typed as _760_211Row through
      ''' NewRowFromBuilder.
      ''' </summary>
      Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
         Return Me.Rows.GetEnumerator
      End Function
      
      ''' <summary>
      ''' NewRow calls this, so every row the table creates is a _760_211Row; the casts in Item and
      ''' New_760_211Row rely on it.
      ''' </summary>
      Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
         Return New _760_211Row(builder)
      End Function
      
      Protected Overrides Function GetRowType() As System.Type
         Return GetType(_760_211Row)
      End Function
      
      ''' <summary>
      ''' Values must be given in the constraint's column order, and Rows.Find returns Nothing when
      ''' no row has that key. Example: FindByKey(a, b, c, d, e) matches only a row whose
      ''' ChiavePadreDic is a, ChiavePadreCustom is b, ChiaveCustom is c, ChiaveMov is d and
      ''' Sys_NumArc is e.
      ''' </summary>
      Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, ChiaveMov As String, Sys_NumArc As String) As _760_211Row
         Return CType(Me.Rows.Find(New Object() { ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}),_760_211Row)
      End Function
   End Class
   
   <System.Diagnostics.DebuggerStepThrough()>  _
   Public Class _760_211Row
      Inherits DataRowBase
      
      ''' <summary>
      ''' Typed view of the owning table, taken once at construction; each property reaches its
      ''' column through it.
      ''' </summary>
      Private dt760_211 As _760_211DataTable
      
      Friend Sub New(rb As DataRowBuilder)
         MyBase.New(rb)
         ' A builder-made row has its Table set even before it is added, so the properties work on
         ' a detached row too.
         Me.dt760_211 = CType(Me.Table,_760_211DataTable)
      End Sub
      
      Public Property FLAG() As String
         Get
            ' Each getter and setter passes the column's name to the base helpers along with the
            ' value.
            Return Me.GetFieldString(Me(Me.dt760_211.FLAGColumn), Me.dt760_211.FLAGColumn.ColumnName)
         End Get
         Set
            Me.SetField(Me(Me.dt760_211.FLAGColumn), value, Me.dt760_211.FLAGColumn.ColumnName)
         End Set
      End Property
      
      Public Property DatVar() As String
         Get
            Return Me.GetFieldString(Me(Me.dt760_211.DatVarColumn), Me.dt760_211.DatVarColumn.ColumnName)
         End Get
         Set
            Me.SetField(Me(Me.dt760_211.DatVarColumn), value, Me.dt760_211.DatVarColumn.ColumnName)
         End Set
      End Property
      
      Public Property OraVar() As String
         Get
            Return Me.GetFieldString(Me(Me.dt760_211.OraVarColumn), Me.dt760_211.OraVarColumn.ColumnName)
         End Get
         Set
            Me.SetField(Me(Me.dt760_211.OraVarColumn), value, Me.dt760_211.OraVarColumn.ColumnName)
         End Set
      End Property
      
      Public Property FlagEdit() As String
         Get
            Return Me.GetFieldString(Me(Me.dt760_211.FlagEditColumn), Me.dt760_211.FlagEditColumn.ColumnName)
         End Get
         Set
            Me.SetField(Me(Me.dt760_211.FlagEditColumn), value, Me.dt760_211.FlagEditColumn.ColumnName)
         End Set
      End Property
      
      Public Property ChiavePadreDic() As String
         Get
            Return Me.GetFieldString(Me(Me.dt760_211.ChiavePadreDicColumn), Me.dt760_211.ChiavePadreDicColumn.ColumnName)
         End Get
         Set
            Me.SetField(Me(Me.dt760_211.ChiavePadreDicColumn), value, Me.dt760_211.ChiavePadreDicColumn.ColumnName)
         End Set
      End Property
      
      Public Property ChiavePadreCustom() As String
         Get
            Return Me.GetFieldString(Me(Me.dt760_211.ChiavePadreCustomColumn), Me.dt760_211.ChiavePadreCustomColumn.ColumnName)
         End Get
         Set
            Me.SetField(Me(Me.dt760_211.ChiavePadreCustomColumn), value, Me.dt760_211.ChiavePadreCustomColumn.ColumnName)
         End Set
      End Property
      
      Public Property ChiaveCustom() As String
         Get
            Return Me.GetFieldString(Me(Me.dt760_211.ChiaveCustomColumn), Me.dt760_211.ChiaveCustomColumn.ColumnName)
         End Get
         Set
            Me.SetField(Me(Me.dt760_211.ChiaveCustomColumn), value, Me.dt760_211.ChiaveCustomColumn.ColumnName)
         End Set
      End Property
      
      Public Property ChiaveMov() As String
         Get
            Return Me.GetFieldString(Me(Me.dt760_211.ChiaveMovColumn), Me.dt760_211.ChiaveMovColumn.ColumnName)
         End Get
         Set
            Me.SetField(Me(Me.dt760_211.ChiaveMovColumn), value, Me.dt760_211.ChiaveMovColumn.ColumnName)
         End Set
      End Property
      
      Public Property Voci() As String
         Get
            Return Me.GetFieldString(Me(Me.dt760_211.VociColumn), Me.dt760_211.VociColumn.ColumnName)
         End Get
         Set
            Me.SetField(Me(Me.dt760_211.VociColumn), value, Me.dt760_211.VociColumn.ColumnName)
         End Set
      End Property
      
      ''' <summary>
      ''' Passes False as the third argument; the overload below lets the caller choose that
      ''' argument.
      ''' </summary>
      Public Property ImpIres() As Int64
         Get
            Return Me.GetFieldlong(Me(Me.dt760_211.ImpIresColumn), Me.dt760_211.ImpIresColumn.ColumnName, false)
         End Get
         Set
            Me.SetField(Me(Me.dt760_211.ImpIresColumn), value, Me.dt760_211.ImpIresColumn.ColumnName)
         End Set
      End Property
        
      ''' <summary>
      ''' Read-only variant of ImpIres that forwards bolNegative to GetFieldlong instead of the
      ''' fixed False.
      ''' </summary>
      Public ReadOnly Property ImpIres(ByVal bolNegative As Boolean) As Int64         
         Get
            Return Me.GetFieldlong(Me(Me.dt760_211.ImpIresColumn), Me.dt760_211.ImpIresColumn.ColumnName, bolNegative)
         End Get
      End Property
         
      Public Property ImpIrap() As Int64
         Get
            Return Me.GetFieldlong(Me(Me.dt760_211.ImpIrapColumn), Me.dt760_211.ImpIrapColumn.ColumnName, false)
         End Get
         Set
            Me.SetField(Me(Me.dt760_211.ImpIrapColumn), value, Me.dt760_211.ImpIrapColumn.ColumnName)
         End Set
      End Property
      
        ''' <summary>
        ''' Same pattern as the ImpIres overload, applied to ImpIrap.
        ''' </summary>
        Public ReadOnly Property ImpIrap(ByVal bolNegative As Boolean) As Int64         
           Get
                Return Me.GetFieldlong(Me(Me.dt760_211.ImpIrapColumn), Me.dt760_211.ImpIrapColumn.ColumnName, bolNegative)
           End Get
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_211.Sys_NumArcColumn), Me.dt760_211.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_211.Sys_NumArcColumn), value, Me.dt760_211.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The setter can replace the number that the auto-increment gave this row.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_211.Sys_IdentityColumn), Me.dt760_211.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_211.Sys_IdentityColumn), value, Me.dt760_211.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Must be assigned before the row is added, since the column rejects null and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_211.Sys_NumDicColumn), Me.dt760_211.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_211.Sys_NumDicColumn), value, Me.dt760_211.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
    End Class
   
End Class
