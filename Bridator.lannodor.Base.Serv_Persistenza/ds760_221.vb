' Defines a typed DataSet for the table "760_221", with a typed DataTable for its columns and a
' typed row for its fields. A new instance builds the columns and a five-column primary key in
' code. A deserialized instance rebuilds the columns from a stored XML schema and then loads the
' row data. Both paths end by binding the private column fields to the table's columns, and every
' row property reads those fields. Clone repeats that binding so a copy never points at the
' original's columns.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Collections
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Holds exactly one typed table after the parameterless constructor; after deserialization it
''' holds whatever tables the stored schema declared.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_221
    Inherits DataSetBase
    Public Sub New()
        MyBase.New()

        ' InitClass must run here because the base constructor creates no tables, so _760_221
        ' would otherwise stay Nothing.
        InitClass()

    End Sub

    ''' <summary>
    ''' Deserialization constructor. It runs in two stages: structure first, from the XML schema or
    ''' from InitClass, then the row data. Row data cannot load before the matching columns exist.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' SerializationInfo.GetValue throws if the entry is absent, so the Nothing test below only
        ' covers a schema that was stored as a null value.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed wrapper built from ds.Tables("760_221") copies only the table name and has
            ' no columns yet. The Merge below supplies them.
            If (Not (ds.Tables("760_221")) Is Nothing) Then _
                Me.Tables.Add(New _760_221DataTable(ds.Tables("760_221")))

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies into this DataSet every column and table that the
            ' schema declares and this DataSet lacks. That fills the empty typed table and adds
            ' any extra tables as plain DataTables. With preserveChanges False, values from ds
            ' take precedence.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars has to follow the Merge, because before it the typed table has no columns
            ' and every column field would be bound to Nothing.
            InitVars()
        Else
            Me.InitClass()
        End If

        ' Called last so the serialized rows land in tables whose columns already exist.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds dt760_221 by table name. If the table is missing it leaves the field Nothing and
    ''' skips the column binding.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.dt760_221 = CType(Me.Tables("760_221"), _760_221DataTable)
        If Not (Me.dt760_221 Is Nothing) Then Me.dt760_221.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_221"
        Me.EnforceConstraints = True

        Me.dt760_221 = New _760_221DataTable()
        Me.Tables.Add(Me.dt760_221)
    End Sub

    ''' <summary>
    ''' Returning False tells the DataSet serialization and designer code that Tables need no
    ''' persisting, because this class rebuilds them itself.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches only the exact runtime type, not subclasses, and returns Nothing when no table
    ''' matches. For example, GetType(_760_221DataTable) returns the single table, while
    ''' GetType(DataTableBase) returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim myTable As System.Data.DataTable
        For Each myTable In Me.Tables
            If Equals(myTable.GetType, objtype) Then Return myTable
        Next
        Return Nothing
    End Function


    ''' <summary>
    ''' Shared by InitClass, InitVars and Clone. It is Nothing only when a deserialized schema had
    ''' no "760_221" table.
    ''' </summary>
    Private dt760_221 As _760_221DataTable
    Public ReadOnly Property _760_221() As _760_221DataTable
        Get
            Return Me.dt760_221
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies structure but not this typed field, so InitVars points the clone's
    ''' field at the clone's own table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_221 = CType(MyBase.Clone, ds760_221)
        cln.InitVars()
        Return cln
    End Function


    ''' <summary>
    ''' Typed table. Its column fields must be bound, by InitClass or InitVars, before any row
    ''' property or column property is used.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_221DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Creates the columns and key through InitClass and then sets the base-class metadata. The
        ''' other constructor sets the same values, so both creation paths carry identical settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_221")
            Me.InitClass()

            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name from the given table; columns are added later by Merge or Clone, and
        ''' InitVars must run after that.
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
        ''' Looks columns up by name. A name missing from the table leaves its field Nothing, and
        ''' the matching row property then fails when it reads ColumnName.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcCodFis = Me.Columns("CodFis")
            Me.dcValCiv = Me.Columns("ValCiv")
            Me.dcValFis = Me.Columns("ValFis")
            Me.dcProvenienza = Me.Columns("Provenienza")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Columns are added in this order, which fixes their ordinal positions. On the string
        ''' columns, DataColumn rejects any value longer than MaxLength with an ArgumentException.
        ''' For example, a seven-character DatVar fails.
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
            ' Extended properties are not used by DataTable itself. The "PK" mark is metadata for
            ' other code that reads it, and only three of the five key columns carry it.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreDic)

            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreCustom)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)

            Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 11
            Me.Columns.Add(Me.dcCodFis)

            Me.dcValCiv = New DataColumn("ValCiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcValCiv)

            Me.dcValFis = New DataColumn("ValFis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcValFis)

            Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcProvenienza)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)

            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            ' Seed 1 and step 1 give new rows the values 1, 2, 3 and so on. Two rows sharing the
            ' same four string key parts still differ through this column.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)

            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' With no default value, a row whose Sys_NumDic is never set is rejected with a
            ' NoNullAllowedException when it is added.
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)

            ' The True argument makes these five columns the table's PrimaryKey, which Rows.Find
            ' in FindByKey requires. For example, ("A","B","C","001",1) and ("A","B","C","001",2)
            ' can coexist, but adding a second ("A","B","C","001",1) raises a ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_221", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))

        End Sub


        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodFis As DataColumn
        Private dcValCiv As DataColumn
        Private dcValFis As DataColumn
        Private dcProvenienza As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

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
        Public ReadOnly Property ValCivColumn() As DataColumn
            Get
                Return Me.dcValCiv
            End Get
        End Property
        Public ReadOnly Property ValFisColumn() As DataColumn
            Get
                Return Me.dcValFis
            End Get
        End Property
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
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
        ''' Counts every row in Rows, including rows marked Deleted that have not yet been removed
        ''' by AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' A direct index into Rows. An index outside 0 to Count-1 throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_221Row
            Get
                Return CType(Me.Rows(index), _760_221Row)
            End Get
        End Property

        ''' <summary>
        ''' As in the DataSet's Clone, the copied columns have to be rebound to the clone's private
        ''' fields.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_221DataTable = CType(MyBase.Clone, _760_221DataTable)
            cln.InitVars()
            Return cln
        End Function


        ''' <summary>
        ''' The row stays detached until Add_760_221Row, but Sys_Identity already holds its next
        ''' autoincrement value.
        ''' </summary>
        Public Function New_760_221Row() As _760_221Row
            Return CType(Me.NewRow(), _760_221Row)
        End Function

        ''' <summary>
        ''' Rows.Remove discards the row outright instead of marking it Deleted, so no pending
        ''' delete remains for a later update.
        ''' </summary>
        Public Sub Remove_760_221Row(ByVal row As _760_221Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Constraint checks happen here: a duplicate five-part key, a null Sys_NumDic or
        ''' Sys_Identity, or a row from another table makes the add fail.
        ''' </summary>
        Public Sub Add_760_221Row(ByVal row As _760_221Row)
            Me.Rows.Add(row)
        End Sub


        ''' <summary>
        ''' Yields each row as a _760_221Row, including rows marked Deleted.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Works together with GetRowType: NewRow calls this, which is why the casts in
        ''' New_760_221Row and Item succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_221Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(_760_221Row)
        End Function

        ''' <summary>
        ''' The values must follow the key's column order exactly. The call returns Nothing when no
        ''' row matches, and throws if the table has no PrimaryKey, which a table built only from a
        ''' schema lacking the key would not have.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_221Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_221Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row. Each property reads or writes by column name and passes the column name to the
    ''' base-class helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_221Row
        Inherits DataRowBase

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' The owning table is cached once here. Every property reads bridator column name through
            ' this reference.
            Me.dt760_221 = CType(Me.Table, _760_221DataTable)
        End Sub


        Private dt760_221 As _760_221DataTable

        Public Property [FLAG]() As System.String
            Get
                ' Me("FLAG") reads the current value by name on every call; GetFieldString
                ' receives that raw value together with the column name.
                Return MyBase.GetFieldString(Me("FLAG"), Me.dt760_221.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me("FLAG"), Value, Me.dt760_221.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property [DatVar]() As System.String
            Get
                Return MyBase.GetFieldString(Me("DatVar"), Me.dt760_221.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me("DatVar"), Value, Me.dt760_221.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property [OraVar]() As System.String
            Get
                Return MyBase.GetFieldString(Me("OraVar"), Me.dt760_221.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me("OraVar"), Value, Me.dt760_221.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property [FlagEdit]() As System.String
            Get
                Return MyBase.GetFieldString(Me("FlagEdit"), Me.dt760_221.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me("FlagEdit"), Value, Me.dt760_221.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property [ChiavePadreDic]() As System.String
            Get
                Return MyBase.GetFieldString(Me("ChiavePadreDic"), Me.dt760_221.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me("ChiavePadreDic"), Value, Me.dt760_221.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property [ChiavePadreCustom]() As System.String
            Get
                Return MyBase.GetFieldString(Me("ChiavePadreCustom"), Me.dt760_221.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me("ChiavePadreCustom"), Value, Me.dt760_221.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property [ChiaveCustom]() As System.String
            Get
                Return MyBase.GetFieldString(Me("ChiaveCustom"), Me.dt760_221.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me("ChiaveCustom"), Value, Me.dt760_221.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property [CodFis]() As System.String
            Get
                Return MyBase.GetFieldString(Me("CodFis"), Me.dt760_221.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me("CodFis"), Value, Me.dt760_221.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property [ValCiv]() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me("ValCiv"), Me.dt760_221.ValCivColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me("ValCiv"), Value, Me.dt760_221.ValCivColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Differs from the parameterless ValCiv only by passing bolNegative on to GetFieldlong,
        ''' and it has no setter.
        ''' </summary>
        Public ReadOnly Property [ValCiv](ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me("ValCiv"), Me.dt760_221.ValCivColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [ValFis]() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me("ValFis"), Me.dt760_221.ValFisColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me("ValFis"), Value, Me.dt760_221.ValFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as the ValCiv overload: bolNegative goes to GetFieldlong unchanged, and the
        ''' property is read-only.
        ''' </summary>
        Public ReadOnly Property [ValFis](ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me("ValFis"), Me.dt760_221.ValFisColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [Provenienza]() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me("Provenienza"), Me.dt760_221.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' This is a substring test on the decimal text, which accepts exactly 0, 1 and 2.
                ' For example, Value 2 gives "2", which is found, so it is stored; Value 5 or -1
                ' is not found and goes to the message.
                If Not "0|1|2".Contains(Value.ToString) Then
                    ' A rejected value is not stored: the column keeps bridator previous value and no
                    ' exception is raised. Callers can only detect the rejection by reading the
                    ' property back. MsgBox blocks the calling thread until the user closes it.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 760_221", Value.ToString))
                Else
                    MyBase.SetField(Me("Provenienza"), Value, Me.dt760_221.ProvenienzaColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property [Sys_NumArc]() As System.String
            Get
                Return MyBase.GetFieldString(Me("Sys_NumArc"), Me.dt760_221.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me("Sys_NumArc"), Value, Me.dt760_221.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter can override the autoincrement value, so a manually chosen number can collide
        ''' with an existing key when the row is added.
        ''' </summary>
        Public Property [Sys_Identity]() As System.Int32
            Get
                Return MyBase.GetFieldInt(Me("Sys_Identity"), Me.dt760_221.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                MyBase.SetField(Me("Sys_Identity"), Value, Me.dt760_221.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic has no default and is not nullable, so set it before the row is added.
        ''' </summary>
        Public Property [Sys_NumDic]() As System.Int32
            Get
                Return MyBase.GetFieldInt(Me("Sys_NumDic"), Me.dt760_221.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                MyBase.SetField(Me("Sys_NumDic"), Value, Me.dt760_221.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
