' Defines a typed DataSet that holds one table named "760_186" with nineteen columns, plus a typed
' row class whose properties read and write those columns through helper methods inherited from
' DataRowBase. The dataset either builds the table from scratch through InitClass, or, when it is
' deserialized, rebuilds it from an XML schema string and then rebinds its cached fields with
' InitVars. Caching runs in three layers: the dataset caches its table, the table caches its
' DataColumn objects, and each row caches its table. Any path that makes a table without running
' InitClass, such as deserialization or Clone, must therefore call InitVars before any row
' property is used. Rows are keyed by five string columns, which FindByKey looks up in the same
' order.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), DebuggerStepThrough()> Public Class ds760_186
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table. InitClass sets it on a fresh instance and InitVars sets
    ''' it after deserialization or cloning; the _760_186 property returns it without any lookup.
    ''' </summary>
    Private dt760_186 As _760_186DataTable

    ''' <summary>
    ''' Builds an empty dataset that has the typed table and all its columns and key already in
    ''' place.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It rebuilds the schema from the stored XML rather than running
    ''' InitClass, so the typed table's columns come from that schema.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' SerializationInfo.GetValue throws if the "XmlSchema" entry is absent, so the Else branch
        ' runs only when the entry exists but holds Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' If the schema has no table with this name, no typed table is added, and after the
            ' merge the cached field stays Nothing.
            If (Not (ds.Tables("760_186")) Is Nothing) Then
                ' The DataTable-taking constructor copies only the table name, so this adds an
                ' empty typed table; the Merge below supplies its columns.
                Me.Tables.Add(New _760_186DataTable(ds.Tables("760_186")))
            End If

            Me.DataSetName = ds.DataSetName
            ' EnforceConstraints is copied before the merge, so the constraints that the merge
            ' brings in follow the stored setting.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, the merge adds every column, constraint and table from
            ' the schema that this dataset lacks. It brings in no rows, because the temporary
            ' dataset holds only a schema.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Needed after Merge: the typed table only has bridator columns now, and the cached column
            ' fields must be bound to them.
            InitVars()
        Else
            InitClass()

        End If

        ' Runs last, after the table and its cached fields exist, whichever branch was taken.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table and bridator column fields by name. If the table is missing, the field
    ''' stays Nothing and no column lookup is done.
    ''' </summary>
    Friend Sub InitVars()
        ' CType throws InvalidCastException if a table with this name exists but is a plain
        ' DataTable rather than the typed class.
        dt760_186 = CType(Me.Tables("760_186"), _760_186DataTable)
        If Not dt760_186 Is Nothing Then dt760_186.InitVars()
    End Sub

    ''' <summary>
    ''' Used only by the parameterless constructor; the deserialization constructor falls back to it
    ''' only when the stored schema is Nothing.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_186"
        Me.EnforceConstraints = True

        ' The typed table's own parameterless constructor creates every column and the key
        ' constraint, so nothing more is needed here.
        dt760_186 = New _760_186DataTable()
        Me.Tables.Add(dt760_186)
    End Sub

    ''' <summary>
    ''' Returning False stops the Tables collection from being persisted as a property value; the
    ''' table is rebuilt either by InitClass or from the stored schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Likewise keeps the Relations collection from being persisted; the schema defines no
    ''' relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype. Tables of a derived type do
    ''' not match, and the result is Nothing when no table matches or when the collection is empty.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim tbl As DataTable

        For Each tbl In Me.Tables
            If tbl.GetType.Equals(objtype) Then Return tbl

        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, which is Nothing if a deserialized schema lacked the table.
    ''' </summary>
    Public ReadOnly Property _760_186() As _760_186DataTable
        Get
            Return dt760_186
        End Get
    End Property

    ''' <summary>
    ''' The base Clone builds a new instance with the copied schema. InitVars then points the
    ''' clone's cached fields at bridator own table, not at this one's.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_186 = CType(MyBase.Clone, ds760_186)
        ' Without this call the clone's cached table field would stay Nothing, because the base
        ' Clone does not go through InitClass.
        cln.InitVars()
        Return cln
    End Function

    ' ''' <summary>
    ' ''' Represents the strongly named DataTable class.
    ' ''' </summary>
    <DebuggerStepThrough()> Public Class _760_186DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Cached column references that the row properties use. InitClass fills them when it
        ''' creates the columns, and InitVars refills them by name on tables built any other way.
        ''' </summary>
        Private dcFLAG As DataColumn
            Private dcDatVar As DataColumn
            Private dcOraVar As DataColumn
            Private dcFlagEdit As DataColumn
            Private dcChiavePadreDic As DataColumn
            Private dcChiavePadreCustom As DataColumn
            Private dcChiaveCustom As DataColumn
            Private dcChiaveMov As DataColumn
            Private dcCalcolo As DataColumn
            Private dcAnnoForm As DataColumn
            Private dcCodCred As DataColumn
            Private dcAnnoRif As DataColumn
            Private dcResiduo As DataColumn
            Private dcCreUtil As DataColumn
            Private dcResiduo3112 As DataColumn
            Private dcCalResiduo3112 As DataColumn
            Private dcSys_NumArc As DataColumn
            Private dcSys_Identity As DataColumn
            Private dcSys_NumDic As DataColumn

            ''' <summary>
            ''' Builds a table that has its full column set and key. The five base properties are
            ''' set after InitClass and carry the same values as in the other constructor, so the
            ''' two must be changed together.
            ''' </summary>
            Friend Sub New()
                MyBase.New("760_186")
                InitClass()
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name from the given table: no columns, rows or constraints are copied, so
        ''' InitVars has to run once columns exist.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Looks columns up by name. A column missing from a loaded schema leaves bridator field
        ''' Nothing, and the matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcCalcolo = MyBase.Columns("Calcolo")
            dcAnnoForm = MyBase.Columns("AnnoForm")
            dcCodCred = MyBase.Columns("CodCred")
            dcAnnoRif = MyBase.Columns("AnnoRif")
            dcResiduo = MyBase.Columns("Residuo")
            dcCreUtil = MyBase.Columns("CreUtil")
            dcResiduo3112 = MyBase.Columns("Residuo3112")
            dcCalResiduo3112 = MyBase.Columns("CalResiduo3112")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the nineteen columns in a fixed order. String columns get a MaxLength, so
        ''' DataColumn rejects longer values; a seven-character value in DatVar (limit 6) fails, for
        ''' example. Int16, Int64 and Int32 columns carry no length limit.
        ''' </summary>
        Private Sub InitClass()
                    dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
                    dcFLAG.MaxLength = 1
                    MyBase.Columns.Add(dcFLAG)
                    dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
                    dcDatVar.MaxLength = 6
                    MyBase.Columns.Add(dcDatVar)
                    dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
                    dcOraVar.MaxLength = 4
                    MyBase.Columns.Add(dcOraVar)
                    dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
                    dcFlagEdit.MaxLength = 1
                    MyBase.Columns.Add(dcFlagEdit)
                    dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
                    dcChiavePadreDic.MaxLength = 4
            ' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom and ChiaveMov carry a "PK" extended
            ' property. Sys_NumArc is also part of the key constraint below but has no such
            ' marker.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
                    MyBase.Columns.Add(dcChiavePadreDic)
                    dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
                    dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
                    MyBase.Columns.Add(dcChiavePadreCustom)
                    dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
                    dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
                    MyBase.Columns.Add(dcChiaveCustom)
                    dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
                    dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
                    MyBase.Columns.Add(dcChiaveMov)
                    dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                    MyBase.Columns.Add(dcCalcolo)
                    dcAnnoForm = New DataColumn("AnnoForm", GetType(System.String), Nothing, System.Data.MappingType.Element)
                    dcAnnoForm.MaxLength = 4
                    MyBase.Columns.Add(dcAnnoForm)
                    dcCodCred = New DataColumn("CodCred", GetType(System.String), Nothing, System.Data.MappingType.Element)
                    dcCodCred.MaxLength = 2
                    MyBase.Columns.Add(dcCodCred)
                    dcAnnoRif = New DataColumn("AnnoRif", GetType(System.String), Nothing, System.Data.MappingType.Element)
                    dcAnnoRif.MaxLength = 4
                    MyBase.Columns.Add(dcAnnoRif)
                    dcResiduo = New DataColumn("Residuo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
                    MyBase.Columns.Add(dcResiduo)
                    dcCreUtil = New DataColumn("CreUtil", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
                    MyBase.Columns.Add(dcCreUtil)
                    dcResiduo3112 = New DataColumn("Residuo3112", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
                    MyBase.Columns.Add(dcResiduo3112)
                    dcCalResiduo3112 = New DataColumn("CalResiduo3112", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                    MyBase.Columns.Add(dcCalResiduo3112)
                    dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
                    dcSys_NumArc.MaxLength = 3
                    MyBase.Columns.Add(dcSys_NumArc)
                    dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                    ' Identity values are generated by the table: with seed 1 and step 1, the
                    ' first row created gets 1 and the next gets 2, within this table instance.
                    dcSys_Identity.AllowDBNull = False
                    dcSys_Identity.AutoIncrement = True
                    dcSys_Identity.AutoIncrementSeed = 1
                    dcSys_Identity.AutoIncrementStep = 1
                    MyBase.Columns.Add(dcSys_Identity)
                    dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                    ' No default value is set and nulls are refused, so a row must get Sys_NumDic
                    ' before it is added. Otherwise Rows.Add throws NoNullAllowedException.
                    dcSys_NumDic.AllowDBNull = False
                    MyBase.Columns.Add(dcSys_NumDic)
                    ' The True argument makes these five columns the primary key, which marks them
                    ' as non-nullable and lets Rows.Find work. While constraints are enforced,
                    ' adding a second row with the same five values throws ConstraintException.
                    Me.Constraints.Add(New UniqueConstraint("Uqc760_186", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

            ''' <summary>
            ''' Each Column property returns its cached field. The field is Nothing until InitClass
            ''' or InitVars has run, or when a loaded schema lacks that column.
            ''' </summary>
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

            Public ReadOnly Property ChiaveMovColumn() As DataColumn
                Get
                    Return dcChiaveMov
                End Get
            End Property

            Public ReadOnly Property CalcoloColumn() As DataColumn
                Get
                    Return dcCalcolo
                End Get
            End Property

            Public ReadOnly Property AnnoFormColumn() As DataColumn
                Get
                    Return dcAnnoForm
                End Get
            End Property

            Public ReadOnly Property CodCredColumn() As DataColumn
                Get
                    Return dcCodCred
                End Get
            End Property

            Public ReadOnly Property AnnoRifColumn() As DataColumn
                Get
                    Return dcAnnoRif
                End Get
            End Property

            Public ReadOnly Property ResiduoColumn() As DataColumn
                Get
                    Return dcResiduo
                End Get
            End Property

            Public ReadOnly Property CreUtilColumn() As DataColumn
                Get
                    Return dcCreUtil
                End Get
            End Property

            Public ReadOnly Property Residuo3112Column() As DataColumn
                Get
                    Return dcResiduo3112
                End Get
            End Property

            Public ReadOnly Property CalResiduo3112Column() As DataColumn
                Get
                    Return dcCalResiduo3112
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
            ''' Counts every row in the collection, including rows marked deleted but not yet
            ''' accepted.
            ''' </summary>
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            ''' <summary>
            ''' The index goes straight to Rows, so an out-of-range index throws there. The cast
            ''' succeeds because every row is created through NewRowFromBuilder.
            ''' </summary>
            Public Default ReadOnly Property Item(ByVal index As Integer) As _760_186Row
                Get
                    Return CType(Me.Rows(index), _760_186Row)
                End Get
            End Property

            ''' <summary>
            ''' As with the dataset, the cloned table needs bridator own column fields bound to bridator own
            ''' columns.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As _760_186DataTable = CType(MyBase.Clone, _760_186DataTable)
                cln.InitVars()
                Return cln
            End Function

            ''' <summary>
            ''' NewRow goes through NewRowFromBuilder, so the row is typed and already has its
            ''' identity value, but it is detached until Add_760_186Row is called.
            ''' </summary>
            Public Function New_760_186Row() As _760_186Row
                Return CType(Me.NewRow, _760_186Row)
            End Function

            ''' <summary>
            ''' DataRowCollection.Remove deletes the row and accepts the change at once, so no
            ''' pending deletion is left for an update to pick up.
            ''' </summary>
            Public Sub Remove_760_186Row(ByVal row As _760_186Row)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' The row must come from this table and must not be added yet. Constraint checks
            ''' happen here, so a duplicate key or a missing Sys_NumDic throws at this point.
            ''' </summary>
            Public Sub Add_760_186Row(ByVal row As _760_186Row)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Enumerates the underlying rows as Object; callers who use For Each must cast each
            ''' item to _760_186Row.
            ''' </summary>
            Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator()
            End Function

            ''' <summary>
            ''' DataTable calls this for every new row, which is what makes NewRow and the Item cast
            ''' return _760_186Row.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New _760_186Row(builder)
            End Function

            ''' <summary>
            ''' Tells DataTable which row class to use when it builds typed row arrays.
            ''' </summary>
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(_760_186Row)
            End Function

            ''' <summary>
            ''' The values must follow the key order in the constraint: ChiavePadreDic,
            ''' ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc. Returns Nothing when no row
            ''' matches; Rows.Find throws MissingPrimaryKeyException if the table has no primary
            ''' key.
            ''' </summary>
            Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_186Row
                Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_186Row)
            End Function

        End Class

    ' ''' <summary>
    ' ''' Represents strongly named DataRow class.
    ' ''' </summary>
    <DebuggerStepThrough()> Public Class _760_186Row
        Inherits DataRowBase

        ''' <summary>
        ''' Typed table this row was built for, taken from the builder when the row is created.
        ''' Every property below reads bridator column through it.
        ''' </summary>
        Private dt760_186 As _760_186DataTable

        ''' <summary>
        ''' Me.Table is already set when the builder constructs the row, so the cast here always
        ''' sees the owning typed table.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_186 = CType(Me.Table, _760_186DataTable)
        End Sub

            ''' <summary>
            ''' Every property below follows the same pattern: the getter passes the current cell
            ''' value and the column name to a typed base helper, and the setter hands the value and
            ''' column name to SetField.
            ''' </summary>
            Public Property FLAG() As String
                Get
                    Return MyBase.GetFieldString(Me(dt760_186.FLAGColumn), dt760_186.FLAGColumn.ColumnName)
                End Get
                Set(ByVal Value As String)
                    MyBase.SetField(Me(dt760_186.FLAGColumn), Value, dt760_186.FLAGColumn.ColumnName)
                End Set
            End Property

            Public Property DatVar() As String
                Get
                    Return MyBase.GetFieldString(Me(dt760_186.DatVarColumn), dt760_186.DatVarColumn.ColumnName)
                End Get
                Set(ByVal Value As String)
                    MyBase.SetField(Me(dt760_186.DatVarColumn), Value, dt760_186.DatVarColumn.ColumnName)
                End Set
            End Property

            Public Property OraVar() As String
                Get
                    Return MyBase.GetFieldString(Me(dt760_186.OraVarColumn), dt760_186.OraVarColumn.ColumnName)
                End Get
                Set(ByVal Value As String)
                    MyBase.SetField(Me(dt760_186.OraVarColumn), Value, dt760_186.OraVarColumn.ColumnName)
                End Set
            End Property

            Public Property FlagEdit() As String
                Get
                    Return MyBase.GetFieldString(Me(dt760_186.FlagEditColumn), dt760_186.FlagEditColumn.ColumnName)
                End Get
                Set(ByVal Value As String)
                    MyBase.SetField(Me(dt760_186.FlagEditColumn), Value, dt760_186.FlagEditColumn.ColumnName)
                End Set
            End Property

            Public Property ChiavePadreDic() As String
                Get
                    Return MyBase.GetFieldString(Me(dt760_186.ChiavePadreDicColumn), dt760_186.ChiavePadreDicColumn.ColumnName)
                End Get
                Set(ByVal Value As String)
                    MyBase.SetField(Me(dt760_186.ChiavePadreDicColumn), Value, dt760_186.ChiavePadreDicColumn.ColumnName)
                End Set
            End Property

            Public Property ChiavePadreCustom() As String
                Get
                    Return MyBase.GetFieldString(Me(dt760_186.ChiavePadreCustomColumn), dt760_186.ChiavePadreCustomColumn.ColumnName)
                End Get
                Set(ByVal Value As String)
                    MyBase.SetField(Me(dt760_186.ChiavePadreCustomColumn), Value, dt760_186.ChiavePadreCustomColumn.ColumnName)
                End Set
            End Property

            Public Property ChiaveCustom() As String
                Get
                    Return MyBase.GetFieldString(Me(dt760_186.ChiaveCustomColumn), dt760_186.ChiaveCustomColumn.ColumnName)
                End Get
                Set(ByVal Value As String)
                    MyBase.SetField(Me(dt760_186.ChiaveCustomColumn), Value, dt760_186.ChiaveCustomColumn.ColumnName)
                End Set
            End Property

            Public Property ChiaveMov() As String
                Get
                    Return MyBase.GetFieldString(Me(dt760_186.ChiaveMovColumn), dt760_186.ChiaveMovColumn.ColumnName)
                End Get
                Set(ByVal Value As String)
                    MyBase.SetField(Me(dt760_186.ChiaveMovColumn), Value, dt760_186.ChiaveMovColumn.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' Calcolo is an Int16 column, so the getter goes through the Short helper and not the
            ''' string one.
            ''' </summary>
            Public Property Calcolo() As Short
                Get
                    Return MyBase.GetFieldShort(Me(dt760_186.CalcoloColumn), dt760_186.CalcoloColumn.ColumnName)
                End Get
                Set(ByVal Value As Short)
                    MyBase.SetField(Me(dt760_186.CalcoloColumn), Value, dt760_186.CalcoloColumn.ColumnName)
                End Set
            End Property

            Public Property AnnoForm() As String
                Get
                    Return MyBase.GetFieldString(Me(dt760_186.AnnoFormColumn), dt760_186.AnnoFormColumn.ColumnName)
                End Get
                Set(ByVal Value As String)
                    MyBase.SetField(Me(dt760_186.AnnoFormColumn), Value, dt760_186.AnnoFormColumn.ColumnName)
                End Set
            End Property

            Public Property CodCred() As String
                Get
                    Return MyBase.GetFieldString(Me(dt760_186.CodCredColumn), dt760_186.CodCredColumn.ColumnName)
                End Get
                Set(ByVal Value As String)
                    MyBase.SetField(Me(dt760_186.CodCredColumn), Value, dt760_186.CodCredColumn.ColumnName)
                End Set
            End Property

            Public Property AnnoRif() As String
                Get
                    Return MyBase.GetFieldString(Me(dt760_186.AnnoRifColumn), dt760_186.AnnoRifColumn.ColumnName)
                End Get
                Set(ByVal Value As String)
                    MyBase.SetField(Me(dt760_186.AnnoRifColumn), Value, dt760_186.AnnoRifColumn.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' The plain getter always passes False as the third argument to GetFieldlong; the
            ''' overload that follows lets the caller choose that argument.
            ''' </summary>
            Public Property Residuo() As Long
                Get
                    Return MyBase.GetFieldlong(Me(dt760_186.ResiduoColumn), dt760_186.ResiduoColumn.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    MyBase.SetField(Me(dt760_186.ResiduoColumn), Value, dt760_186.ResiduoColumn.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' A read-only overload of Residuo over the same column, differing only in the
            ''' bolNegative argument forwarded to GetFieldlong. Writes still go through the
            ''' parameterless property.
            ''' </summary>
            Public ReadOnly Property Residuo(ByVal bolNegative As Boolean) As Long
                Get
                    Return MyBase.GetFieldlong(Me(dt760_186.ResiduoColumn), dt760_186.ResiduoColumn.ColumnName, bolNegative)
                End Get
            End Property

            Public Property CreUtil() As Long
                Get
                    Return MyBase.GetFieldlong(Me(dt760_186.CreUtilColumn), dt760_186.CreUtilColumn.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    MyBase.SetField(Me(dt760_186.CreUtilColumn), Value, dt760_186.CreUtilColumn.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' Same pairing as Residuo: the parameterless CreUtil passes False, and this overload
            ''' forwards the caller's flag.
            ''' </summary>
            Public ReadOnly Property CreUtil(ByVal bolNegative As Boolean) As Long
                Get
                    Return MyBase.GetFieldlong(Me(dt760_186.CreUtilColumn), dt760_186.CreUtilColumn.ColumnName, bolNegative)
                End Get
            End Property

            Public Property Residuo3112() As Long
                Get
                    Return MyBase.GetFieldlong(Me(dt760_186.Residuo3112Column), dt760_186.Residuo3112Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    MyBase.SetField(Me(dt760_186.Residuo3112Column), Value, dt760_186.Residuo3112Column.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' Same pairing as Residuo, over the Residuo3112 column.
            ''' </summary>
            Public ReadOnly Property Residuo3112(ByVal bolNegative As Boolean) As Long
                Get
                    Return MyBase.GetFieldlong(Me(dt760_186.Residuo3112Column), dt760_186.Residuo3112Column.ColumnName, bolNegative)
                End Get
            End Property

            ''' <summary>
            ''' Int16 column read through GetFieldShort, like Calcolo.
            ''' </summary>
            Public Property CalResiduo3112() As Short
                Get
                    Return MyBase.GetFieldShort(Me(dt760_186.CalResiduo3112Column), dt760_186.CalResiduo3112Column.ColumnName)
                End Get
                Set(ByVal Value As Short)
                    MyBase.SetField(Me(dt760_186.CalResiduo3112Column), Value, dt760_186.CalResiduo3112Column.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' Sys_NumArc is the fifth key column, so changing it on an added row can break
            ''' uniqueness against another row.
            ''' </summary>
            Public Property Sys_NumArc() As String
                Get
                    Return MyBase.GetFieldString(Me(dt760_186.Sys_NumArcColumn), dt760_186.Sys_NumArcColumn.ColumnName)
                End Get
                Set(ByVal Value As String)
                    MyBase.SetField(Me(dt760_186.Sys_NumArcColumn), Value, dt760_186.Sys_NumArcColumn.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' The column generates its values automatically, but the setter still writes whatever
            ''' value it is given through SetField.
            ''' </summary>
            Public Property Sys_Identity() As Integer
                Get
                    Return MyBase.GetFieldInt(Me(dt760_186.Sys_IdentityColumn), dt760_186.Sys_IdentityColumn.ColumnName)
                End Get
                Set(ByVal Value As Integer)
                    MyBase.SetField(Me(dt760_186.Sys_IdentityColumn), Value, dt760_186.Sys_IdentityColumn.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' Integer column that refuses null; it must be set before the row is added to the
            ''' table.
            ''' </summary>
            Public Property Sys_NumDic() As Integer
                Get
                    Return MyBase.GetFieldInt(Me(dt760_186.Sys_NumDicColumn), dt760_186.Sys_NumDicColumn.ColumnName)
                End Get
                Set(ByVal Value As Integer)
                    MyBase.SetField(Me(dt760_186.Sys_NumDicColumn), Value, dt760_186.Sys_NumDicColumn.ColumnName)
                End Set
            End Property

    End Class

End Class
