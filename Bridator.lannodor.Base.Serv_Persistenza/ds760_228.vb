' Defines a typed DataSet that holds one table named "760_228", with a typed table class and a
' typed row class. The table class builds its thirteen columns and a five-column primary key in
' InitClass, and InitVars re-binds its cached column fields by name whenever the table was built
' some other way. The serialization constructor rebuilds the table from an "XmlSchema" entry,
' merges that schema into itself, and re-binds the fields before any data is read. Clone on both
' the DataSet and the table repeats that re-binding step. The row class reads and writes each
' column through the DataRowBase helpers, passing the value and the column name.
Imports System
Imports System.Data
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' The debugger steps over this class, so breakpoints inside it are not reached by stepping.
''' </summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_228
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached typed table. It stays Nothing after deserialization if the stored schema has no table
    ''' named "760_228".
    ''' </summary>
    Private dt760_228 As _760_228DataTable

    ''' <summary>
    ''' A new instance builds its schema from scratch. The deserializing constructor below takes
    ''' this path only when no schema string was stored.
    ''' </summary>
    Public Sub New()
        MyBase.New

        InitClass
    End Sub

    ''' <summary>
    ''' Rebuilds the DataSet from serialized state. The steps must run in order: add the table,
    ''' merge the schema, bind the fields, then read the serialized data.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        ' CStr of a stored Nothing stays Nothing, so a null schema entry falls back to building
        ' the default schema with InitClass.
        If Not strSchema Is Nothing Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))

            ' The wrapping constructor copies only the table name and adds no columns, so the
            ' table added here is empty until the Merge below supplies its columns.
            If (Not ds.Tables("760_228") Is Nothing) Then Tables.Add(New _760_228DataTable(ds.Tables("760_228")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The temporary DataSet holds only schema and no rows. With MissingSchemaAction.Add,
            ' Merge copies the columns it lacks into the table of the same name. Without this,
            ' InitVars would find no columns.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add )
            ' Must follow Merge, because the column lookups in InitVars return Nothing until the
            ' columns exist.
            Me.InitVars
        Else
            InitClass
        End If
        ' Runs last, once the table and its column fields are in place.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Points the cached field at whichever table named "760_228" the collection now holds, then
    ''' has that table re-bind its own column fields. When the table is absent, the field is left as
    ''' Nothing and nothing else happens.
    ''' </summary>
    Friend Overloads Sub InitVars()

        Me.dt760_228 = CType(Me.Tables("760_228"), _760_228DataTable)
        If Not (Me.dt760_228) Is Nothing Then dt760_228.InitVars
    End Sub

    ''' <summary>
    ''' Builds the default schema. With EnforceConstraints set to true, the table's unique key is
    ''' checked on every add or change, not only when constraints are switched back on.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_228"
        Me.EnforceConstraints = true
        Me.dt760_228 = New _760_228DataTable
        Tables.Add(Me.dt760_228)
    End Sub

    ''' <summary>
    ''' Returning False reports the Tables collection as not needing separate serialization. The
    ''' serialization constructor above instead rebuilds tables from the stored schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns False for Relations as well, for the same reason.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables in order and compares exact runtime types, so a base type does not match.
    ''' For example, GetType(_760_228DataTable) returns the table, but GetType(DataTable) returns
    ''' Nothing. If a match is not a DataTableBase, DirectCast throws an InvalidCastException.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each dt As DataTable In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return DirectCast(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_228() As _760_228DataTable
        Get
            Return Me.dt760_228
        End Get
    End Property

    ''' <summary>
    ''' The base clone creates an instance of the same runtime type, so the CType succeeds. InitVars
    ''' then re-binds dt760_228 to the table the clone actually holds, so the clone's fields do not
    ''' point at a table it does not contain.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_228 = CType(MyBase.Clone, ds760_228)

        cln.InitVars
        Return cln

    End Function

    ''' <summary>
    ''' Typed table. Enumerating it with For Each yields its rows, and rows are created as
    ''' _760_228Row through NewRowFromBuilder.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_228DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The column fields below are set either by InitClass, when the table is built fresh, or
        ''' by InitVars, when columns came from elsewhere. A field is Nothing if no column of that
        ''' name exists.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodFis As DataColumn
        Private dcImporto As DataColumn
        Private dcImporto_Ires As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds all columns and the key, then sets the base-class properties to fixed values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_228")
            Me.InitClass
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table: no columns are copied and InitClass is not
        ''' called. The caller must add the columns and then call InitVars, as the DataSet's
        ''' serialization constructor does.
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
        ''' Looks up each column by name. A missing name leaves its field as Nothing, and the
        ''' matching row property then fails when used.
        ''' </summary>
        Friend Overloads Sub InitVars()

            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcImporto = MyBase.Columns("Importo")
            Me.dcImporto_Ires = MyBase.Columns("Importo_Ires")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Each string column gets a MaxLength, so for example assigning "AB" to FLAG (maximum 1)
        ''' throws an ArgumentException. Importo and Importo_Ires are Int64. Sys_Identity
        ''' auto-increments from 1 in steps of 1, so new rows get 1, 2, 3 and so on. Sys_NumDic has
        ''' no default and does not allow DBNull, so it must be set before a row is added.
        ''' </summary>
        Private Sub InitClass()

            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element )
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element )
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element )
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element )
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)

            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element )
            Me.dcChiavePadreDic.MaxLength = 4
            ' Marks this column as a key part through an extended property. Sys_NumArc and
            ' Sys_Identity are in the unique key below but are not marked this way.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)

            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element )
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element )
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)

            Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element )
            Me.dcCodFis.MaxLength = 11
            MyBase.Columns.Add(Me.dcCodFis)

            Me.dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element )
            MyBase.Columns.Add(Me.dcImporto)

            Me.dcImporto_Ires = New DataColumn("Importo_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element )
            MyBase.Columns.Add(Me.dcImporto_Ires)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element )
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)

            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element )
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element )
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)

            ' The True argument makes this constraint the table's primary key. That lets Rows.Find
            ' work in FindByKey, forces AllowDBNull to false on all five columns, and makes a
            ' duplicate five-part key throw a ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_228", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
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

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property

        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return Me.dcImporto
            End Get
        End Property

        Public ReadOnly Property Importo_IresColumn() As DataColumn
            Get
                Return Me.dcImporto_Ires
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
        ''' Number of rows in the table, including rows marked Deleted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' An index out of range throws an IndexOutOfRangeException from the Rows collection. The
        ''' cast holds because every row is created through NewRowFromBuilder.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_228Row
            Get
                Return CType(Me.Rows(index), _760_228Row)
            End Get
        End Property

        ''' <summary>
        ''' Same re-binding as the DataSet's Clone: the cloned table has its own columns, and
        ''' InitVars points the fields at them.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_228DataTable = CType(MyBase.Clone, _760_228DataTable)

            cln.InitVars
            Return cln

        End Function

        ''' <summary>
        ''' The new row is detached and has its next Sys_Identity value. It joins the table only
        ''' through Add_760_228Row.
        ''' </summary>
        Public Function New_760_228Row() As _760_228Row
            Return CType(Me.NewRow, _760_228Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright, unlike Delete, which only
        ''' marks it Deleted and keeps it until changes are accepted.
        ''' </summary>
        Public Sub Remove_760_228Row(ByVal row As _760_228Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Throws if the key duplicates an existing row, if a key column is null, or if Sys_NumDic
        ''' was never set.
        ''' </summary>
        Public Sub Add_760_228Row(ByVal row As _760_228Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Makes NewRow, Rows.Add with values, and Merge all produce _760_228Row instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_228Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_228Row)
        End Function

        ''' <summary>
        ''' The argument order must match the key's column order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, Sys_NumArc, Sys_Identity. Returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_228Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_228Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row. Each property passes the current cell value and the column name to the base-class
    ''' getters and setters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_228Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_228 As _760_228DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning typed table so every property can reach bridator column objects. This
            ' requires the builder to come from a _760_228DataTable.
            Me.dt760_228 = CType(Me.Table, _760_228DataTable)
        End Sub

        ''' <summary>
        ''' The same pattern repeats for every column: the getter passes the raw cell and the column
        ''' name to a base helper chosen by type, and the setter passes the cell, the new value and
        ''' the name to SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_228.FLAGColumn), Me.dt760_228.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_228.FLAGColumn), Value, Me.dt760_228.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_228.DatVarColumn), Me.dt760_228.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_228.DatVarColumn), Value, Me.dt760_228.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_228.OraVarColumn), Me.dt760_228.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_228.OraVarColumn), Value, Me.dt760_228.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_228.FlagEditColumn), Me.dt760_228.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_228.FlagEditColumn), Value, Me.dt760_228.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_228.ChiavePadreDicColumn), Me.dt760_228.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_228.ChiavePadreDicColumn), Value, Me.dt760_228.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_228.ChiavePadreCustomColumn), Me.dt760_228.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_228.ChiavePadreCustomColumn), Value, Me.dt760_228.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_228.ChiaveCustomColumn), Me.dt760_228.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_228.ChiaveCustomColumn), Value, Me.dt760_228.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_228.CodFisColumn), Me.dt760_228.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_228.CodFisColumn), Value, Me.dt760_228.CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passes False as the third argument. The overload below lets the caller choose that flag.
        ''' </summary>
        Public Property Importo() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_228.ImportoColumn), Me.dt760_228.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(Me.dt760_228.ImportoColumn), Value, Me.dt760_228.ImportoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A parameterized read-only overload of Importo that forwards bolNegative to GetFieldlong
        ''' instead of a fixed False.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_228.ImportoColumn), Me.dt760_228.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Importo_Ires() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_228.Importo_IresColumn), Me.dt760_228.Importo_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(Me.dt760_228.Importo_IresColumn), Value, Me.dt760_228.Importo_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative in the same way for Importo_Ires.
        ''' </summary>
        Public ReadOnly Property Importo_Ires(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_228.Importo_IresColumn), Me.dt760_228.Importo_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_228.Sys_NumArcColumn), Me.dt760_228.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_228.Sys_NumArcColumn), Value, Me.dt760_228.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Settable even though the column auto-increments. An assigned value replaces the
        ''' generated one and must keep the five-part key unique.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_228.Sys_IdentityColumn), Me.dt760_228.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt760_228.Sys_IdentityColumn), Value, Me.dt760_228.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be given a value before the row is added, because the column rejects DBNull and has
        ''' no default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_228.Sys_NumDicColumn), Me.dt760_228.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt760_228.Sys_NumDicColumn), Value, Me.dt760_228.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
