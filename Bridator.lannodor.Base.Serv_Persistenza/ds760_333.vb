''' <summary>
''' Defines a typed DataSet that holds one table named "760_333", with a nested table class that
''' sets up its columns and key and a nested row class that reads and writes each column through
''' base-class helpers. A new instance builds the table and columns in code through InitClass. A
''' deserialized instance instead rebuilds them from an XML schema stored under "XmlSchema" and then
''' rebinds the cached table and column fields by name through InitVars. Clone on either class runs
''' InitVars on the copy, so its cached fields refer to the copy's own objects. The table produces
''' rows through NewRowFromBuilder, and each row keeps a reference to its table so it can reach the
''' column objects.
''' </summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_333
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached typed table, set by InitClass or InitVars and returned by the _760_333 property; it
    ''' is Nothing when a deserialized schema had no table named "760_333".
    ''' </summary>
    Private dt760_333 As _760_333DataTable

    Public Sub New()
        MyBase.New()
        MyClass.InitClass()
    End Sub

    ''' <summary>
    ''' The schema is read into a scratch DataSet. Only the table name is copied into a typed table,
    ''' because the one-argument table constructor creates no columns. Merge then supplies the
    ''' columns, and GetSerializationData loads the rows last.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        ' With no schema string in the payload, the fixed layout is built exactly as the
        ' parameterless constructor builds it.
        If Not (strSchema Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added only if the schema names it; otherwise InitVars leaves
            ' dt760_333 as Nothing.
            If Not (ds.Tables("760_333") Is Nothing) Then
                Me.Tables.Add(New _760_333DataTable(ds.Tables("760_333")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge add the schema's columns and constraints to the
            ' typed table created above, which starts empty.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after Merge, because InitVars finds columns by name and they exist only
            ' from this point.
            InitVars()
        Else
            InitClass()
        End If
        ' Called on both branches, after the layout is in place, so the serialized data is read
        ' into tables and columns that already exist.
        MyClass.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        ' Looked up by name, so this works after deserialization and after Clone; CType throws if
        ' a table of that name exists but is not the typed class.
        dt760_333 = CType(Me.Tables("760_333"), _760_333DataTable)
        If Not dt760_333 Is Nothing Then
            dt760_333.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' EnforceConstraints True makes the table's unique key and not-null rules apply on each row
    ''' add or change.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_333"
        Me.EnforceConstraints = True
        dt760_333 = New _760_333DataTable
        Me.Tables.Add(dt760_333)
    End Sub

    ''' <summary>
    ''' This and ShouldSerializeRelations return False, so the base DataSet does not treat these
    ''' collections as needing serialization as properties; the layout comes back from InitClass or
    ''' from the stored schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Compares exact runtime types, so a table whose class only derives from objtype does not
    ''' match. Example: GetType(_760_333DataTable) returns the table, while GetType(DataTable)
    ''' returns Nothing. The cast throws if a match is not a DataTableBase.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim objTable As DataTable
        For Each objTable In Me.Tables
            If objTable.GetType.Equals(objtype) Then
                Return CType(objTable, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    Public ReadOnly Property _760_333() As _760_333DataTable
        Get
            Return dt760_333
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies only structure; InitVars then points the copy's cached fields at its
    ''' own table and columns instead of at this instance's.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_333 = CType(MyBase.Clone, ds760_333)
        cln.InitVars()
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_333DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Each dc field caches one column so row properties avoid lookups by name; the fields are
        ''' filled by InitClass for new tables and by InitVars otherwise.
        ''' </summary>
        Private dcFLAG As DataColumn

        Private dcDatVar As DataColumn

        Private dcOraVar As DataColumn

        Private dcFlagEdit As DataColumn

        Private dcChiavePadreDic As DataColumn

        Private dcChiavePadreCustom As DataColumn

        Private dcChiaveCustom As DataColumn

        Private dcPeriodo As DataColumn

        Private dcErroriCont As DataColumn

        Private dcMaggiorCred As DataColumn

        Private dcSys_NumArc As DataColumn

        Private dcSys_Identity As DataColumn

        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds every column first and then gives the base-class properties fixed values; what
        ''' those properties drive is decided in DataTableBase.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_333")
            MyClass.InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Creates no columns. The caller must add them, as the dataset's deserialization
        ''' constructor does through Merge, and then call InitVars before any column property is
        ''' read.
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
        ''' Columns are looked up by name, so a column missing from a read schema leaves bridator field,
        ''' and bridator ...Column property, Nothing.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcPeriodo = Me.Columns("Periodo")
            dcErroriCont = Me.Columns("ErroriCont")
            dcMaggiorCred = Me.Columns("MaggiorCred")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' MaxLength on a string column rejects longer values on assignment, so FLAG accepts at
            ' most 1 character and DatVar at most 6.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' Only ChiavePadreDic, ChiavePadreCustom and ChiaveCustom carry the "PK" extended
            ' property, although Sys_NumArc and Sys_Identity are also part of the unique key
            ' below.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            dcPeriodo = New DataColumn("Periodo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPeriodo.MaxLength = 4
            Me.Columns.Add(dcPeriodo)
            ' The Long columns have no length limit and allow DBNull; rows read them through
            ' GetFieldlong.
            dcErroriCont = New DataColumn("ErroriCont", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcErroriCont)
            dcMaggiorCred = New DataColumn("MaggiorCred", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcMaggiorCred)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' Each table instance numbers its own rows from its own counter: the first new row
            ' gets 1, the next 2, and so on.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Not null and with no default value, so Sys_NumDic must be set before Add_760_333Row,
            ' or adding the row fails with a NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            ' True makes this five-column constraint the primary key, which lets FindByKey use
            ' Rows.Find and also forbids nulls in all five columns. Because Sys_Identity
            ' auto-increments, two new rows that share the other four values still count as
            ' different.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_333", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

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

        Public ReadOnly Property PeriodoColumn() As DataColumn
            Get
                Return dcPeriodo
            End Get
        End Property

        Public ReadOnly Property ErroriContColumn() As DataColumn
            Get
                Return dcErroriCont
            End Get
        End Property

        Public ReadOnly Property MaggiorCredColumn() As DataColumn
            Get
                Return dcMaggiorCred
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
        ''' Mirrors Rows.Count, which covers every row still in the collection, including rows
        ''' marked as Deleted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Valid indexes run from 0 to Count-1; any other index throws from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_333Row
            Get
                Return CType(Me.Rows(index), _760_333Row)
            End Get
        End Property

        ''' <summary>
        ''' The same rebinding as the dataset's Clone: the copied table re-reads its own columns so
        ''' the cached fields do not point at this table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_333DataTable = CType(MyBase.Clone, _760_333DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is typed; it stays outside the
        ''' table until Add_760_333Row is called.
        ''' </summary>
        Public Function New_760_333Row() As _760_333Row
            Return CType(Me.NewRow, _760_333Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely, so no Deleted row remains
        ''' behind for change tracking.
        ''' </summary>
        Public Sub Remove_760_333Row(ByVal row As _760_333Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the five-column key and the not-null columns; a duplicate key throws a
        ''' ConstraintException while EnforceConstraints is True.
        ''' </summary>
        Public Sub Add_760_333Row(ByVal row As _760_333Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the rows as plain DataRow items, each of which can be cast to _760_333Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Together with GetRowType, this makes every row the table creates, including rows loaded
        ''' from data, a _760_333Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_333Row(builder)
        End Function


        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_333Row)
        End Function


        ''' <summary>
        ''' The values must follow the key's column order as declared in the constraint. Example:
        ''' FindByKey("A", "B", "C", "D", 5) matches only the row whose five key cells hold those
        ''' values, and the method returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_333Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_333Row)
        End Function

    End Class

    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_333Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Set once when the row is constructed, so every property reaches its column object
        ''' without a lookup by name.
        ''' </summary>
        Private dt760_333 As _760_333DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            dt760_333 = CType(Table, _760_333DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Each getter passes the raw cell, which may be DBNull, and the column name to a
                ' base-class helper; that helper decides how DBNull is converted. Each setter
                ' passes the cell, the new value and the column name to SetField.
                Return MyClass.GetFieldString(Me(dt760_333.FLAGColumn), dt760_333.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyClass.SetField(Me(dt760_333.FLAGColumn), Value, dt760_333.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyClass.GetFieldString(Me(dt760_333.DatVarColumn), dt760_333.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyClass.SetField(Me(dt760_333.DatVarColumn), Value, dt760_333.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyClass.GetFieldString(Me(dt760_333.OraVarColumn), dt760_333.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyClass.SetField(Me(dt760_333.OraVarColumn), Value, dt760_333.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyClass.GetFieldString(Me(dt760_333.FlagEditColumn), dt760_333.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyClass.SetField(Me(dt760_333.FlagEditColumn), Value, dt760_333.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyClass.GetFieldString(Me(dt760_333.ChiavePadreDicColumn), dt760_333.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyClass.SetField(Me(dt760_333.ChiavePadreDicColumn), Value, dt760_333.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyClass.GetFieldString(Me(dt760_333.ChiavePadreCustomColumn), dt760_333.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyClass.SetField(Me(dt760_333.ChiavePadreCustomColumn), Value, dt760_333.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyClass.GetFieldString(Me(dt760_333.ChiaveCustomColumn), dt760_333.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyClass.SetField(Me(dt760_333.ChiaveCustomColumn), Value, dt760_333.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Periodo() As String
            Get
                Return MyClass.GetFieldString(Me(dt760_333.PeriodoColumn), dt760_333.PeriodoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyClass.SetField(Me(dt760_333.PeriodoColumn), Value, dt760_333.PeriodoColumn.ColumnName)
            End Set
        End Property

        Public Property ErroriCont() As Long
            Get
                Return MyClass.GetFieldlong(Me(dt760_333.ErroriContColumn), dt760_333.ErroriContColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyClass.SetField(Me(dt760_333.ErroriContColumn), Value, dt760_333.ErroriContColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads the same column as ErroriCont but forwards bolNegative to GetFieldlong, whose
        ''' handling of the flag is defined in the base class.
        ''' </summary>
        Public ReadOnly Property ErroriCont(ByVal bolNegative As Boolean) As Long
            Get
                Return MyClass.GetFieldlong(Me(dt760_333.ErroriContColumn), dt760_333.ErroriContColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MaggiorCred() As Long
            Get
                Return MyClass.GetFieldlong(Me(dt760_333.MaggiorCredColumn), dt760_333.MaggiorCredColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyClass.SetField(Me(dt760_333.MaggiorCredColumn), Value, dt760_333.MaggiorCredColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same pattern as the ErroriCont overload: the flag is forwarded unchanged to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property MaggiorCred(ByVal bolNegative As Boolean) As Long
            Get
                Return MyClass.GetFieldlong(Me(dt760_333.MaggiorCredColumn), dt760_333.MaggiorCredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyClass.GetFieldString(Me(dt760_333.Sys_NumArcColumn), dt760_333.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyClass.SetField(Me(dt760_333.Sys_NumArcColumn), Value, dt760_333.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column auto-increments, so a value set here replaces the generated one and must
        ''' still keep the five-column key unique.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyClass.GetFieldInt(Me(dt760_333.Sys_IdentityColumn), dt760_333.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyClass.SetField(Me(dt760_333.Sys_IdentityColumn), Value, dt760_333.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return MyClass.GetFieldInt(Me(dt760_333.Sys_NumDicColumn), dt760_333.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyClass.SetField(Me(dt760_333.Sys_NumDicColumn), Value, dt760_333.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
