' Defines a typed ADO.NET DataSet that holds one table, "760_195", together with its typed table
' and row classes. A new instance builds the table's columns and its five-column primary key in
' code, while the serialization constructor rebuilds them by merging an XML schema string. In both
' cases the dataset's dt760_195 field and the table's dc column fields have to be bound to the
' live objects before the typed accessors are used. Rows read and write each field through
' base-class helpers, passing both the cached DataColumn and its name.
Option Strict Off
Option Explicit On 

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_195
    Inherits DataSetBase

    ''' <summary>
    ''' Cached typed table. InitClass sets it on a new instance and InitVars sets it after
    ''' deserialization or cloning. It stays Nothing when the deserialized schema has no "760_195"
    ''' table.
    ''' </summary>
    Private dt760_195 As _760_195DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
    ''' <summary>
    ''' Deserialization path. The table is only recreated if the "XmlSchema" entry holds a schema
    ''' string, and the fallback builds it exactly as the public constructor does.
    ''' </summary>
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As StreamingContext)

        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New IO.StringReader(strSchema)))
            ' The table constructor that takes a DataTable copies only its name, not its columns.
            ' The table therefore enters the collection empty and relies on the Merge below to
            ' receive its schema.
            If Not (ds.Tables("760_195") Is Nothing) Then Tables.Add(New _760_195DataTable(ds.Tables("760_195")))

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add creates every column, key and constraint from the schema.
            ' The table made on the line above has no columns of bridator own until this call.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Runs after Merge so that the column fields find the merged columns by name.
            InitVars()
        Else
            ' There was no schema to read, so the table and bridator constraints are built in code as
            ' for a new instance.
            InitClass()
        End If
        ' Runs in both branches, so the table and its constraints already exist when this call is
        ' reached.
        GetSerializationData(info, context)
    End Sub
    Friend Sub InitVars()
        ' Looks the table up by name. The CType fails only if a table with that name exists but is
        ' not of the typed class.
        dt760_195 = CType(Tables("760_195"), _760_195DataTable)
        If Not dt760_195 Is Nothing Then dt760_195.InitVars()
    End Sub

    Private Sub InitClass()

        Me.DataSetName = "ds760_195"
        Me.EnforceConstraints = True
        dt760_195 = New _760_195DataTable
        Tables.Add(dt760_195)
    End Sub
    ''' <summary>
    ''' Returning False tells the DataSet not to serialize Tables and Relations as properties of
    ''' their own. Tables come back through the schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Linear scan that returns the first table whose runtime type equals objtype exactly, so a
    ''' subclass or base type does not match. Returns Nothing if no table matches. If objtype is not
    ''' a DataTableBase type, the cast on a matching table throws.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As Data.DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    Public ReadOnly Property _760_195() As _760_195DataTable
        Get
            Return dt760_195
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        ' The copy must have bridator cached table and column fields rebound to bridator own objects.
        Dim cln As ds760_195 = CType(MyBase.Clone, ds760_195)
        ' Without this call, the clone's _760_195 property would not point at the clone's own
        ' table.
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_195DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        Dim dcFLAG As DataColumn
        Dim dcDatVar As DataColumn
        Dim dcOraVar As DataColumn
        Dim dcFlagEdit As DataColumn
        Dim dcChiavePadreDic As DataColumn
        Dim dcChiavePadreCustom As DataColumn
        Dim dcChiaveCustom As DataColumn
        Dim dcChiaveMov As DataColumn
        Dim dcCalcolo As DataColumn
        Dim dcCodCred As DataColumn
        Dim dcAnnoRif As DataColumn
        Dim dcAmmEcc As DataColumn
        Dim dcCredito As DataColumn
        Dim dcResiduo As DataColumn
        Dim dcCalResiduo As DataColumn
        Dim dcSys_NumArc As DataColumn
        Dim dcSys_Identity As DataColumn
        Dim dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("760_195")
            InitClass()
            ' These base-class settings repeat in the DataTable-taking constructor below, so a
            ' change to one must be made in both.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Used only on the deserialization path. InitClass is skipped here because the merged
        ''' schema supplies the columns and the unique constraint.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Looks up by name, so a column missing from a merged schema leaves bridator field Nothing, and
        ''' bridator accessors then fail.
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
            dcCodCred = MyBase.Columns("CodCred")
            dcAnnoRif = MyBase.Columns("AnnoRif")
            dcAmmEcc = MyBase.Columns("AmmEcc")
            dcCredito = MyBase.Columns("Credito")
            dcResiduo = MyBase.Columns("Residuo")
            dcCalResiduo = MyBase.Columns("CalResiduo")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Builds every column in a fixed order and then the key constraint, which needs its five
        ''' column fields already assigned. InitVars must later find these same names in a merged
        ''' schema.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' A string longer than MaxLength is rejected by the column itself. For example, a
            ' five-character value stored into OraVar, whose limit is 4, raises an
            ' ArgumentException.
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' Adds an ExtendedProperties entry "PK" = True. This marker is set on ChiavePadreDic,
            ' ChiavePadreCustom, ChiaveCustom and ChiaveMov.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveMov)
            ' Numeric columns (Short for Calcolo and CalResiduo, Long for AmmEcc, Credito and
            ' Residuo) carry no MaxLength.
            dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcolo)
            dcCodCred = New DataColumn("CodCred", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodCred.MaxLength = 2
            Columns.Add(dcCodCred)
            dcAnnoRif = New DataColumn("AnnoRif", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoRif.MaxLength = 4
            Columns.Add(dcAnnoRif)
            dcAmmEcc = New DataColumn("AmmEcc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAmmEcc)
            dcCredito = New DataColumn("Credito", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCredito)
            dcResiduo = New DataColumn("Residuo", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcResiduo)
            dcCalResiduo = New DataColumn("CalResiduo", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalResiduo)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Auto-increment values are assigned when a row is created. On a fresh table the first
            ' New_760_195Row gets 1 and the next gets 2, and the counter does not go back when a
            ' row is discarded.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' This column has no default and no auto-increment, so a row must have Sys_NumDic set
            ' before it is added, or the add fails on the null value.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' The True argument makes these five columns the table's primary key, and FindByKey
            ' depends on that. Two rows with ChiavePadreDic "0001", ChiavePadreCustom "A",
            ' ChiaveCustom "B", ChiaveMov "0002" and Sys_NumArc "001" conflict and the second add
            ' throws a ConstraintException. If only Sys_NumArc differs, for example "002", both
            ' rows are accepted.
            Constraints.Add(New UniqueConstraint("Uqc760_195", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

        ''' <summary>
        ''' The column properties below return the cached fields. After deserialization they are
        ''' only valid once InitVars has run.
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

        Public ReadOnly Property AmmEccColumn() As DataColumn
            Get
                Return dcAmmEcc
            End Get
        End Property

        Public ReadOnly Property CreditoColumn() As DataColumn
            Get
                Return dcCredito
            End Get
        End Property

        Public ReadOnly Property ResiduoColumn() As DataColumn
            Get
                Return dcResiduo
            End Get
        End Property

        Public ReadOnly Property CalResiduoColumn() As DataColumn
            Get
                Return dcCalResiduo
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
        ''' Counts every row in the collection, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast always succeeds because NewRowFromBuilder makes every row a _760_195Row. An
        ''' index outside 0 to Count - 1 throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_195Row
            Get
                Return CType(Rows(index), _760_195Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_195DataTable = CType(MyBase.Clone, _760_195DataTable)
            ' The base clone has new column objects, so the dc fields are rebound to them by name.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Returns a detached row that already has its Sys_Identity value. It belongs to no
        ''' collection until Add_760_195Row is called, so primary-key and null checks apply only at
        ''' that point.
        ''' </summary>
        Public Function New_760_195Row() As _760_195Row
            Return CType(NewRow(), _760_195Row)
        End Function

        Public Sub Remove_760_195Row(ByVal row As _760_195Row)
            ' Rows.Remove takes the row out at once rather than marking it Deleted, so it leaves
            ' no Deleted state for a later AcceptChanges or update to see.
            Rows.Remove(row)
        End Sub

        Public Sub Add_760_195Row(ByVal row As _760_195Row)
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields the rows as untyped DataRow objects, so callers cast each item to
            ' _760_195Row.
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The table calls this factory for every row it creates, and the typed Item indexer and
        ''' FindByKey casts rely on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_195Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_195Row)
        End Function

        ''' <summary>
        ''' The arguments must be passed in the same order as the constraint's columns. A row is
        ''' returned only on an exact match of all five values, and Nothing otherwise. Find throws
        ''' if the table has no primary key, for example when a merged schema lacked the constraint.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_195Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_195Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_195Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Dim dt760_195 As _760_195DataTable

        ''' <summary>
        ''' A row's table never changes, so the typed table is cast once here and reused by every
        ''' accessor.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            dt760_195 = CType(Me.Table, _760_195DataTable)
        End Sub

        ''' <summary>
        ''' Each accessor passes the current column value and the column name to the DataRowBase
        ''' helpers, and the same pattern repeats for every field below.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_195.FLAGColumn), dt760_195.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_195.FLAGColumn), Value, dt760_195.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_195.DatVarColumn), dt760_195.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_195.DatVarColumn), Value, dt760_195.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_195.OraVarColumn), dt760_195.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_195.OraVarColumn), Value, dt760_195.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_195.FlagEditColumn), dt760_195.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_195.FlagEditColumn), Value, dt760_195.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_195.ChiavePadreDicColumn), dt760_195.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_195.ChiavePadreDicColumn), Value, dt760_195.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_195.ChiavePadreCustomColumn), dt760_195.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_195.ChiavePadreCustomColumn), Value, dt760_195.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_195.ChiaveCustomColumn), dt760_195.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_195.ChiaveCustomColumn), Value, dt760_195.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_195.ChiaveMovColumn), dt760_195.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_195.ChiaveMovColumn), Value, dt760_195.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Short
            Get
                Return GetFieldShort(Me(dt760_195.CalcoloColumn), dt760_195.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_195.CalcoloColumn), Value, dt760_195.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property CodCred() As String
            Get
                Return GetFieldString(Me(dt760_195.CodCredColumn), dt760_195.CodCredColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_195.CodCredColumn), Value, dt760_195.CodCredColumn.ColumnName)
            End Set
        End Property

        Public Property AnnoRif() As String
            Get
                Return GetFieldString(Me(dt760_195.AnnoRifColumn), dt760_195.AnnoRifColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_195.AnnoRifColumn), Value, dt760_195.AnnoRifColumn.ColumnName)
            End Set
        End Property

        Public Property AmmEcc() As Long
            Get
                Return GetFieldlong(Me(dt760_195.AmmEccColumn), dt760_195.AmmEccColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_195.AmmEccColumn), Value, dt760_195.AmmEccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same AmmEcc column but also hands bolNegative to GetFieldlong.
        ''' It has no setter. Credito and Residuo follow the same pattern.
        ''' </summary>
        Public ReadOnly Property AmmEcc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_195.AmmEccColumn), dt760_195.AmmEccColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Credito() As Long
            Get
                Return GetFieldlong(Me(dt760_195.CreditoColumn), dt760_195.CreditoColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_195.CreditoColumn), Value, dt760_195.CreditoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Credito(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_195.CreditoColumn), dt760_195.CreditoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Residuo() As Long
            Get
                Return GetFieldlong(Me(dt760_195.ResiduoColumn), dt760_195.ResiduoColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_195.ResiduoColumn), Value, dt760_195.ResiduoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Residuo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_195.ResiduoColumn), dt760_195.ResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalResiduo() As Short
            Get
                Return GetFieldShort(Me(dt760_195.CalResiduoColumn), dt760_195.CalResiduoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_195.CalResiduoColumn), Value, dt760_195.CalResiduoColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_195.Sys_NumArcColumn), dt760_195.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_195.Sys_NumArcColumn), Value, dt760_195.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter and setter pass through the same helpers as the other fields. Values normally
        ''' come from the column's auto-increment, and a setter value that repeats another row's
        ''' number is not rejected, since Sys_Identity is not in the unique constraint.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_195.Sys_IdentityColumn), dt760_195.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_195.Sys_IdentityColumn), Value, dt760_195.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter is the only way the shown code fills this non-null column, so it must be
        ''' called before Add_760_195Row.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_195.Sys_NumDicColumn), dt760_195.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_195.Sys_NumDicColumn), Value, dt760_195.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
