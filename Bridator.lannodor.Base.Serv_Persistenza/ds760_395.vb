' Defines a typed DataSet holding one table named 760_395, with a nested typed table and a typed
' row that give named, typed access to its 25 columns. The public constructor builds the schema in
' code, while the serialization constructor rebuilds it from a stored XML schema and merges it in.
' Both data set and table cache their columns in private fields. Any path that creates or replaces
' the table, such as deserializing or cloning, must call InitVars before the row properties are
' used. Rows cache their owning table and pass each read and write through base helpers, together
' with the column's name.
Option Strict Off
Option Explicit On

Imports System


Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Attributes apply to the whole data set; the nested table and row classes carry their own
''' DebuggerStepThrough.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_395
    Inherits DataSetBase

#Region " Construzione "

    ''' <summary>
    ''' Builds the schema from code, so the table and all its column fields are ready as soon as the
    ''' constructor returns.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub


    ''' <summary>
    ''' Deserialization path: the schema travels as a string under the XmlSchema entry. The table,
    ''' its fields and the data set settings are rebuilt from it before the remaining serialized
    ''' data is read.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()


        ' SerializationInfo.GetValue throws when no entry has this name, so the Else branch runs
        ' only when the stored value itself is Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            ' A scratch data set reads the schema, so the typed table can be created and added
            ' under the same name before any merge happens.
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table is added before Merge, so Merge matches it by name and fills it,
            ' instead of adding a second, untyped table. If the schema has no 760_395 table,
            ' nothing is added and the _760_395 property stays Nothing.
            If Not ds.Tables("760_395") Is Nothing Then Me.Tables.Add(New _760_395DataTable(ds.Tables("760_395")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge add the columns that the name-only typed table
            ' lacks, so its shape ends up matching the stored schema.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after Merge: before it, the typed table has no columns, and every column
            ' field would bind to Nothing.
            InitVars()
        Else
            InitClass()
        End If
        ' Called last, once the tables and column fields exist, so whatever it reads in the base
        ' class finds a fully shaped data set.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the data set's table field by name and then the table's column fields. It is called
    ''' after deserialization and by Clone, because both produce a table that the private fields do
    ''' not yet point at.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_395 = CType(Me.Tables("760_395"), _760_395DataTable)
        If Not Me.dt760_395 Is Nothing Then dt760_395.InitVars()
    End Sub

    Private Sub InitClass()
        ' EnforceConstraints True makes the unique constraint added in the table's InitClass
        ' active on every Rows.Add and on every key change.
        Me.DataSetName = "ds760_395"
        Me.EnforceConstraints = True

        dt760_395 = New _760_395DataTable()
        Me.Tables.Add(dt760_395)
    End Sub
#End Region

#Region " Shape del DataSet "

    ''' <summary>
    ''' The Tables collection is rebuilt by the constructors and is not serialized on bridator own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' No relations are created anywhere in this class, and the deserialization constructor
    ''' rebuilds the shape from the XmlSchema entry.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#End Region

#Region " Gestione Tabelle "

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, so a base or derived type
    ''' does not match. Returns Nothing when none matches. For example, GetType(_760_395DataTable)
    ''' returns the single table built here.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim tbl As DataTable
        For Each tbl In Me.Tables
            If System.Type.Equals(tbl.GetType, objtype) Then Return CType(tbl, DataTableBase)
        Next
        Return Nothing
    End Function
#End Region

#Region " Tabelle del DataSet "

    ''' <summary>
    ''' Set by InitClass or InitVars. It is Nothing only when a deserialized schema had no 760_395
    ''' table.
    ''' </summary>
    Private dt760_395 As _760_395DataTable
    Public ReadOnly Property _760_395() As _760_395DataTable
        Get
            Return dt760_395
        End Get
    End Property
#End Region

    Public Overrides Function Clone() As DataSet
        ' Clone returns the same derived type, but bridator private field must be rebound to the
        ' clone's own table, otherwise it stays unset.
        Dim cln As ds760_395 = CType(MyBase.Clone, ds760_395)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table for 760_395. It defines the columns, the database settings the base class reads,
    ''' a six-column primary key, and typed row creation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_395DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region " Construzione "

        ''' <summary>
        ''' Used by the data set's own InitClass: builds every column before the database properties
        ''' are set. The second constructor sets the same five values, so a change to one must be
        ''' copied to the other.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_395")
            InitClass()

            'Valorizzo eventuali proprieta' per il DB ( Nome e Schema )
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used only while deserializing. Only the table name is taken from the argument and its
        ''' columns are not copied, so the table starts with no columns. It relies on the caller's
        ''' Merge to add them and on InitVars to bind the fields.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            'Valorizzo eventuali proprieta' per il DB ( Nome e Schema )
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Binds each field by column name. A column absent from the schema leaves bridator field
        ''' Nothing, and the matching row property then fails because a DataRow indexer rejects
        ''' a Nothing column.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcDenomDip = MyBase.Columns("DenomDip")
            Me.dcDatPart = MyBase.Columns("DatPart")
            Me.dcDatArr = MyBase.Columns("DatArr")
            Me.dcNumGG = MyBase.Columns("NumGG")
            Me.dcEstremiDoc = MyBase.Columns("EstremiDoc")
            Me.dcCodComDest = MyBase.Columns("CodComDest")
            Me.dcComDest = MyBase.Columns("ComDest")
            Me.dcProDest = MyBase.Columns("ProDest")
            Me.dcCapDest = MyBase.Columns("CapDest")
            Me.dcIndDest = MyBase.Columns("IndDest")
            Me.dcTipo = MyBase.Columns("Tipo")
            Me.dcProvenienza = MyBase.Columns("Provenienza")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Column order here sets the ordinal positions. String columns get a MaxLength, which
        ''' DataTable enforces on every assignment. For example, FLAG allows one character, so
        ''' assigning "AB" throws an ArgumentException. The Int16 and Int32 columns carry no length
        ''' limit.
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
            ' The PK extended property is stored only as metadata on the column. It is set on six
            ' columns here, including DenomDip. The unique constraint at the end uses a different
            ' six columns, which include Sys_NumArc, so the two sets are not interchangeable.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)

            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)

            Me.dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreMov.MaxLength = 4
            Me.dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreMov)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)

            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)

            ' Int16 columns such as this one accept values from -32768 to 32767. Their row
            ' properties are Short as well, so the types line up.
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)

            Me.dcDenomDip = New DataColumn("DenomDip", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDenomDip.MaxLength = 60
            Me.dcDenomDip.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcDenomDip)

            Me.dcDatPart = New DataColumn("DatPart", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatPart.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatPart)

            Me.dcDatArr = New DataColumn("DatArr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatArr.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatArr)

            Me.dcNumGG = New DataColumn("NumGG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumGG)

            Me.dcEstremiDoc = New DataColumn("EstremiDoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcEstremiDoc.MaxLength = 10
            MyBase.Columns.Add(Me.dcEstremiDoc)

            Me.dcCodComDest = New DataColumn("CodComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComDest.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComDest)

            Me.dcComDest = New DataColumn("ComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComDest.MaxLength = 28
            MyBase.Columns.Add(Me.dcComDest)

            Me.dcProDest = New DataColumn("ProDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProDest.MaxLength = 2
            MyBase.Columns.Add(Me.dcProDest)

            Me.dcCapDest = New DataColumn("CapDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCapDest.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapDest)

            Me.dcIndDest = New DataColumn("IndDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIndDest.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndDest)

            Me.dcTipo = New DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipo)

            Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcProvenienza)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)

            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' AutoIncrement fills the value for each new row: with seed 1 and step 1, the first
            ' row added gets 1, the next 2, and so on. AllowDBNull False therefore never fails for
            ' rows created through NewRow.
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Has no default or auto-increment, so a row added without setting Sys_NumDic makes
            ' Rows.Add throw a NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)

            ' The last argument makes this the table's primary key, which also makes these six
            ' columns non-nullable and unique as a set. It is what lets FindByKey use Rows.Find.
            ' For example, two rows with equal values in all six columns make the second Rows.Add
            ' throw a ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_395", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiavePadreMov, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))
        End Sub

        Private dcFLAG As DataColumn
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Private dcDatVar As DataColumn
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Private dcOraVar As DataColumn
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Private dcFlagEdit As DataColumn
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Private dcChiavePadreDic As DataColumn
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Private dcChiavePadreCustom As DataColumn
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Private dcChiavePadreMov As DataColumn
        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return dcChiavePadreMov
            End Get
        End Property

        Private dcChiaveCustom As DataColumn
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Private dcChiaveMov As DataColumn
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Private dcCalcolo As DataColumn
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Private dcDenomDip As DataColumn
        Public ReadOnly Property DenomDipColumn() As DataColumn
            Get
                Return dcDenomDip
            End Get
        End Property

        Private dcDatPart As DataColumn
        Public ReadOnly Property DatPartColumn() As DataColumn
            Get
                Return dcDatPart
            End Get
        End Property

        Private dcDatArr As DataColumn
        Public ReadOnly Property DatArrColumn() As DataColumn
            Get
                Return dcDatArr
            End Get
        End Property

        Private dcNumGG As DataColumn
        Public ReadOnly Property NumGGColumn() As DataColumn
            Get
                Return dcNumGG
            End Get
        End Property

        Private dcEstremiDoc As DataColumn
        Public ReadOnly Property EstremiDocColumn() As DataColumn
            Get
                Return dcEstremiDoc
            End Get
        End Property

        Private dcCodComDest As DataColumn
        Public ReadOnly Property CodComDestColumn() As DataColumn
            Get
                Return dcCodComDest
            End Get
        End Property

        Private dcComDest As DataColumn
        Public ReadOnly Property ComDestColumn() As DataColumn
            Get
                Return dcComDest
            End Get
        End Property

        Private dcProDest As DataColumn
        Public ReadOnly Property ProDestColumn() As DataColumn
            Get
                Return dcProDest
            End Get
        End Property

        Private dcCapDest As DataColumn
        Public ReadOnly Property CapDestColumn() As DataColumn
            Get
                Return dcCapDest
            End Get
        End Property

        Private dcIndDest As DataColumn
        Public ReadOnly Property IndDestColumn() As DataColumn
            Get
                Return dcIndDest
            End Get
        End Property

        Private dcTipo As DataColumn
        Public ReadOnly Property TipoColumn() As DataColumn
            Get
                Return dcTipo
            End Get
        End Property

        Private dcProvenienza As DataColumn
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
            End Get
        End Property

        Private dcSys_NumArc As DataColumn
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Private dcSys_Identity As DataColumn
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Private dcSys_NumDic As DataColumn
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

#End Region

#Region "Metodi di gestione tabella"

        ''' <summary>
        ''' Counts every row in the collection, including those in the Deleted state, because Rows
        ''' keeps them until AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Throws when index is outside 0 to Count - 1. The cast succeeds because every row of this
        ''' table is built by NewRowFromBuilder.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_395Row
            Get
                Return CType(MyBase.Rows(index), _760_395Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' Same reason as the data set's Clone: the cloned table needs bridator column fields
            ' rebound to bridator own columns.
            Dim cln As _760_395DataTable = CType(MyBase.Clone, _760_395DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is already a _760_395Row. It stays
        ''' detached until Add_760_395Row, and its Sys_Identity is assigned at creation.
        ''' </summary>
        Public Function New_760_395Row() As _760_395Row
            Return CType(Me.NewRow, _760_395Row)
        End Function

        Public Sub Remove_760_395Row(ByVal row As _760_395Row)
            ' Rows.Remove takes the row out entirely, unlike DataRow.Delete. No Deleted row
            ' remains, so the removal cannot be sent to a database as a delete.
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_760_395Row(ByVal row As _760_395Row)
            ' The primary key, the non-null rules and the MaxLength limits are all checked here,
            ' so this is where an incomplete or duplicate row throws.
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Lets For Each run over the table directly. Each item is a DataRow at runtime of type
            ' _760_395Row, so callers cast as needed.
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it creates a row, including NewRow, loads and merges, so
        ''' every row of this table is a _760_395Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_395Row(builder)
        End Function

        ''' <summary>
        ''' Lets the base DataTable create arrays of the typed row, so results such as those of
        ''' Select can be cast to _760_395Row.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_395Row)
        End Function

        ''' <summary>
        ''' Arguments must follow the constraint's column order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiavePadreMov, ChiaveCustom, ChiaveMov, then Sys_NumArc. Returns Nothing when no row
        ''' matches, and Rows.Find compares all six values.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_395Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_395Row)
        End Function

#End Region

    End Class

    ''' <summary>
    ''' Typed row. Every property reaches its column through the cached table and hands the current
    ''' value and the column name to base helpers for reading and writing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_395Row
        Inherits DataRowBase

        ''' <summary>
        ''' Cached at construction, so each property avoids a cast of Me.Table on every access.
        ''' </summary>
        Private dt760_395 As _760_395DataTable

#Region " Construzione "

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' Caches the owning table so that every property can reach bridator column fields. It
            ' relies on the row having been built by _760_395DataTable.
            Me.dt760_395 = CType(Me.Table, _760_395DataTable)
        End Sub
#End Region

#Region " Proprieta' della riga "

        Public Property FLAG() As String
            Get
                ' Passes the raw cell value, which may be DBNull, together with the column name to
                ' the base helper. Any DBNull handling is left to that helper.
                Return GetFieldString(Me(Me.dt760_395.FLAGColumn), dt760_395.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Me(column) reads the current cell value before the call. The new Value and the
                ' column name go to the base SetField, which performs the write.
                SetField(Me(Me.dt760_395.FLAGColumn), Value, dt760_395.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(Me.dt760_395.DatVarColumn), dt760_395.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_395.DatVarColumn), Value, dt760_395.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(Me.dt760_395.OraVarColumn), dt760_395.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_395.OraVarColumn), Value, dt760_395.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(Me.dt760_395.FlagEditColumn), dt760_395.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_395.FlagEditColumn), Value, dt760_395.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(Me.dt760_395.ChiavePadreDicColumn), dt760_395.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_395.ChiavePadreDicColumn), Value, dt760_395.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(Me.dt760_395.ChiavePadreCustomColumn), dt760_395.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_395.ChiavePadreCustomColumn), Value, dt760_395.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                Return GetFieldString(Me(Me.dt760_395.ChiavePadreMovColumn), dt760_395.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_395.ChiavePadreMovColumn), Value, dt760_395.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(Me.dt760_395.ChiaveCustomColumn), dt760_395.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_395.ChiaveCustomColumn), Value, dt760_395.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(Me.dt760_395.ChiaveMovColumn), dt760_395.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_395.ChiaveMovColumn), Value, dt760_395.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Short
            Get
                ' Same pattern as the string properties, but the read goes through GetFieldShort
                ' to match the Int16 column.
                Return GetFieldShort(Me(Me.dt760_395.CalcoloColumn), dt760_395.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_395.CalcoloColumn), Value, dt760_395.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property DenomDip() As String
            Get
                Return GetFieldString(Me(Me.dt760_395.DenomDipColumn), dt760_395.DenomDipColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_395.DenomDipColumn), Value, dt760_395.DenomDipColumn.ColumnName)
            End Set
        End Property

        Public Property DatPart() As String
            Get
                Return GetFieldString(Me(Me.dt760_395.DatPartColumn), dt760_395.DatPartColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_395.DatPartColumn), Value, dt760_395.DatPartColumn.ColumnName)
            End Set
        End Property

        Public Property DatArr() As String
            Get
                Return GetFieldString(Me(Me.dt760_395.DatArrColumn), dt760_395.DatArrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_395.DatArrColumn), Value, dt760_395.DatArrColumn.ColumnName)
            End Set
        End Property

        Public Property NumGG() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_395.NumGGColumn), dt760_395.NumGGColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_395.NumGGColumn), Value, dt760_395.NumGGColumn.ColumnName)
            End Set
        End Property

        Public Property EstremiDoc() As String
            Get
                Return GetFieldString(Me(Me.dt760_395.EstremiDocColumn), dt760_395.EstremiDocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_395.EstremiDocColumn), Value, dt760_395.EstremiDocColumn.ColumnName)
            End Set
        End Property

        Public Property CodComDest() As String
            Get
                Return GetFieldString(Me(Me.dt760_395.CodComDestColumn), dt760_395.CodComDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_395.CodComDestColumn), Value, dt760_395.CodComDestColumn.ColumnName)
            End Set
        End Property

        Public Property ComDest() As String
            Get
                Return GetFieldString(Me(Me.dt760_395.ComDestColumn), dt760_395.ComDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_395.ComDestColumn), Value, dt760_395.ComDestColumn.ColumnName)
            End Set
        End Property

        Public Property ProDest() As String
            Get
                Return GetFieldString(Me(Me.dt760_395.ProDestColumn), dt760_395.ProDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_395.ProDestColumn), Value, dt760_395.ProDestColumn.ColumnName)
            End Set
        End Property

        Public Property CapDest() As String
            Get
                Return GetFieldString(Me(Me.dt760_395.CapDestColumn), dt760_395.CapDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_395.CapDestColumn), Value, dt760_395.CapDestColumn.ColumnName)
            End Set
        End Property

        Public Property IndDest() As String
            Get
                Return GetFieldString(Me(Me.dt760_395.IndDestColumn), dt760_395.IndDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_395.IndDestColumn), Value, dt760_395.IndDestColumn.ColumnName)
            End Set
        End Property

        Public Property Tipo() As Short
            Get
                ' The getter does no range check. A value stored through the column indexer or by
                ' a load is returned as it is, even outside the values the setter accepts.
                Return GetFieldShort(Me(Me.dt760_395.TipoColumn), dt760_395.TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Only 0, 1 and 2 pass, because a one-digit string is a substring of "0|1|2"
                ' while multi-digit or negative text is not. For example, 12 gives "12", which
                ' is not found and is rejected, while 1 gives "1", which is found. A rejected
                ' value raises no exception: a message box is shown and the stored Tipo keeps
                ' bridator previous value, so callers cannot detect the rejection from the return.
                If Not "0|1|2".Contains(Value.ToString) Then
                    ' The message is shown with MsgBox even when the row is used without a user
                    ' interface, and execution continues after it is dismissed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 760_395", Value.ToString))
                Else
                    SetField(Me(Me.dt760_395.TipoColumn), Value, dt760_395.TipoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Provenienza() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_395.ProvenienzaColumn), dt760_395.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_395.ProvenienzaColumn), Value, dt760_395.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(Me.dt760_395.Sys_NumArcColumn), dt760_395.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_395.Sys_NumArcColumn), Value, dt760_395.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                ' Read through GetFieldInt to match the Int32 column. For rows created by the
                ' table, this holds the auto-incremented number.
                Return GetFieldInt(Me(Me.dt760_395.Sys_IdentityColumn), dt760_395.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                ' Writing overrides the auto-incremented value for this row only. Later new rows
                ' still take the next number from the column's own counter.
                SetField(Me(Me.dt760_395.Sys_IdentityColumn), Value, dt760_395.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(Me.dt760_395.Sys_NumDicColumn), dt760_395.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                ' Must be set before the row is added, because the column has no default and
                ' rejects DBNull.
                SetField(Me(Me.dt760_395.Sys_NumDicColumn), Value, dt760_395.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class
End Class
