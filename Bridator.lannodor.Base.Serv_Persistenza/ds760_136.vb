' Defines a typed DataSet that holds one table, "760_136", with typed table and row classes that
' give named, typed access to the sixteen columns InitClass defines. A new set builds the table in
' InitClass. A deserialized set rebuilds the table from the XML schema stored in the serialization
' info, and a cloned set copies the schema. In those last two cases, InitVars must run afterwards
' to bind the cached table and column fields to the objects now in the collections. Rows come from
' NewRowFromBuilder, and each row caches its table and reads every value through that table's
' column fields, so those fields must be bound before any row property is used.
Option Explicit On
Option Strict On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.IO
Imports System.Xml
Imports System.Data
Imports System.Runtime.Serialization


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds760_136
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table, returned by the _760_136 property. InitClass or
    ''' InitVars sets it, and it stays Nothing when a deserialized schema has no "760_136" table.
    ''' </summary>
    Private dt760_136 As _760_136DataTable

    Public Sub New()
        MyBase.New()
        Call InitClass()
    End Sub


    ''' <summary>
    ''' Deserialization path. When the info carries an "XmlSchema" string, the schema is rebuilt
    ''' from it; when it carries none, InitClass builds the default table. In both cases the info is
    ''' then passed to the base GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ' The schema is read into a throwaway DataSet so that its table and settings can be
            ' inspected before anything is added to this set.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))

            If (Not (ds.Tables("760_136")) Is Nothing) Then
                ' The typed table is added before the merge so that Merge finds a table named
                ' "760_136" already present and fills that typed instance instead of creating a
                ' plain DataTable. The table's constructor copies only the name, so its columns
                ' arrive through the merge.
                Me.Tables.Add(New _760_136DataTable(ds.Tables("760_136")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the schema's columns and constraints into the empty
            ' typed table. This is why the column fields can only be bound afterwards, by
            ' InitVars.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Call InitVars()
        Else
            Call InitClass()
        End If

        MyBase.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Binds the cached table field, and through the table's own InitVars its column fields, by
    ''' looking up the existing objects by name. Deserialization and Clone call it after the
    ''' collections are filled by something other than InitClass.
    ''' </summary>
    Friend Sub InitVars()
        dt760_136 = CType(Me.Tables("760_136"), _760_136DataTable)
        If (Not dt760_136 Is Nothing) Then
            dt760_136.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Default schema for a newly constructed set. With EnforceConstraints True, the table's
    ''' primary-key constraint is checked on every row add or change.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_136"
        Me.EnforceConstraints = True
        dt760_136 = New _760_136DataTable()
        Me.Tables.Add(dt760_136)

    End Sub

    ''' <summary>
    ''' Returning False keeps design-time serialization from persisting the Tables collection,
    ''' because InitClass recreates it on construction.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables in order and returns the first whose runtime type is exactly objtype; a
    ''' derived type does not match. Returns Nothing when none matches. If the matching table is not
    ''' a DataTableBase, the CType throws InvalidCastException.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        Dim tb As System.Data.DataTable
        For Each tb In Me.Tables
            If System.Object.Equals(tb.[GetType](), objtype) Then
                Return CType(tb, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_136() As _760_136DataTable
        Get
            Return dt760_136
        End Get
    End Property

    ''' <summary>
    ''' The base clone copies the schema into a new ds760_136, but the clone's cached field would
    ''' not point at its own table until InitVars binds it.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_136 = CType(MyBase.Clone, ds760_136)
        cln.InitVars()
        Return cln
    End Function

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <DebuggerStepThrough()> _
    Public Class _760_136DataTable
        Inherits DataTableBase


        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column handles used by the typed properties and by the rows. InitClass creates them, and
        ''' InitVars rebinds them by name after a merge or clone.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcKeyDic As DataColumn
        Private dcKeyRagSoc As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcCodAnag As DataColumn
        Private dcSocEnte As DataColumn
        Private dcTipoDich As DataColumn
        Private dcPronSta As DataColumn
        Private dcCompRedditi As DataColumn
        Private dcCompIrap As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' The base-class properties below are set to the same fixed values by both constructors,
        ''' so a deserialized table carries the same settings as a new one.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_136")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Only the source table's name is taken. The new table starts without columns and gets
        ''' them from the later Merge in the data set's deserialization constructor.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' A column missing from the schema leaves bridator field Nothing, and the matching row
        ''' property then has no column to read.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcKeyDic = Me.Columns("KeyDic")
            dcKeyRagSoc = Me.Columns("KeyRagSoc")
            dcKeyCodFis = Me.Columns("KeyCodFis")
            dcCodAnag = Me.Columns("CodAnag")
            dcSocEnte = Me.Columns("SocEnte")
            dcTipoDich = Me.Columns("TipoDich")
            dcPronSta = Me.Columns("PronSta")
            dcCompRedditi = Me.Columns("CompRedditi")
            dcCompIrap = Me.Columns("CompIrap")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_ProcessId = Me.Columns("Sys_ProcessId")
            dcSys_UserNumber = Me.Columns("Sys_UserNumber")
        End Sub

        ''' <summary>
        ''' Each string column gets a MaxLength, so a longer value written to it throws
        ''' ArgumentException. For example, a seven-character string assigned to DatVar (limit 6)
        ''' fails.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcKeyDic = New DataColumn("KeyDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyDic.MaxLength = 4
            ' The "PK" extended property marks KeyDic, KeyRagSoc, KeyCodFis and CodAnag, but it is
            ' only metadata. The key the table enforces is the constraint at the end of InitClass.
            dcKeyDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcKeyDic)
            dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyRagSoc.MaxLength = 40
            dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcKeyRagSoc)
            dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyCodFis.MaxLength = 17
            dcKeyCodFis.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcKeyCodFis)
            dcCodAnag = New DataColumn("CodAnag", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodAnag.MaxLength = 12
            dcCodAnag.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcCodAnag)
            dcSocEnte = New DataColumn("SocEnte", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSocEnte)
            dcTipoDich = New DataColumn("TipoDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoDich)
            dcPronSta = New DataColumn("PronSta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPronSta.MaxLength = 1
            Me.Columns.Add(dcPronSta)
            dcCompRedditi = New DataColumn("CompRedditi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCompRedditi.MaxLength = 1
            Me.Columns.Add(dcCompRedditi)
            dcCompIrap = New DataColumn("CompIrap", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCompIrap.MaxLength = 1
            Me.Columns.Add(dcCompIrap)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_Identity numbers new rows 1, 2, 3 and so on, in creation order within this table
            ' instance. Because it is part of the key, two rows that share the other three key
            ' values still differ.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSys_UserNumber)
            ' The final True makes this constraint the primary key, which also makes all four
            ' columns non-null. A row added with KeyDic, Sys_ProcessId or Sys_UserNumber unset
            ' therefore fails, and a second row with the same four values throws
            ' ConstraintException. For example, ("A1", 1, 5, 2) and ("A1", 2, 5, 2) can coexist,
            ' but repeating either one cannot.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_136", New DataColumn() {dcKeyDic, dcSys_Identity, dcSys_ProcessId, dcSys_UserNumber}, True))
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
        Public ReadOnly Property KeyDicColumn() As DataColumn
            Get
                Return dcKeyDic
            End Get
        End Property
        Public ReadOnly Property KeyRagSocColumn() As DataColumn
            Get
                Return dcKeyRagSoc
            End Get
        End Property
        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return dcKeyCodFis
            End Get
        End Property
        Public ReadOnly Property CodAnagColumn() As DataColumn
            Get
                Return dcCodAnag
            End Get
        End Property
        Public ReadOnly Property SocEnteColumn() As DataColumn
            Get
                Return dcSocEnte
            End Get
        End Property
        Public ReadOnly Property TipoDichColumn() As DataColumn
            Get
                Return dcTipoDich
            End Get
        End Property
        Public ReadOnly Property PronStaColumn() As DataColumn
            Get
                Return dcPronSta
            End Get
        End Property
        Public ReadOnly Property CompRedditiColumn() As DataColumn
            Get
                Return dcCompRedditi
            End Get
        End Property
        Public ReadOnly Property CompIrapColumn() As DataColumn
            Get
                Return dcCompIrap
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property
        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in the collection, including rows whose state is Deleted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access into Rows. An index outside 0 to Count - 1 throws rather than
        ''' returning Nothing.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_136Row
            Get
                Return CType(Me.Rows(index), _760_136Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' Like the data set clone, the cloned table must rebind bridator column fields to bridator
            ' own columns; otherwise the row accessors would read the source table's
            ' DataColumn objects.
            Dim cln As _760_136DataTable = CType(MyBase.Clone, _760_136DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached. Bridator Sys_Identity value is already assigned, but it belongs
        ''' to no table until it is passed to Add_760_136Row.
        ''' </summary>
        Public Function New_760_136Row() As _760_136Row
            ' NewRow builds the row through the NewRowFromBuilder override below, which is why the
            ' cast to _760_136Row succeeds.
            Return CType(Me.NewRow, _760_136Row)
        End Function

        Public Sub Remove_760_136Row(ByVal row As _760_136Row)
            ' Rows.Remove takes the row out of the collection entirely instead of marking it
            ' Deleted. It throws if the row does not belong to this table.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_136Row(ByVal row As _760_136Row)
            ' The primary-key and null checks run here, so a missing or duplicate key surfaces as
            ' an exception from this call.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The enumerator yields the rows as DataRow, so callers cast each item to _760_136Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Every row this table creates, whether new, merged or deserialized, passes through here,
        ''' so every row is a _760_136Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_136Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_136Row)
        End Function

        ''' <summary>
        ''' The values must follow the primary key's column order: KeyDic, Sys_Identity,
        ''' Sys_ProcessId, Sys_UserNumber. Returns Nothing when no row matches. If a deserialized
        ''' schema defined no primary key, Rows.Find throws.
        ''' </summary>
        Public Function FindByKey(ByVal KeyDic As String, ByVal Sys_Identity As Int32, ByVal Sys_ProcessId As Int32, ByVal Sys_UserNumber As Int32) As _760_136Row
            Return CType(Me.Rows.Find(New Object() {KeyDic, Sys_Identity, Sys_ProcessId, Sys_UserNumber}), _760_136Row)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class. 
    '''</summary>
    <DebuggerStepThrough()> _
    Public Class _760_136Row
        Inherits DataRowBase

        ''' <summary>
        ''' The owning table, cached once by the constructor. Every property goes through its column
        ''' fields rather than looking columns up by name.
        ''' </summary>
        Private dt760_136 As _760_136DataTable

        ''' <summary>
        ''' The table is cached when the row is built. Bridator column fields must already be bound
        ''' for the properties below to work.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' At this point the builder has already attached the row to its table, so Me.Table is
            ' available to be cast to the typed table.
            dt760_136 = CType(Me.Table, _760_136DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' The current value is read through the row indexer, and GetFieldString in the
                ' base class turns it into the returned string, with the column name passed
                ' alongside.
                Return GetFieldString(Me(dt760_136.FLAGColumn), dt760_136.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter writes nothing directly. It passes the indexer expression, the new
                ' value and the column name to SetField. Visual Basic copies a value back into a
                ' property argument only when the parameter is ByRef, so whether Value is stored
                ' depends on how SetField is declared.
                SetField(Me(dt760_136.FLAGColumn), Value, dt760_136.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_136.DatVarColumn), dt760_136.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' If the value reaches the column, anything longer than six characters is rejected
                ' by the column's MaxLength.
                SetField(Me(dt760_136.DatVarColumn), Value, dt760_136.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_136.OraVarColumn), dt760_136.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_136.OraVarColumn), Value, dt760_136.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_136.FlagEditColumn), dt760_136.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_136.FlagEditColumn), Value, dt760_136.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property KeyDic() As String
            Get
                Return GetFieldString(Me(dt760_136.KeyDicColumn), dt760_136.KeyDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_136.KeyDicColumn), Value, dt760_136.KeyDicColumn.ColumnName)
            End Set
        End Property
        Public Property KeyRagSoc() As String
            Get
                Return GetFieldString(Me(dt760_136.KeyRagSocColumn), dt760_136.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_136.KeyRagSocColumn), Value, dt760_136.KeyRagSocColumn.ColumnName)
            End Set
        End Property
        Public Property KeyCodFis() As String
            Get
                Return GetFieldString(Me(dt760_136.KeyCodFisColumn), dt760_136.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_136.KeyCodFisColumn), Value, dt760_136.KeyCodFisColumn.ColumnName)
            End Set
        End Property
        Public Property CodAnag() As String
            Get
                Return GetFieldString(Me(dt760_136.CodAnagColumn), dt760_136.CodAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_136.CodAnagColumn), Value, dt760_136.CodAnagColumn.ColumnName)
            End Set
        End Property
        Public Property SocEnte() As Int16
            Get
                ' GetFieldShort converts the stored value. Value, and any value stored in the
                ' column, must fit in Int16 (-32768 to 32767).
                Return GetFieldShort(Me(dt760_136.SocEnteColumn), dt760_136.SocEnteColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_136.SocEnteColumn), Value, dt760_136.SocEnteColumn.ColumnName)
            End Set
        End Property
        Public Property TipoDich() As Int16
            Get
                Return GetFieldShort(Me(dt760_136.TipoDichColumn), dt760_136.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_136.TipoDichColumn), Value, dt760_136.TipoDichColumn.ColumnName)
            End Set
        End Property
        Public Property PronSta() As String
            Get
                Return GetFieldString(Me(dt760_136.PronStaColumn), dt760_136.PronStaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_136.PronStaColumn), Value, dt760_136.PronStaColumn.ColumnName)
            End Set
        End Property
        Public Property CompRedditi() As String
            Get
                Return GetFieldString(Me(dt760_136.CompRedditiColumn), dt760_136.CompRedditiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_136.CompRedditiColumn), Value, dt760_136.CompRedditiColumn.ColumnName)
            End Set
        End Property
        Public Property CompIrap() As String
            Get
                Return GetFieldString(Me(dt760_136.CompIrapColumn), dt760_136.CompIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_136.CompIrapColumn), Value, dt760_136.CompIrapColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Int32
            Get
                ' The stored number comes from the column's auto-increment unless a value is
                ' assigned through the setter. It is one of the four values FindByKey needs.
                Return GetFieldInt(Me(dt760_136.Sys_IdentityColumn), dt760_136.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_136.Sys_IdentityColumn), Value, dt760_136.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_ProcessId() As Int32
            Get
                Return GetFieldInt(Me(dt760_136.Sys_ProcessIdColumn), dt760_136.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                ' This column belongs to the primary key, so it must be set before the row is
                ' added to the table.
                SetField(Me(dt760_136.Sys_ProcessIdColumn), Value, dt760_136.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_UserNumber() As Int32
            Get
                Return GetFieldInt(Me(dt760_136.Sys_UserNumberColumn), dt760_136.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                ' This column belongs to the primary key, so it must also be set before the row is
                ' added.
                SetField(Me(dt760_136.Sys_UserNumberColumn), Value, dt760_136.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
