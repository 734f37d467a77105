' Defines a serializable typed data set that holds one table named 760_118, along with that
' table's typed class and its typed row class. A new instance builds the table through InitClass.
' A deserialized instance rebuilds the table from a stored XML schema string, merges the columns
' in, and calls InitVars so the typed fields point at the live table and columns.
' NewRowFromBuilder makes every row a _760_118Row, whose properties read and write values through
' helpers inherited from DataRowBase. The table's primary key spans five columns, and FindByKey
' looks rows up by those columns.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), DebuggerStepThrough()> _
Public Class ds760_118
    Inherits DataSetBase

    ''' <summary>
    ''' Typed handle to the only table. InitVars must re-point it whenever Tables is rebuilt
    ''' (deserialization, Clone), or _760_118 returns a table that is no longer in Tables.
    ''' </summary>
    Private dt760_118 As _760_118DataTable

    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. The table and its columns must exist before
    ''' MyBase.GetSerializationData runs, because that call loads the serialized data into the
    ''' tables already present.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        ' info.GetValue throws when no "XmlSchema" entry was stored, so the Else branch runs only
        ' when the stored value itself is Nothing.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If Not strSchema Is Nothing Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is created with only a name. The Merge below adds its columns,
            ' because MissingSchemaAction.Add copies every schema column the target table lacks.
            If Not ds.Tables("760_118") Is Nothing Then Me.Tables.Add(New _760_118DataTable(ds.Tables("760_118")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' This must run after the typed table is added. Otherwise the merge would add a plain
            ' DataTable named 760_118, and the cast in InitVars would fail.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If

        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Finds the table by name on each call, so it works after any rebuild of Tables. If no
    ''' "760_118" table exists, the field becomes Nothing and the table's InitVars is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_118 = CType(Me.Tables("760_118"), _760_118DataTable)
        If Not Me.dt760_118 Is Nothing Then Me.dt760_118.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_118"
        ' With True, the five-column primary key is checked on every add or key change instead of
        ' being ignored.
        Me.EnforceConstraints = True

        Me.dt760_118 = New _760_118DataTable()
        Me.Tables.Add(Me.dt760_118)

    End Sub

    ''' <summary>
    ''' False keeps the component serializer from persisting the Tables collection; InitClass or the
    ''' stored schema recreates the table instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same reasoning as ShouldSerializeTables; the data set declares no relations of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares exact runtime types, so a table of a derived type does not match. For example,
    ''' passing GetType(_760_118DataTable) returns the same table as _760_118. Returns Nothing when
    ''' no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If dt.GetType.Equals(objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_118() As _760_118DataTable
        Get
            Return Me.dt760_118
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_118 = CType(MyBase.Clone, ds760_118)
        ' Rebind the clone's field to bridator own table, so it does not keep pointing at the source
        ' data set's table.
        cln.InitVars()
        Return cln
    End Function


#Region "_760_118DataTable"
    ''' <summary>
    ''' Typed table with bridator column accessors, key lookup and typed row creation. Bridator columns come
    ''' from InitClass, or from a merged schema followed by InitVars.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_118DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Column fields. InitClass creates them, or InitVars finds existing ones by name; the
        ''' ...Column properties and every row accessor read them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCodFis As DataColumn
        Private dcCreAbruzzo As DataColumn
        Private dcImporto As DataColumn
        Private dcRiscAllSoc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        Friend Sub New()
            MyBase.New("760_118")
            Me.InitClass()
            ' Fixed values for properties declared on DataTableBase. The other constructor assigns
            ' the same set.
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name from table, not its columns or rows. Before the typed accessors are
        ''' used, the columns must be added (as the data set's deserialization constructor does
        ''' through Merge) and InitVars must be called.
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
        ''' Columns(name) returns Nothing for an unknown name. A schema without one of these columns
        ''' therefore leaves that field Nothing, and the matching row property throws when used.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcCreAbruzzo = MyBase.Columns("CreAbruzzo")
            Me.dcImporto = MyBase.Columns("Importo")
            Me.dcRiscAllSoc = MyBase.Columns("RiscAllSoc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub

        Private Sub InitClass()

            ' String columns enforce MaxLength. For example, ChiavePadre allows 4 characters, so
            ' assigning a 5-character value is rejected by the column.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' The "PK" extended property marks only the three Chiave columns. The primary key set
            ' below also includes Sys_ProcessId and Sys_UserNumber.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 11
            MyBase.Columns.Add(Me.dcCodFis)
            Me.dcCreAbruzzo = New DataColumn("CreAbruzzo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCreAbruzzo)
            Me.dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImporto)
            Me.dcRiscAllSoc = New DataColumn("RiscAllSoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRiscAllSoc)
            ' New rows get Sys_Identity values 1, 2, 3 and so on automatically, and DBNull is not
            ' allowed. The column is not in the key, so it plays no part in uniqueness or
            ' FindByKey.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_ProcessId)
            Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_UserNumber)
            ' The final True makes these five columns the primary key, which Rows.Find needs and
            ' which disallows nulls in them. Two rows may share all three Chiave values if
            ' Sys_ProcessId or Sys_UserNumber differs; a full five-value match is rejected.
            MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_118", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))
        End Sub

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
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

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property

        Public ReadOnly Property CreAbruzzoColumn() As DataColumn
            Get
                Return Me.dcCreAbruzzo
            End Get
        End Property

        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return Me.dcImporto
            End Get
        End Property

        Public ReadOnly Property RiscAllSocColumn() As DataColumn
            Get
                Return Me.dcRiscAllSoc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count also includes rows marked deleted until changes are accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' An index outside 0 to Count-1 throws from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_118Row
            Get
                Return CType(Me.Rows(index), _760_118Row)
            End Get
        End Property

        ''' <summary>
        ''' Rebinds the column fields to the clone's own columns by name, so its accessors do not
        ''' refer to this table's column objects.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_118DataTable = CType(MyBase.Clone, _760_118DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The row is detached. It already has its Sys_Identity value, but it is not in Rows until
        ''' Add_760_118Row is called.
        ''' </summary>
        Public Function New_760_118Row() As _760_118Row
            Return CType(Me.NewRow, _760_118Row)
        End Function

        Public Sub Remove_760_118Row(ByVal row As _760_118Row)
            ' After removal the row is detached and no longer found by FindByKey or Item.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_118Row(ByVal row As _760_118Row)
            ' The primary key is checked here, so a row repeating an existing five-value key
            ' throws and is not added.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields each row as Object. A cast to _760_118Row always succeeds, because
        ''' NewRowFromBuilder creates only that row type.
        ''' </summary>
        Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Used by NewRow and when rows are loaded. This hook is what makes every row in this table
        ''' a _760_118Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_118Row(builder)
        End Function

        ''' <summary>
        ''' Reports the row type to the DataTable base so that it matches what NewRowFromBuilder
        ''' creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_118Row)
        End Function

        ''' <summary>
        ''' The values must follow the key order set in InitClass: ChiavePadre, ChiaveCustom,
        ''' ChiaveMov, Sys_ProcessId, Sys_UserNumber. Returns Nothing when no row has all five
        ''' values.
        ''' </summary>
        Public Function FindByKey(ChiavePadre As System.String, ChiaveCustom As System.String, ChiaveMov As System.String, Sys_ProcessId As System.Int32, Sys_UserNumber As System.Int32) As _760_118Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _760_118Row)
        End Function

    End Class
#End Region

#Region "_760_118Row"
    <DebuggerStepThrough()> _
    Public Class _760_118Row
        Inherits DataRowBase
        ''' <summary>
        ''' Set once in the constructor. The row keeps using this table's column fields even after
        ''' the row is removed from Rows.
        ''' </summary>
        Private dt760_118 As _760_118DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Cache the owning table once. Every accessor reads bridator columns through it.
            Me.dt760_118 = CType(Me.Table, _760_118DataTable)
        End Sub

        ''' <summary>
        ''' Each getter passes the current cell value and the column name to a DataRowBase helper,
        ''' and each setter passes the new value and the name. Reading a row that is marked deleted
        ''' throws from the DataRow indexer.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_118.FLAGColumn), dt760_118.FLAGColumn.ColumnName)
            End Get
            Set(Value As System.String)
                MyBase.SetField(Me(Me.dt760_118.FLAGColumn), Value, dt760_118.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_118.ChiavePadreColumn), dt760_118.ChiavePadreColumn.ColumnName)
            End Get
            Set(Value As System.String)
                MyBase.SetField(Me(Me.dt760_118.ChiavePadreColumn), Value, dt760_118.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_118.ChiaveCustomColumn), dt760_118.ChiaveCustomColumn.ColumnName)
            End Get
            Set(Value As System.String)
                MyBase.SetField(Me(Me.dt760_118.ChiaveCustomColumn), Value, dt760_118.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_118.ChiaveMovColumn), dt760_118.ChiaveMovColumn.ColumnName)
            End Get
            Set(Value As System.String)
                MyBase.SetField(Me(Me.dt760_118.ChiaveMovColumn), Value, dt760_118.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_118.CodFisColumn), dt760_118.CodFisColumn.ColumnName)
            End Get
            Set(Value As System.String)
                MyBase.SetField(Me(Me.dt760_118.CodFisColumn), Value, dt760_118.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property CreAbruzzo() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_118.CreAbruzzoColumn), dt760_118.CreAbruzzoColumn.ColumnName, False)
            End Get
            Set(Value As System.Int64)
                MyBase.SetField(Me(Me.dt760_118.CreAbruzzoColumn), Value, dt760_118.CreAbruzzoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless CreAbruzzo getter is this overload with bolNegative set to False.
        ''' Importo and RiscAllSoc follow the same pair pattern.
        ''' </summary>
        Public ReadOnly Property CreAbruzzo(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_118.CreAbruzzoColumn), dt760_118.CreAbruzzoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Importo() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_118.ImportoColumn), dt760_118.ImportoColumn.ColumnName, False)
            End Get
            Set(Value As System.Int64)
                MyBase.SetField(Me(Me.dt760_118.ImportoColumn), Value, dt760_118.ImportoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passes bolNegative straight to GetFieldlong. The parameterless Importo getter passes
        ''' False.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_118.ImportoColumn), dt760_118.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RiscAllSoc() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_118.RiscAllSocColumn), dt760_118.RiscAllSocColumn.ColumnName, False)
            End Get
            Set(Value As System.Int64)
                MyBase.SetField(Me(Me.dt760_118.RiscAllSocColumn), Value, dt760_118.RiscAllSocColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passes bolNegative straight to GetFieldlong. The parameterless RiscAllSoc getter passes
        ''' False.
        ''' </summary>
        Public ReadOnly Property RiscAllSoc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_118.RiscAllSocColumn), dt760_118.RiscAllSocColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_118.Sys_IdentityColumn), dt760_118.Sys_IdentityColumn.ColumnName)
            End Get
            Set(Value As System.Int32)
                MyBase.SetField(Me(Me.dt760_118.Sys_IdentityColumn), Value, dt760_118.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_ProcessId() As System.Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_118.Sys_ProcessIdColumn), dt760_118.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(Value As System.Int32)
                ' Part of the primary key, so a value that makes the five-value key match another
                ' row's is rejected.
                MyBase.SetField(Me(Me.dt760_118.Sys_ProcessIdColumn), Value, dt760_118.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As System.Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_118.Sys_UserNumberColumn), dt760_118.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(Value As System.Int32)
                ' Also part of the primary key, under the same uniqueness rule as Sys_ProcessId.
                MyBase.SetField(Me(Me.dt760_118.Sys_UserNumberColumn), Value, dt760_118.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property


    End Class
#End Region

End Class
