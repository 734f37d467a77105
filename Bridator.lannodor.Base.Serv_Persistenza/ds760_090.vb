' A typed DataSet for one table named "760_090" and its typed row class. The parameterless
' constructor builds the table's columns and key in code. The deserialization constructor instead
' rebuilds them from the "XmlSchema" string, then merges. Whichever path creates the objects,
' InitVars must run afterwards to rebind the cached table and column fields, and both Clone
' overrides do this too. Rows are created through NewRowFromBuilder, so each row is a _760_090Row.
' Each row property reads and writes its column through the base-class field helpers, passing the
' column name.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_090
    Inherits DataSetBase
    
    ''' <summary>
    ''' Cached reference to the one typed table. InitClass sets it for a new set, and InitVars sets
    ''' it after deserialization or Clone. The _760_090 property returns it, so it is Nothing when
    ''' no "760_090" table exists.
    ''' </summary>
    Private dt760_090 As _760_090DataTable
    
    Public Sub New()
        
        MyBase.New
        InitClass
        
    End Sub
    
    ''' <summary>
    ''' Both branches finish by calling GetSerializationData, so it always runs after the tables and
    ''' cached fields are in place.
    ''' </summary>
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        
        ' "Is" and "=" have equal precedence and evaluate left to right, so this reads as
        ' (strSchema Is Nothing) = False, meaning a schema string is present.
        If (strSchema Is Nothing = False) Then
            
            Dim ds As DataSet = New DataSet
            
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
            
            ' Only a table with exactly this name is wrapped in the typed class. Any other table
            ' in the schema is still added by the Merge below, as a plain DataTable.
            If (ds.Tables("760_090") Is Nothing = False) Then
                
                ' This constructor copies only the table name, not its columns. The columns arrive
                ' through the Merge on the following lines, because MissingSchemaAction.Add adds
                ' any schema that the target lacks.
                Me.Tables.Add(New _760_090DataTable(ds.Tables("760_090")))
                
            End If
            
            Me.DataSetName = ds.DataSetName
            ' The constraint setting is taken from the deserialized schema rather than set to the
            ' True that InitClass uses.
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Data.MissingSchemaAction.Add)
            ' This must follow the Merge. Before it, the typed table has no columns, and the
            ' cached column fields would stay Nothing.
            Me.InitVars
            
        Else
            
            Me.InitClass
            
        End If
        Me.GetSerializationData(info, context)
        
    End Sub
    
    ''' <summary>
    ''' Tables(name) gives Nothing for a missing table, so dt760_090 becomes Nothing and the table
    ''' step is skipped. A table with that name but another runtime type makes the CType throw
    ''' InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        
        Me.dt760_090 = CType(Me.Tables("760_090"),_760_090DataTable)
        If (Me.dt760_090 Is Nothing = false) Then
            
            Me.dt760_090.InitVars
            
        End If
        
    End Sub
    
    Private Sub InitClass()
        
        Me.DataSetName = "ds760_090"
        Me.EnforceConstraints = true
        Me.dt760_090 = New _760_090DataTable
        Me.Tables.Add(Me.dt760_090)
        
    End Sub
    
    ''' <summary>
    ''' Returning False keeps the ShouldSerialize pattern from persisting the Tables collection. The
    ''' table definitions are built by InitClass or read from the schema string instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        
        Return false
        
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        
        Return false
        
    End Function
    
    ''' <summary>
    ''' The loop compares exact runtime types with Equals, so a subclass of objtype does not match.
    ''' The first match is returned, and Nothing if there is none. For example, passing
    ''' GetType(_760_090DataTable) returns the table built by InitClass.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        
        Dim objtable As Data.DataTable
        
        For Each objtable In Me.Tables
            
            If (objtable.GetType.Equals(objtype) = true) Then
                
                Return CType(objtable,DataTableBase)
                
            End If
            
        Next
        
        Return Nothing
        
    End Function
    
    Public ReadOnly Property _760_090 As _760_090DataTable
        Get
            
            Return Me.dt760_090
            
        End Get
    End Property
    
    ''' <summary>
    ''' The copy holds new table objects. Bridator cached field must be rebound to them, or it would keep
    ''' pointing at a table that the copy does not contain.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        
        ' The cast holds because DataSet.Clone creates the copy with this object's runtime type.
        ' It copies structure but not rows, so the copy's table starts empty.
        Dim objNewDs As ds760_090 = CType(MyBase.Clone,ds760_090)
        
        objNewDs.InitVars
        
        Return objNewDs
        
    End Function
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_090DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references. InitClass sets them for a table built in code, and InitVars
        ''' sets them for a table whose columns came from elsewhere. Both the column properties and
        ''' every row property read through them.
        ''' </summary>
        Private dcFLAG As Data.DataColumn
        
        Private dcDatVar As Data.DataColumn
        
        Private dcOraVar As Data.DataColumn
        
        Private dcFlagEdit As Data.DataColumn
        
        Private dcChiavePadreDic As Data.DataColumn
        
        Private dcChiavePadreCustom As Data.DataColumn
        
        Private dcChiaveCustom As Data.DataColumn
        
        Private dcCodFis As Data.DataColumn
        
        Private dcImporto As Data.DataColumn
        
        Private dcSys_NumArc As Data.DataColumn
        
        Private dcSys_Identity As Data.DataColumn
        
        Private dcSys_NumDic As Data.DataColumn
        
        ''' <summary>
        ''' The name "760_090" must match the lookups in the data set's InitVars and in the
        ''' deserialization constructor.
        ''' </summary>
        Friend Sub New()
            
            MyBase.New("760_090")
            Me.InitClass
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
            
        End Sub
        
        ''' <summary>
        ''' Unlike the parameterless constructor, this one does not call InitClass. The table starts
        ''' with no columns or key constraint until a Merge supplies them and InitVars binds them.
        ''' </summary>
        Friend Sub New(ByVal table As Data.DataTable)
            
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
            
        End Sub
        
        ''' <summary>
        ''' Binds by column name. A missing column leaves bridator field Nothing, and the matching row
        ''' property then fails.
        ''' </summary>
        Friend Sub InitVars()
            
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcImporto = MyBase.Columns("Importo")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
            
        End Sub
        
        Private Sub InitClass()
            
            ' String columns with MaxLength reject longer values. For example, setting DatVar
            ' (MaxLength 6) to a 7-character string throws an ArgumentException when the value is
            ' assigned.
            Me.dcFLAG = New Data.DataColumn("FLAG", GetType(String), Nothing, Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New Data.DataColumn("DatVar", GetType(String), Nothing, Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New Data.DataColumn("OraVar", GetType(String), Nothing, Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New Data.DataColumn("FlagEdit", GetType(String), Nothing, Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New Data.DataColumn("ChiavePadreDic", GetType(String), Nothing, Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' This only stores a marker in ExtendedProperties, which ADO.NET itself does not act
            ' on. The key that the table enforces is the constraint added at the end of this
            ' method.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New Data.DataColumn("ChiavePadreCustom", GetType(String), Nothing, Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New Data.DataColumn("ChiaveCustom", GetType(String), Nothing, Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcCodFis = New Data.DataColumn("CodFis", GetType(String), Nothing, Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 11
            MyBase.Columns.Add(Me.dcCodFis)
            ' Importo is the only Long column, and it has no MaxLength. Its row property reads it
            ' through GetFieldlong instead of GetFieldString.
            Me.dcImporto = New Data.DataColumn("Importo", GetType(Long), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImporto)
            Me.dcSys_NumArc = New Data.DataColumn("Sys_NumArc", GetType(String), Nothing, Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            ' Each table instance numbers bridator own rows 1, 2, 3 and so on. The number is taken when
            ' a row is created, so a row that is created and never added still uses one up.
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, Data.MappingType.Element)
            ' Sys_NumDic has AllowDBNull False but no default or auto-increment. A caller must set
            ' it before Add_760_090Row, or adding the row throws NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The final True makes this five-column unique constraint the table's primary key,
            ' which Rows.Find in FindByKey needs. Because Sys_Identity is part of it, two rows may
            ' share the other four values as long as their Sys_Identity differs.
            MyBase.Constraints.Add(New Data.UniqueConstraint("Uqc760_090", New Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
            
        End Sub
        
        Public ReadOnly Property FLAGColumn As Data.DataColumn
            Get
                
                Return Me.dcFLAG
                
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn As Data.DataColumn
            Get
                
                Return Me.dcDatVar
                
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn As Data.DataColumn
            Get
                
                Return Me.dcOraVar
                
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn As Data.DataColumn
            Get
                
                Return Me.dcFlagEdit
                
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreDicColumn As Data.DataColumn
            Get
                
                Return Me.dcChiavePadreDic
                
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreCustomColumn As Data.DataColumn
            Get
                
                Return Me.dcChiavePadreCustom
                
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn As Data.DataColumn
            Get
                
                Return Me.dcChiaveCustom
                
            End Get
        End Property
        
        Public ReadOnly Property CodFisColumn As Data.DataColumn
            Get
                
                Return Me.dcCodFis
                
            End Get
        End Property
        
        Public ReadOnly Property ImportoColumn As Data.DataColumn
            Get
                
                Return Me.dcImporto
                
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn As Data.DataColumn
            Get
                
                Return Me.dcSys_NumArc
                
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn As Data.DataColumn
            Get
                
                Return Me.dcSys_Identity
                
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn As Data.DataColumn
            Get
                
                Return Me.dcSys_NumDic
                
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in the collection, including those marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count As Integer
            Get
                
                Return Me.Rows.Count
                
            End Get
        End Property
        
        ''' <summary>
        ''' The index must lie between 0 and Count - 1, or Rows(index) throws. The cast holds
        ''' because NewRowFromBuilder makes every row of this table a _760_090Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_090Row
            Get
                
                Return CType(Me.Rows(index),_760_090Row)
                
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Clone copies structure without rows, and it builds new column objects.
        ''' InitVars points the cached fields at those new columns instead of the original table's.
        ''' </summary>
        Public Overrides Function Clone() As Data.DataTable
            
            Dim objNew760_090DataTable As _760_090DataTable = CType(MyBase.Clone,_760_090DataTable)
            
            objNew760_090DataTable.InitVars
            
            Return objNew760_090DataTable
            
        End Function
        
        ''' <summary>
        ''' The row is detached until Add_760_090Row. Bridator Sys_Identity is already assigned at this
        ''' point.
        ''' </summary>
        Public Function New_760_090Row() As _760_090Row
            
            Return CType(Me.NewRow,_760_090Row)
            
        End Function
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once, instead of marking it Deleted as
        ''' Delete would. A later database update therefore gets no record of the removal.
        ''' </summary>
        Public Sub Remove_760_090Row(ByVal row As _760_090Row)
            
            Me.Rows.Remove(row)
            
        End Sub
        
        Public Sub Add_760_090Row(ByVal row As _760_090Row)
            
            ' Adding checks the five-column key and the non-null columns. A duplicate key throws
            ' ConstraintException, and a missing Sys_NumDic throws NoNullAllowedException.
            Me.Rows.Add(row)
            
        End Sub
        
        ''' <summary>
        ''' Each item enumerated is a DataRow that is also a _760_090Row, so a For Each over the
        ''' table can declare the typed row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            
            Return Me.Rows.GetEnumerator
            
        End Function
        
        ''' <summary>
        ''' DataTable.NewRow calls this factory, which is why New_760_090Row, Item and FindByKey can
        ''' all cast their results to _760_090Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            
            Return New _760_090Row(builder)
            
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            
            Return GetType(_760_090Row)
            
        End Function
        
        ''' <summary>
        ''' The arguments must follow the constraint's column order. For example, FindByKey("A1",
        ''' "B", "C", "001", 3) matches only a row holding all five values, and it returns Nothing
        ''' when none exists.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_090Row
            
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_760_090Row)
            
        End Function
        
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_090Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Cached owning table, cast once in the constructor. The row properties reach their
        ''' columns through it.
        ''' </summary>
        Private dt760_090 As _760_090DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            
            MyBase.New(rb)
            ' Caches the owning table so each property can reach bridator column without a lookup by
            ' name.
            Me.dt760_090 = CType(Me.Table,_760_090DataTable)
            
        End Sub
        
        ''' <summary>
        ''' Every property follows one pattern: it reads the current value with Me(column), and
        ''' passes that value and the column name to a base-class helper. The getter returns the
        ''' helper's result, and the setter hands the current and new values to SetField.
        ''' </summary>
        Public Property FLAG As String
            Get
                
                Return MyBase.GetFieldString(Me(Me.dt760_090.FLAGColumn),Me.dt760_090.FLAGColumn.ColumnName)
                
            End Get
            Set
                
                MyBase.SetField(Me(Me.dt760_090.FLAGColumn),value,Me.dt760_090.FLAGColumn.ColumnName)
                
            End Set
        End Property
        
        Public Property DatVar As String
            Get
                
                Return MyBase.GetFieldString(Me(Me.dt760_090.DatVarColumn),Me.dt760_090.DatVarColumn.ColumnName)
                
            End Get
            Set
                
                MyBase.SetField(Me(Me.dt760_090.DatVarColumn),value,Me.dt760_090.DatVarColumn.ColumnName)
                
            End Set
        End Property
        
        Public Property OraVar As String
            Get
                
                Return MyBase.GetFieldString(Me(Me.dt760_090.OraVarColumn),Me.dt760_090.OraVarColumn.ColumnName)
                
            End Get
            Set
                
                MyBase.SetField(Me(Me.dt760_090.OraVarColumn),value,Me.dt760_090.OraVarColumn.ColumnName)
                
            End Set
        End Property
        
        Public Property FlagEdit As String
            Get
                
                Return MyBase.GetFieldString(Me(Me.dt760_090.FlagEditColumn),Me.dt760_090.FlagEditColumn.ColumnName)
                
            End Get
            Set
                
                MyBase.SetField(Me(Me.dt760_090.FlagEditColumn),value,Me.dt760_090.FlagEditColumn.ColumnName)
                
            End Set
        End Property
        
        Public Property ChiavePadreDic As String
            Get
                
                Return MyBase.GetFieldString(Me(Me.dt760_090.ChiavePadreDicColumn),Me.dt760_090.ChiavePadreDicColumn.ColumnName)
                
            End Get
            Set
                
                MyBase.SetField(Me(Me.dt760_090.ChiavePadreDicColumn),value,Me.dt760_090.ChiavePadreDicColumn.ColumnName)
                
            End Set
        End Property
        
        Public Property ChiavePadreCustom As String
            Get
                
                Return MyBase.GetFieldString(Me(Me.dt760_090.ChiavePadreCustomColumn),Me.dt760_090.ChiavePadreCustomColumn.ColumnName)
                
            End Get
            Set
                
                MyBase.SetField(Me(Me.dt760_090.ChiavePadreCustomColumn),value,Me.dt760_090.ChiavePadreCustomColumn.ColumnName)
                
            End Set
        End Property
        
        Public Property ChiaveCustom As String
            Get
                
                Return MyBase.GetFieldString(Me(Me.dt760_090.ChiaveCustomColumn),Me.dt760_090.ChiaveCustomColumn.ColumnName)
                
            End Get
            Set
                
                MyBase.SetField(Me(Me.dt760_090.ChiaveCustomColumn),value,Me.dt760_090.ChiaveCustomColumn.ColumnName)
                
            End Set
        End Property
        
        Public Property CodFis As String
            Get
                
                Return MyBase.GetFieldString(Me(Me.dt760_090.CodFisColumn),Me.dt760_090.CodFisColumn.ColumnName)
                
            End Get
            Set
                
                MyBase.SetField(Me(Me.dt760_090.CodFisColumn),value,Me.dt760_090.CodFisColumn.ColumnName)
                
            End Set
        End Property
        
        Public Property Importo As Long
            Get
                
                Return MyBase.GetFieldlong(Me(Me.dt760_090.ImportoColumn),Me.dt760_090.ImportoColumn.ColumnName)
                
            End Get
            Set
                
                MyBase.SetField(Me(Me.dt760_090.ImportoColumn),value,Me.dt760_090.ImportoColumn.ColumnName)
                
            End Set
        End Property
        
        ''' <summary>
        ''' An overload of Importo that only reads. It passes bolNegative on to GetFieldlong as a
        ''' third argument, and the plain Importo getter does not pass it.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Long
            Get
                
                Return MyBase.GetFieldlong(Me(Me.dt760_090.ImportoColumn),Me.dt760_090.ImportoColumn.ColumnName, bolNegative)
                
            End Get
        End Property
        
        Public Property Sys_NumArc As String
            Get
                
                Return MyBase.GetFieldString(Me(Me.dt760_090.Sys_NumArcColumn),Me.dt760_090.Sys_NumArcColumn.ColumnName)
                
            End Get
            Set
                
                MyBase.SetField(Me(Me.dt760_090.Sys_NumArcColumn),value,Me.dt760_090.Sys_NumArcColumn.ColumnName)
                
            End Set
        End Property
        
        ''' <summary>
        ''' Sys_Identity is both auto-numbered and part of the primary key. A value assigned here
        ''' replaces the generated number and must keep the five-column key unique among the table's
        ''' rows.
        ''' </summary>
        Public Property Sys_Identity As Integer
            Get
                
                Return MyBase.GetFieldInt(Me(Me.dt760_090.Sys_IdentityColumn),Me.dt760_090.Sys_IdentityColumn.ColumnName)
                
            End Get
            Set
                
                MyBase.SetField(Me(Me.dt760_090.Sys_IdentityColumn),value,Me.dt760_090.Sys_IdentityColumn.ColumnName)
                
            End Set
        End Property
        
        ''' <summary>
        ''' The value must be set before the row is added, since the column allows no nulls and
        ''' nothing fills it automatically.
        ''' </summary>
        Public Property Sys_NumDic As Integer
            Get
                
                Return MyBase.GetFieldInt(Me(Me.dt760_090.Sys_NumDicColumn),Me.dt760_090.Sys_NumDicColumn.ColumnName)
                
            End Get
            Set
                
                MyBase.SetField(Me(Me.dt760_090.Sys_NumDicColumn),value,Me.dt760_090.Sys_NumDicColumn.ColumnName)
                
            End Set
        End Property
        
    End Class
    
End Class
