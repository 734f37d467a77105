' Defines a typed DataSet with one table, 760_273, whose rows expose each column as a typed
' property. The outer set creates the table itself for a fresh instance, or rebuilds it from a
' serialized schema, and keeps a field pointing at it. The table keeps one field per column, and
' each row reads and writes its values through those fields via a cached reference to its table.
' Any path that creates a new table object, such as deserialization or Clone, must call InitVars
' afterwards so the fields point at the new table and columns. The table's primary key is
' ChiavePadre, ChiaveCustom and Sys_NumArc, and FindByKey depends on it.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.Xml

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_273
    Inherits DataSetBase
    
    ''' <summary>
    ''' Cached typed table returned by the _760_273 property. InitClass or InitVars sets it, and it
    ''' stays Nothing if the table is missing from the schema.
    ''' </summary>
    Private dt760_273 As _760_273DataTable
    
    ''' <summary>
    ''' A fresh set builds its table and columns from code in InitClass instead of reading a schema.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor. It rebuilds the typed table from the stored schema text if
    ''' there is one, and otherwise builds it from code.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' SerializationInfo.GetValue throws if no "XmlSchema" entry was stored, so the Else branch
        ' only runs when the entry exists but holds Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is created from the schema table's name only and starts with no
            ' columns. The Merge below adds the columns from the schema. If the schema lacks the
            ' table, no typed table is added here.
            If (Not (ds.Tables("760_273")) Is Nothing) Then
                Me.Tables.Add(New _760_273DataTable(ds.Tables("760_273")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merges schema only, since the temporary set was filled by ReadXmlSchema.
            ' MissingSchemaAction.Add brings in the columns the empty typed table lacks.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' Rebinds the column fields after Merge has created the columns. Doing it earlier
            ' would bind them to Nothing.
            Me.InitVars
        Else
            Me.InitClass
        End If
        ' Runs last, after the table and bridator columns exist.
        MyBase.GetSerializationData(info, context)
    End Sub
    
    ''' <summary>
    ''' Points the set's field, and then the table's column fields, at the objects currently in
    ''' Tables. It is called after any step that replaces them. If no table named "760_273" exists,
    ''' the field becomes Nothing and the column fields are left alone.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_273 = CType(Me.Tables("760_273"), _760_273DataTable)
        If (Not (Me.dt760_273) Is Nothing) Then
            Me.dt760_273.InitVars
        End If 
    End Sub
    
    ''' <summary>
    ''' Builds the schema from code: the set's name, enforced constraints, and one new typed table
    ''' whose own InitClass creates the columns and the key.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_273"
        Me.EnforceConstraints = true
        Me.dt760_273 = New _760_273DataTable()
        Me.Tables.Add(Me.dt760_273)
    End Sub
    
    ''' <summary>
    ''' Returning False keeps Tables out of standard serialization. The deserialization constructor
    ''' rebuilds them from the schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returns the first table whose runtime type matches objtype exactly; a subclass or base type
    ''' does not match. For example, GetType(_760_273DataTable) returns the typed table, and any
    ''' type not present returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each objTable As DataTable In Tables
            If Object.Equals(objTable.GetType, objtype) Then
                Return objTable
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _760_273() As _760_273DataTable
        Get
            Return Me.dt760_273
        End Get
    End Property
    
    ''' <summary>
    ''' Returns a structural copy typed as ds760_273, not a data copy.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' The clone gets bridator own table, so bridator fields must be rebound to it. Without InitVars they
        ' would be Nothing or still point at the source.
        Dim cln As ds760_273 = CType(MyBase.Clone, ds760_273)
        cln.InitVars
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_273DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields are set by InitClass when building and by InitVars when rebinding. The row
        ''' properties read them through the table, so a stale field would point a row at another
        ''' table's column.
        ''' </summary>
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadre As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcCalc_CK As DataColumn
        
        Private dcTotSezI_Imp As DataColumn
        
        Private dcNumSezI As DataColumn
        
        Private dcTotSezII_Imp As DataColumn
        
        Private dcNumSezII As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        ''' <summary>
        ''' Builds the full column set through InitClass, then sets the base table's settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_273")
            Me.InitClass
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        
        ''' <summary>
        ''' Builds an empty table named after the given one. Columns come later, from Merge or the
        ''' caller, and InitVars must run before any typed access. The settings below must match the
        ''' other constructor.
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
        ''' Looks up each column by name. A name absent from Columns leaves its field Nothing, and
        ''' later row access through that column fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalc_CK = MyBase.Columns("Calc_CK")
            Me.dcTotSezI_Imp = MyBase.Columns("TotSezI_Imp")
            Me.dcNumSezI = MyBase.Columns("NumSezI")
            Me.dcTotSezII_Imp = MyBase.Columns("TotSezII_Imp")
            Me.dcNumSezII = MyBase.Columns("NumSezII")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength makes the table reject longer strings when they are assigned. FLAG accepts
            ' one character, so "AB" throws.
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
            ' Marks the column with the extended property "PK" = True in its metadata. The key
            ' itself is created by the constraint at the end of InitClass.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcCalc_CK = New DataColumn("Calc_CK", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_CK)
            Me.dcTotSezI_Imp = New DataColumn("TotSezI_Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotSezI_Imp)
            Me.dcNumSezI = New DataColumn("NumSezI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumSezI)
            Me.dcTotSezII_Imp = New DataColumn("TotSezII_Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotSezII_Imp)
            Me.dcNumSezII = New DataColumn("NumSezII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumSezII)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Combined with AutoIncrement, new rows get a value without the caller supplying one.
            Me.dcSys_Identity.AllowDBNull = false
            ' Each table instance numbers bridator own rows: 1, 2, 3 in the order they are added.
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' This column has no default and does not allow DBNull. A row must have Sys_NumDic set
            ' before it is added, or the add throws.
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The final True makes this unique constraint the table's primary key, which also
            ' makes the three columns non-nullable. Adding a second row with the same trio, such
            ' as ("AB12","X01","001") twice, throws while constraints are enforced.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_273", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, true))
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
        
        Public ReadOnly Property Calc_CKColumn() As DataColumn
            Get
                Return Me.dcCalc_CK
            End Get
        End Property
        
        Public ReadOnly Property TotSezI_ImpColumn() As DataColumn
            Get
                Return Me.dcTotSezI_Imp
            End Get
        End Property
        
        Public ReadOnly Property NumSezIColumn() As DataColumn
            Get
                Return Me.dcNumSezI
            End Get
        End Property
        
        Public ReadOnly Property TotSezII_ImpColumn() As DataColumn
            Get
                Return Me.dcTotSezII_Imp
            End Get
        End Property
        
        Public ReadOnly Property NumSezIIColumn() As DataColumn
            Get
                Return Me.dcNumSezII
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
        ''' Counts every row in Rows, including rows in the Deleted state that AcceptChanges has not
        ''' yet removed.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Index is zero-based. An out-of-range index throws instead of returning Nothing.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_273Row
            Get
                Return CType(Me.Rows(index),_760_273Row)
            End Get
        End Property
        
        ''' <summary>
        ''' The base clone copies the structure into a new table object. InitVars then rebinds the
        ''' column fields to the clone's columns instead of the source's.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_273DataTable = CType(MyBase.Clone, _760_273DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returns a detached row with the table's columns and defaults. It must still be filled in
        ''' and passed to Add_760_273Row to become part of the table.
        ''' </summary>
        Public Function New_760_273Row() As _760_273Row
            Return CType(Me.NewRow,_760_273Row)
        End Function
        
        ''' <summary>
        ''' Rows.Remove drops the row at once rather than marking it Deleted, so no pending delete
        ''' is left for a later update.
        ''' </summary>
        Public Sub Remove_760_273Row(ByVal row As _760_273Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Adding checks MaxLength, non-null columns and the primary key, and throws on the first
        ''' violation.
        ''' </summary>
        Public Sub Add_760_273Row(ByVal row As _760_273Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Enumerates the live Rows collection. The items are _760_273Row objects, because
        ''' NewRowFromBuilder creates every row as that type.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The DataTable machinery calls this whenever it creates a row, so NewRow, Merge and
        ''' loading all produce the typed row class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_273Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_273Row)
        End Function
        
        ''' <summary>
        ''' Values must follow the key order: ChiavePadre, ChiaveCustom, Sys_NumArc. Rows.Find works
        ''' because InitClass set that primary key, and it returns Nothing when no row matches. For
        ''' example, FindByKey("AB12","X01","001") finds only the row with exactly those three
        ''' values.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_273Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_760_273Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_273Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Owning table cached at construction. All property accessors reach their columns through
        ''' it, so they depend on the table's column fields being bound.
        ''' </summary>
        Private dt760_273 As _760_273DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_273 = CType(Me.Table,_760_273DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                ' Reads the value through the base helper, passing both the raw value and the
                ' column name. How a DBNull value is converted is decided by GetFieldString.
                Return MyBase.GetFieldString(Me(Me.dt760_273.FLAGColumn), Me.dt760_273.FLAGColumn.ColumnName)
            End Get
            Set
                ' Writes go through the base helper. The column's MaxLength still applies, so a
                ' two-character value throws.
                MyBase.SetField(Me(Me.dt760_273.FLAGColumn), value, Me.dt760_273.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_273.DatVarColumn), Me.dt760_273.DatVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_273.DatVarColumn), value, Me.dt760_273.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_273.OraVarColumn), Me.dt760_273.OraVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_273.OraVarColumn), value, Me.dt760_273.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_273.FlagEditColumn), Me.dt760_273.FlagEditColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_273.FlagEditColumn), value, Me.dt760_273.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_273.ChiavePadreColumn), Me.dt760_273.ChiavePadreColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_273.ChiavePadreColumn), value, Me.dt760_273.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_273.ChiaveCustomColumn), Me.dt760_273.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_273.ChiaveCustomColumn), value, Me.dt760_273.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calc_CK() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_273.Calc_CKColumn), Me.dt760_273.Calc_CKColumn.ColumnName)
            End Get
            Set
                ' Only values whose text appears in "0|1" are stored, which for a Short means 0 or
                ' 1. For 2, "2" is not found, so a message box is shown and the existing value is
                ' kept, with no exception.
                If ("0|1").Contains(value.ToString) = false Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_CK della tabella 760_273", value.ToString()))
                Else
                    MyBase.SetField(Me(Me.dt760_273.Calc_CKColumn), value, Me.dt760_273.Calc_CKColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property TotSezI_Imp() As long
            Get
                ' Passes False as the third argument of GetFieldlong. The overload below lets the
                ' caller choose that flag instead.
                Return MyBase.GetFieldlong(Me(Me.dt760_273.TotSezI_ImpColumn), Me.dt760_273.TotSezI_ImpColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_273.TotSezI_ImpColumn), value, Me.dt760_273.TotSezI_ImpColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only variant of TotSezI_Imp that forwards the caller's bolNegative to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property TotSezI_Imp(ByVal bolNegative As Boolean) As long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_273.TotSezI_ImpColumn), Me.dt760_273.TotSezI_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumSezI() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_273.NumSezIColumn), Me.dt760_273.NumSezIColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_273.NumSezIColumn), value, Me.dt760_273.NumSezIColumn.ColumnName)
            End Set
        End Property
        
        Public Property TotSezII_Imp() As long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_273.TotSezII_ImpColumn), Me.dt760_273.TotSezII_ImpColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_273.TotSezII_ImpColumn), value, Me.dt760_273.TotSezII_ImpColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only variant of TotSezII_Imp that forwards bolNegative the same way.
        ''' </summary>
        Public ReadOnly Property TotSezII_Imp(ByVal bolNegative As Boolean) As long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_273.TotSezII_ImpColumn), Me.dt760_273.TotSezII_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumSezII() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_273.NumSezIIColumn), Me.dt760_273.NumSezIIColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_273.NumSezIIColumn), value, Me.dt760_273.NumSezIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_273.Sys_NumArcColumn), Me.dt760_273.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                ' This is part of the primary key. Changing it to a trio already used by another
                ' row in the table throws.
                MyBase.SetField(Me(Me.dt760_273.Sys_NumArcColumn), value, Me.dt760_273.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_273.Sys_IdentityColumn), Me.dt760_273.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                ' Assigning a value overrides the auto-increment number. It does not reset the
                ' counter, so later rows continue from the seed sequence.
                MyBase.SetField(Me(Me.dt760_273.Sys_IdentityColumn), value, Me.dt760_273.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_273.Sys_NumDicColumn), Me.dt760_273.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                ' This column must be set before the row is added, because it allows no DBNull and
                ' has no default.
                MyBase.SetField(Me(Me.dt760_273.Sys_NumDicColumn), value, Me.dt760_273.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
