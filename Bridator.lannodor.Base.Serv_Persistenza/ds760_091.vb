' Defines a typed DataSet built around a table named "760_091", with a nested typed table class
' that declares fourteen columns and a nested row class that exposes each column as a property. A
' new instance builds the table, its columns and its unique key through InitClass. A deserialized
' instance rebuilds the table from the XML schema stored in the serialization info, merges that
' schema in, and then binds the column fields through InitVars. Rows keep a reference to their
' typed table and read and write through the column fields that table holds, so those fields must
' be bound before any row property is used. Clone on both levels rebinds the fields after the
' framework copy.
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable lets a formatter rebuild instances through the protected (info, context)
''' constructor below. DebuggerStepThrough makes the debugger step over these members.
''' </summary>
<Serializable(),  _
 DebuggerStepThrough()>  _
Public Class ds760_091
    Inherits DataSetBase
    ''' <summary>
    ''' Holds the typed table. InitClass sets it to a new table; InitVars looks it up by name. It
    ''' stays Nothing when a deserialized schema has no "760_091" table.
    ''' </summary>
    Private dt760_091 As _760_091DataTable
    
    ''' <summary>
    ''' Builds an empty data set whose table already has all its columns and its unique constraint.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub
    
    ''' <summary>
    ''' Deserialization path. With a stored schema, the table shape comes from that schema; without
    ''' one, the shape comes from InitClass. In both cases GetSerializationData runs last, so the
    ''' serialized rows load into tables that already exist.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' SerializationInfo.GetValue throws when the entry is absent, so the Nothing test below
        ' only covers an entry stored as null.
        Dim xmlSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (xmlSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ' The schema is parsed into a throwaway DataSet. That DataSet is used only as the
            ' source of the table shape, the data set name and the constraint flag.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(xmlSchema)))
            ' When the schema has no "760_091" table, no typed table is added. InitVars then
            ' leaves the field Nothing, and the _760_091 property returns Nothing.
            If (Not (ds.Tables("760_091")) Is Nothing) Then
                ' The typed table takes only the name of the schema table here; its columns arrive
                ' later through the Merge.
                Me.Tables.Add(New _760_091DataTable(ds.Tables("760_091")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add brings in the columns of the schema table, so the empty
            ' typed table added just above receives bridator columns here. InitVars can only bind bridator
            ' fields after this merge.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Runs after the tables are in place on both branches, so the stored data has somewhere to
        ' go.
        Me.GetSerializationData(info, context)
    End Sub
    
    ''' <summary>
    ''' Rebinds the typed field by table name and then lets the table rebind its column fields. If a
    ''' table named "760_091" exists but is a plain DataTable, the CType throws
    ''' InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_091 = CType((Me.Tables("760_091")),_760_091DataTable)
        If (Not (Me.dt760_091) Is Nothing) Then
            Me.dt760_091.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' EnforceConstraints is True, so the unique constraint on the table is checked on every row
    ''' add or key change, not only at a later point.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_091"
        Me.EnforceConstraints = true
        Me.dt760_091 = New _760_091DataTable
        Me.Tables.Add(Me.dt760_091)
    End Sub
    
    ''' <summary>
    ''' The constructors recreate the tables, so the Tables collection is reported as not needing
    ''' serialization as a property.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Relations are likewise reported as not needing serialization as a property.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Scans the tables in order and returns the first whose exact runtime type equals objtype;
    ''' subclasses do not match. Passing GetType(_760_091DataTable) returns the typed table, and an
    ''' unknown type returns Nothing. A match that does not derive from DataTableBase makes the
    ''' CType throw.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim table As DataTable
        For Each table In Me.Tables
            If Object.Equals(table.GetType, objtype) Then
                Return CType(table, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Can be Nothing after deserialization from a schema that lacks the table.
    ''' </summary>
    Public ReadOnly Property _760_091() As _760_091DataTable
        Get
            Return Me.dt760_091
        End Get
    End Property
    
    Public Overrides Function Clone() As DataSet
        ' The cloned data set must point bridator typed field at bridator own table, not the one of the
        ' original. InitVars rebinds it by name.
        Dim cln As ds760_091 = CType(MyBase.Clone,ds760_091)
        cln.InitVars
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <DebuggerStepThrough()>  _
    Public Class _760_091DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' Every dc field is set either by InitClass, which creates the columns, or by InitVars,
        ''' which finds existing columns by name. A column missing at InitVars time leaves its field
        ''' Nothing.
        ''' </summary>
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadreDic As DataColumn
        
        Private dcChiavePadreCustom As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcCalcolo As DataColumn
        
        Private dcCodZES As DataColumn
        
        Private dcNumPerImp As DataColumn
        
        Private dcReddito As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        ''' <summary>
        ''' InitClass runs first, so the columns exist before the base-class settings below are
        ''' assigned. The same settings are repeated in the other constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_091")
            Me.InitClass
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        
        ''' <summary>
        ''' This constructor does not call InitClass, so the table starts with no columns and bridator
        ''' column fields stay Nothing until the caller merges a schema in and calls InitVars. The
        ''' deserializing constructor of the data set does exactly that.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        
        ''' <summary>
        ''' DataColumnCollection returns Nothing for an unknown name. A missing column therefore
        ''' gives no error here; the error appears later, when a row property dereferences that
        ''' field.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcCodZES = MyBase.Columns("CodZES")
            Me.dcNumPerImp = MyBase.Columns("NumPerImp")
            Me.dcReddito = MyBase.Columns("Reddito")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        ''' <summary>
        ''' Column order here sets the ordinal of each column. String columns get a MaxLength, and
        ''' assigning a longer value throws. For example, FLAG accepts "A" but rejects "AB".
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is only a tag stored on the column. The DataTable does
            ' not act on it; the uniqueness rule comes from the constraint added at the end of
            ' this method.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' Calcolo, and NumPerImp below, are Int16 columns, so stored values must fall between
            ' -32768 and 32767.
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcCodZES = New DataColumn("CodZES", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodZES.MaxLength = 2
            MyBase.Columns.Add(Me.dcCodZES)
            Me.dcNumPerImp = New DataColumn("NumPerImp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumPerImp)
            ' Reddito is stored as Int64.
            Me.dcReddito = New DataColumn("Reddito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcReddito)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' A new row gets bridator value from the auto-increment below, so this rule is normally met
            ' without the caller setting the column.
            Me.dcSys_Identity.AllowDBNull = false
            ' With seed 1 and step 1, a fresh table gives its first new row 1 and its second row
            ' 2. NewRow assigns the value, so the row has it even before it is added.
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default or auto-increment. The caller must set it before the row
            ' is added, or Rows.Add throws NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The True argument makes these five columns the PrimaryKey of the table, which
            ' FindByKey relies on. Two rows conflict only when all five values match. Because
            ' Sys_Identity normally differs between rows, equal values in the other four key
            ' columns are usually allowed.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_091", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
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
        
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property
        
        Public ReadOnly Property CodZESColumn() As DataColumn
            Get
                Return Me.dcCodZES
            End Get
        End Property
        
        Public ReadOnly Property NumPerImpColumn() As DataColumn
            Get
                Return Me.dcNumPerImp
            End Get
        End Property
        
        Public ReadOnly Property RedditoColumn() As DataColumn
            Get
                Return Me.dcReddito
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
        ''' Rows.Count includes rows marked Deleted until their changes are accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' An index outside 0 to Count - 1 throws. The cast always succeeds because
        ''' NewRowFromBuilder creates only typed rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_091Row
            Get
                Return CType(Me.Rows(index),_760_091Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable
            ' Rebinds the column fields of the clone to bridator own columns, so bridator rows read and
            ' write the clone and not this table.
            Dim cln As _760_091DataTable = CType(MyBase.Clone,_760_091DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The new row is detached, has its Sys_Identity already assigned, and is not in the table
        ''' until Add_760_091Row is called.
        ''' </summary>
        Public Function New_760_091Row() As _760_091Row
            Return CType(Me.NewRow,_760_091Row)
        End Function
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection rather than marking it Deleted, so a
        ''' later change scan does not see the removal.
        ''' </summary>
        Public Sub Remove_760_091Row(ByVal row As _760_091Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_760_091Row(ByVal row As _760_091Row)
            ' Add applies the non-null rule and the unique key at this point. A missing Sys_NumDic
            ' or a duplicate five-column key throws here.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Supports For Each over the table; each item is a _760_091Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Every row this table creates, whether through NewRow, a load or a merge, comes through
        ''' here and is therefore typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_091Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_091Row)
        End Function
        
        ''' <summary>
        ''' The values must follow the key column order declared in the constraint. For example,
        ''' FindByKey(a, b, c, d, 5) finds the row whose identity is 5 and whose other key columns
        ''' equal a, b, c and d, or returns Nothing. Rows.Find throws if the table has no primary
        ''' key, which can happen when a schema without the constraint was merged in.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_091Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_760_091Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <DebuggerStepThrough()>  _
    Public Class _760_091Row
        Inherits DataRowBase
        ''' <summary>
        ''' Cached typed table. Every property uses it to reach the column objects instead of
        ''' looking them up by name.
        ''' </summary>
        Private dt760_091 As _760_091DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The row keeps bridator table so that every property can reach the typed column fields.
            ' Those fields must already be bound by InitClass or InitVars when rows are created.
            Me.dt760_091 = CType(Me.Table,_760_091DataTable)
        End Sub
        
        ''' <summary>
        ''' Each property follows the same pattern. The getter passes the cell value and the column
        ''' name to a DataRowBase helper chosen by column type, and the setter passes the cell
        ''' value, the new value and the column name to SetField. The properties below differ only
        ''' in the column and the helper used.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_091.FLAGColumn), Me.dt760_091.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_091.FLAGColumn), value, Me.dt760_091.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_091.DatVarColumn), Me.dt760_091.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_091.DatVarColumn), value, Me.dt760_091.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_091.OraVarColumn), Me.dt760_091.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_091.OraVarColumn), value, Me.dt760_091.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_091.FlagEditColumn), Me.dt760_091.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_091.FlagEditColumn), value, Me.dt760_091.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_091.ChiavePadreDicColumn), Me.dt760_091.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_091.ChiavePadreDicColumn), value, Me.dt760_091.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_091.ChiavePadreCustomColumn), Me.dt760_091.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_091.ChiavePadreCustomColumn), value, Me.dt760_091.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_091.ChiaveCustomColumn), Me.dt760_091.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_091.ChiaveCustomColumn), value, Me.dt760_091.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read through GetFieldShort, which matches the Int16 column type.
        ''' </summary>
        Public Property Calcolo() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_091.CalcoloColumn), Me.dt760_091.CalcoloColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_091.CalcoloColumn), value, Me.dt760_091.CalcoloColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodZES() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_091.CodZESColumn), Me.dt760_091.CodZESColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_091.CodZESColumn), value, Me.dt760_091.CodZESColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumPerImp() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_091.NumPerImpColumn), Me.dt760_091.NumPerImpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_091.NumPerImpColumn), value, Me.dt760_091.NumPerImpColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The default getter passes False as the third argument; the overload below lets the
        ''' caller choose that flag.
        ''' </summary>
        Public Property Reddito() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_091.RedditoColumn), Me.dt760_091.RedditoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_091.RedditoColumn), value, Me.dt760_091.RedditoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only overload that forwards bolNegative to GetFieldlong. It shares the Reddito name
        ''' with the writable property above and is told apart only by its argument.
        ''' </summary>
        Public ReadOnly Property Reddito(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_091.RedditoColumn), Me.dt760_091.RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Sys_NumArc() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_091.Sys_NumArcColumn), Me.dt760_091.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_091.Sys_NumArcColumn), value, Me.dt760_091.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As System.Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_091.Sys_IdentityColumn), Me.dt760_091.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_091.Sys_IdentityColumn), value, Me.dt760_091.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This column must be given a value before the row is added, because AllowDBNull is False
        ''' and it has no default.
        ''' </summary>
        Public Property Sys_NumDic() As System.Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_091.Sys_NumDicColumn), Me.dt760_091.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_091.Sys_NumDicColumn), value, Me.dt760_091.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
