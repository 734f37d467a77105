' Defines a typed ADO.NET data set that holds a single table, "760_008", with typed columns, a
' three-part primary key and typed row accessors, built on DataSetBase, DataTableBase and
' DataRowBase. A new data set builds the table schema in code through InitClass. A deserialized
' one rebuilds the schema from the stored XML schema. Either path ends with the column fields
' bound. InitVars must run again whenever the table or its columns are replaced, as in Clone and
' after deserialization, because every row property reaches its value through those cached column
' fields. The table's NewRow override makes the rows it creates come back as _760_008Row.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), DebuggerStepThrough()> _
Public Class ds760_008 
    Inherits DataSetBase
    
    ''' <summary>
    ''' The typed table this data set owns. InitVars rebinds it by name, so it stays Nothing when a
    ''' deserialized schema has no table called "760_008".
    ''' </summary>
    Private dt760_008 As _760_008DataTable
    
    ''' <summary>
    ''' Builds the table and its schema from code, unlike the deserialization constructor, which
    ''' takes them from the stored schema.
    ''' </summary>
    Public Sub New()
        MyBase.New
        InitClass
    End Sub
    
    Protected Sub New(info As SerializationInfo, context As StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        ' A serialized schema takes precedence over the code-built one. It is loaded into a
        ' scratch DataSet and merged in, so the columns and constraints come from the stream
        ' rather than from InitClass.
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            If (Not (ds.Tables("760_008")) Is Nothing) Then
                ' The typed table is added empty, because its table-based constructor copies only
                ' the name. The Merge below, with MissingSchemaAction.Add, fills in the columns
                ' from the scratch table. Merge must run after this add, so that the merged
                ' columns land in the typed instance and not in a new plain DataTable that
                ' InitVars could not cast.
                Me.Tables.Add(New _760_008DataTable(ds.Tables("760_008")))
            End If
            ' Name and EnforceConstraints come from the stream, so a schema saved with constraints
            ' off is restored the same way.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Data.MissingSchemaAction.Add)
            ' Runs after Merge so that the column fields bind to the merged columns.
            Me.InitVars
        Else
            Me.InitClass
        End If
        ' Row data is read last, once the schema is in place, so the deserialized rows have
        ' columns to fill.
        Me.GetSerializationData(info, context)
    End Sub
    
    ''' <summary>
    ''' Refreshes this object's table field first and then the table's column fields, in that order,
    ''' because the second step goes through the first.
    ''' </summary>
    Friend Sub InitVars()
        ' The cast throws InvalidCastException if a table with this name exists but is not the
        ' typed table, and yields Nothing if no such table exists.
        Me.dt760_008 = CType(Me.Tables("760_008"),_760_008DataTable)
        If (Not (Me.dt760_008) Is Nothing) Then
            Me.dt760_008.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds760_008"
        ' With constraints enforced, the unique key added by the table's InitClass is checked on
        ' every row add and every key change.
        Me.EnforceConstraints = true
        Me.dt760_008 = New _760_008DataTable
        Me.Tables.Add(Me.dt760_008)
    End Sub
    
    ''' <summary>
    ''' Returning False tells serializers that consult this hook to skip the Tables collection. The
    ''' deserialization constructor rebuilds tables from an XmlSchema entry instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Scans the tables in order and returns the first whose runtime type is exactly objtype, so a
    ''' subclass of objtype does not match. Returns Nothing when no table matches, including when
    ''' objtype is Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each tbl As DataTable In Me.Tables
            If (tbl.GetType Is objType) Then
                Return tbl
            End If
        Next
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Returns the cached field, so it reflects the last InitVars or InitClass rather than a fresh
    ''' lookup by name.
    ''' </summary>
    Public ReadOnly Property _760_008() As _760_008DataTable
        Get
            Return Me.dt760_008
        End Get
    End Property
    
    Public Overrides Function Clone() As DataSet
        ' The base clone copies the schema without rows. InitVars then rebinds the clone's field
        ' by table name, so it refers to the table the clone actually holds.
        Dim cln As ds760_008 = CType(MyBase.Clone,ds760_008)
        cln.InitVars
        Return cln
    End Function
    
    ''' <summary>
    ''' Typed table whose InitClass defines the full column set. The name-only constructor leaves
    ''' the columns to be added by a merge, after which InitVars must be called.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_008DataTable
        Inherits DataTableBase
        Implements IEnumerable
        
        ''' <summary>
        ''' Each column field below caches one DataColumn so that the row accessors need no lookup
        ''' by name. InitClass or InitVars sets them all.
        ''' </summary>
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadre As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcCalc_K As DataColumn
        
        Private dcK1 As DataColumn
        
        Private dcK15 As DataColumn
        
        Private dcK16 As DataColumn
        
        Private dcK17 As DataColumn
        
        Private dcK18 As DataColumn
        
        Private dcK19 As DataColumn
        
        Private dcK20 As DataColumn
        
        Private dcK21 As DataColumn
        
        Private dcK22 As DataColumn
        
        Private dcNumProI As DataColumn
        
        Private dcNumProII As DataColumn
        
        Private dcForzaDati As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        Friend Sub New()
            ' The table name must stay "760_008", because the data set looks the table up by this
            ' name in InitVars and in the deserialization constructor.
            MyBase.New("760_008")
            Me.InitClass
            ' Persistence settings kept by DataTableBase. Both constructors set the same values,
            ' so a change to one must be repeated in the other.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0%
            Me.ProgramNs = "lannodor"
        End Sub
        
        ''' <summary>
        ''' Takes only the name from table. No columns, constraints or rows are copied here, which
        ''' is why the deserialization path merges the schema afterwards.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0%
            Me.ProgramNs = "lannodor"
        End Sub
        
        ''' <summary>
        ''' Rebinds every column field by name. A column missing from the table leaves bridator field as
        ''' Nothing, and the row accessors that use that field will then fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalc_K = MyBase.Columns("Calc_K")
            Me.dcK1 = MyBase.Columns("K1")
            Me.dcK15 = MyBase.Columns("K15")
            Me.dcK16 = MyBase.Columns("K16")
            Me.dcK17 = MyBase.Columns("K17")
            Me.dcK18 = MyBase.Columns("K18")
            Me.dcK19 = MyBase.Columns("K19")
            Me.dcK20 = MyBase.Columns("K20")
            Me.dcK21 = MyBase.Columns("K21")
            Me.dcK22 = MyBase.Columns("K22")
            Me.dcNumProI = MyBase.Columns("NumProI")
            Me.dcNumProII = MyBase.Columns("NumProII")
            Me.dcForzaDati = MyBase.Columns("ForzaDati")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength makes DataColumn reject longer strings with an ArgumentException. For
            ' example, FLAG holds at most one character, DatVar six and OraVar four, so setting
            ' DatVar to a seven-character string throws.
            Me.dcFLAG.MaxLength = 1%
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6%
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4%
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1%
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4%
            ' ExtendedProperties has no effect on DataTable behaviour itself, so this PK entry
            ' only tags the column for code that reads it. The enforced key is the
            ' UniqueConstraint added at the end of InitClass.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3%
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcCalc_K = New DataColumn("Calc_K", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_K)
            Me.dcK1 = New DataColumn("K1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcK1)
            Me.dcK15 = New DataColumn("K15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcK15)
            Me.dcK16 = New DataColumn("K16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcK16)
            Me.dcK17 = New DataColumn("K17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcK17)
            Me.dcK18 = New DataColumn("K18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcK18)
            Me.dcK19 = New DataColumn("K19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcK19)
            Me.dcK20 = New DataColumn("K20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcK20)
            Me.dcK21 = New DataColumn("K21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcK21)
            Me.dcK22 = New DataColumn("K22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcK22)
            Me.dcNumProI = New DataColumn("NumProI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumProI)
            Me.dcNumProII = New DataColumn("NumProII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumProII)
            Me.dcForzaDati = New DataColumn("ForzaDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcForzaDati.MaxLength = 1%
            MyBase.Columns.Add(Me.dcForzaDati)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3%
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            ' The table generates these values. With seed 1 and step 1, the first three rows
            ' created get 1, 2 and 3.
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and no auto-increment. Callers must set it before adding a
            ' row, or Rows.Add throws NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The third argument, True, makes this constraint the primary key, in the order
            ' ChiavePadre, ChiaveCustom, Sys_NumArc. That forces all three columns to reject nulls
            ' and lets FindByKey use Rows.Find. Sys_NumArc is part of the key even though it
            ' carries no PK extended property.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_008", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, true))
        End Sub
        
        ''' <summary>
        ''' These properties hand out the cached DataColumn objects that every row accessor indexes
        ''' with, so replacing a column requires InitVars to run again.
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
        
        Public ReadOnly Property Calc_KColumn() As DataColumn
            Get
                Return Me.dcCalc_K
            End Get
        End Property
        
        Public ReadOnly Property K1Column() As DataColumn
            Get
                Return Me.dcK1
            End Get
        End Property
        
        Public ReadOnly Property K15Column() As DataColumn
            Get
                Return Me.dcK15
            End Get
        End Property
        
        Public ReadOnly Property K16Column() As DataColumn
            Get
                Return Me.dcK16
            End Get
        End Property
        
        Public ReadOnly Property K17Column() As DataColumn
            Get
                Return Me.dcK17
            End Get
        End Property
        
        Public ReadOnly Property K18Column() As DataColumn
            Get
                Return Me.dcK18
            End Get
        End Property
        
        Public ReadOnly Property K19Column() As DataColumn
            Get
                Return Me.dcK19
            End Get
        End Property
        
        Public ReadOnly Property K20Column() As DataColumn
            Get
                Return Me.dcK20
            End Get
        End Property
        
        Public ReadOnly Property K21Column() As DataColumn
            Get
                Return Me.dcK21
            End Get
        End Property
        
        Public ReadOnly Property K22Column() As DataColumn
            Get
                Return Me.dcK22
            End Get
        End Property
        
        Public ReadOnly Property NumProIColumn() As DataColumn
            Get
                Return Me.dcNumProI
            End Get
        End Property
        
        Public ReadOnly Property NumProIIColumn() As DataColumn
            Get
                Return Me.dcNumProII
            End Get
        End Property
        
        Public ReadOnly Property ForzaDatiColumn() As DataColumn
            Get
                Return Me.dcForzaDati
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
        ''' Counts every row in the collection, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_008Row
            Get
                ' Indexes the row collection directly. An index outside 0 to Count - 1 throws, and
                ' deleted rows still occupy positions.
                Return CType(Me.Rows(index),_760_008Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable
            ' As in the data set's Clone, InitVars rebinds the clone's column fields by name to
            ' the columns the clone itself holds.
            Dim cln As _760_008DataTable = CType(MyBase.Clone,_760_008DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_760_008Row() As _760_008Row
            ' The new row is detached. It already has its Sys_Identity assigned, but it joins the
            ' table only through Add_760_008Row.
            Return CType(Me.NewRow,_760_008Row)
        End Function
        
        Public Sub Remove_760_008Row(ByVal row As _760_008Row)
            ' Rows.Remove drops the row outright instead of marking it Deleted, so the removal is
            ' not kept as a pending change.
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_760_008Row(ByVal row As _760_008Row)
            ' Adding enforces AllowDBNull and the unique key. A null key part or a null Sys_NumDic
            ' throws, as does a second row with the same ChiavePadre, ChiaveCustom and Sys_NumArc,
            ' and the row stays detached.
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
            ' Yields the rows as DataRow objects, deleted ones included, so callers cast each one
            ' to _760_008Row.
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow calls this override for each new record, which is what lets New_760_008Row
            ' and Item cast rows to _760_008Row.
            Return New _760_008Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Type
            Return GetType(_760_008Row)
        End Function
        
        ''' <summary>
        ''' Key values must follow the constraint order: ChiavePadre, ChiaveCustom, Sys_NumArc.
        ''' Returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_008Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_760_008Row)
        End Function
    End Class
    
    ''' <summary>
    ''' Typed row whose properties read and write through DataRowBase helpers. Getters pass the raw
    ''' cell value and the column name to the typed Get helpers. Setters pass the cell, the new
    ''' value and the column name to SetField.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_008Row
        Inherits DataRowBase
        
        Private dt760_008 As _760_008DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The typed table is cached once. Each accessor reaches bridator column through this field.
            Me.dt760_008 = CType(Me.Table,_760_008DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_008.FLAGColumn),Me.dt760_008.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_008.FLAGColumn), value, Me.dt760_008.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_008.DatVarColumn),Me.dt760_008.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_008.DatVarColumn), value, Me.dt760_008.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_008.OraVarColumn),Me.dt760_008.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_008.OraVarColumn), value, Me.dt760_008.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_008.FlagEditColumn),Me.dt760_008.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_008.FlagEditColumn), value, Me.dt760_008.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' ChiavePadre, ChiaveCustom and Sys_NumArc form the key. Changing one of them on a row
        ''' already in the table re-checks uniqueness, and a clash with another row throws
        ''' ConstraintException.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_008.ChiavePadreColumn),Me.dt760_008.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_008.ChiavePadreColumn), value, Me.dt760_008.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_008.ChiaveCustomColumn),Me.dt760_008.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_008.ChiaveCustomColumn), value, Me.dt760_008.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calc_K() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_008.Calc_KColumn),Me.dt760_008.Calc_KColumn.ColumnName)
            End Get
            Set
                ' Only 0 and 1 pass this check. A Short prints as digits with an optional minus
                ' sign, so the only substrings of "0|1" it can match are "0" and "1"; for example,
                ' 10 and -1 are rejected. A rejected value shows a message box naming the value
                ' and the column, then returns without writing. The field keeps bridator old value and
                ' no exception reaches the caller.
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_K della tabella 760_008",value.ToString))
                Else
                    Me.SetField(Of Short)(Me(Me.dt760_008.Calc_KColumn), value, Me.dt760_008.Calc_KColumn.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The parameterless K getters call GetFieldlong with False. The overloads that take
        ''' bolNegative forward the caller's flag instead, and this holds for K1 and for K15 to K22
        ''' alike.
        ''' </summary>
        Public Property K1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_008.K1Column),Me.dt760_008.K1Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_008.K1Column), value, Me.dt760_008.K1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property K1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_008.K1Column),Me.dt760_008.K1Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property K15() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_008.K15Column),Me.dt760_008.K15Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_008.K15Column), value, Me.dt760_008.K15Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property K15(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_008.K15Column),Me.dt760_008.K15Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property K16() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_008.K16Column),Me.dt760_008.K16Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_008.K16Column), value, Me.dt760_008.K16Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property K16(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_008.K16Column),Me.dt760_008.K16Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property K17() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_008.K17Column),Me.dt760_008.K17Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_008.K17Column), value, Me.dt760_008.K17Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property K17(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_008.K17Column),Me.dt760_008.K17Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property K18() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_008.K18Column),Me.dt760_008.K18Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_008.K18Column), value, Me.dt760_008.K18Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property K18(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_008.K18Column),Me.dt760_008.K18Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property K19() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_008.K19Column),Me.dt760_008.K19Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_008.K19Column), value, Me.dt760_008.K19Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property K19(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_008.K19Column),Me.dt760_008.K19Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property K20() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_008.K20Column),Me.dt760_008.K20Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_008.K20Column), value, Me.dt760_008.K20Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property K20(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_008.K20Column),Me.dt760_008.K20Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property K21() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_008.K21Column),Me.dt760_008.K21Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_008.K21Column), value, Me.dt760_008.K21Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property K21(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_008.K21Column),Me.dt760_008.K21Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property K22() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_008.K22Column),Me.dt760_008.K22Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_008.K22Column), value, Me.dt760_008.K22Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property K22(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_008.K22Column),Me.dt760_008.K22Column.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' NumProI and NumProII store any Short value, without the 0 or 1 check that Calc_K
        ''' applies.
        ''' </summary>
        Public Property NumProI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_008.NumProIColumn),Me.dt760_008.NumProIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_008.NumProIColumn), value, Me.dt760_008.NumProIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumProII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_008.NumProIIColumn),Me.dt760_008.NumProIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_008.NumProIIColumn), value, Me.dt760_008.NumProIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property ForzaDati() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_008.ForzaDatiColumn),Me.dt760_008.ForzaDatiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_008.ForzaDatiColumn), value, Me.dt760_008.ForzaDatiColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Sys_NumArc is the third part of the primary key, so setting it to another row's
        ''' combination throws ConstraintException.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_008.Sys_NumArcColumn),Me.dt760_008.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_008.Sys_NumArcColumn), value, Me.dt760_008.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The table generates Sys_Identity when the row is created. Writing it replaces the
        ''' generated number.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_008.Sys_IdentityColumn),Me.dt760_008.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dt760_008.Sys_IdentityColumn), value, Me.dt760_008.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_008.Sys_NumDicColumn),Me.dt760_008.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dt760_008.Sys_NumDicColumn), value, Me.dt760_008.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
