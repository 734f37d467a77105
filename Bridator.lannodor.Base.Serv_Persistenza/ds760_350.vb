' Defines a typed ADO.NET DataSet holding one table named "760_350", with a typed table class and
' a typed row class nested inside it. A fresh dataset gets its table and columns from the
' InitClass methods. A deserialized dataset gets its columns from a schema string, and the
' InitVars methods then rebind the cached column fields by name. Rows come from the table's
' NewRowFromBuilder override, so each one is a _760_350Row. Each row reads and writes its cells
' through those cached column fields, so the fields must be bound before any row property is used,
' which is why both Clone overrides and the deserializing path call InitVars.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Runtime.Serialization


Imports Bridator.Framework.Base.Serv_DefBase


<Serializable(), _
DebuggerStepThrough()> _
Public Class ds760_350
    Inherits DataSetBase

#Region " Collection Class "


    ''' <summary>
    ''' Cached reference to the typed table, read by the _760_350 property. It must be reassigned
    ''' whenever the Tables collection is rebuilt, as in Clone and deserialization, or it would
    ''' point at a table this dataset no longer holds.
    ''' </summary>
    Private dt760_350 As _760_350DataTable

#End Region

    '------------------------------------------------------------------------------
    Public Sub New()
        ' The public constructor always builds the schema in code through InitClass and never
        ' reads a schema string.
        MyBase.New()
        InitClass()
    End Sub
    '------------------------------------------------------------------------------
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' The schema travels as an XML string under the "XmlSchema" key. When it is absent, the
        ' Else branch falls back to building the schema in code.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            Dim reader As New XmlTextReader(New System.IO.StringReader(strSchema))
            ' With no resolver and DTDs prohibited, reading the schema cannot fetch external
            ' resources or expand DTD entities from the serialized text.
            reader.XmlResolver = Nothing
            reader.DtdProcessing = DtdProcessing.Prohibit
            ds.ReadXmlSchema(reader)
            ' The typed table is added before the Merge, so the Merge fills this typed instance
            ' with columns. Otherwise MissingSchemaAction.Add would add a plain DataTable under
            ' the same name. The constructor used here takes only the source table's name.
            If Not (ds.Tables("760_350") Is Nothing) Then Me.Tables.Add(New _760_350DataTable(ds.Tables("760_350")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The typed table has no columns of bridator own at this point. The Merge supplies bridator
            ' columns and any other tables from the schema.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must run after the Merge so that the fields point at the merged table and
            ' bridator columns.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Runs in both branches, after the schema exists, so the serialized row data has columns
        ' to land in.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks up the table by name and casts it. If no table has that name, the field becomes
    ''' Nothing and the table's column binding is skipped. If a table of another class holds the
    ''' name, the CType throws.
    ''' </summary>
    Friend Sub InitVars()
        dt760_350 = CType(Me.Tables("760_350"), _760_350DataTable)

        If Not dt760_350 Is Nothing Then dt760_350.InitVars()
    End Sub

    ''' <summary>
    ''' Only the public and fallback paths call this, and it must run on a dataset with no table of
    ''' that name yet, since Tables.Add rejects a duplicate name. EnforceConstraints True makes the
    ''' table's unique constraint apply while rows are added.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_350"
        Me.EnforceConstraints = True

        dt760_350 = New _760_350DataTable()
        Me.Tables.Add(dt760_350)
    End Sub

    '------------------------------------------------------------------------------
    Protected Overloads Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False here and in ShouldSerializeRelations keeps the Tables and Relations
        ' collections from being persisted as separate properties. The schema string carries them
        ' instead.
        Return False
    End Function
    '------------------------------------------------------------------------------
    Protected Overloads Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    '------------------------------------------------------------------------------
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        ' Matches the exact runtime type, so a subclass of objtype does not match. The first match
        ' wins, and Nothing is returned when no table matches or the collection is empty. If
        ' objtype names a DataTable type that does not derive from DataTableBase, the cast throws.
        For Each table As DataTable In Tables
            If table.GetType.Equals(objtype) Then Return CType(table, DataTableBase)
        Next
        Return Nothing
    End Function

    '------------------------------------------------------------------------------
    Public ReadOnly Property _760_350() As _760_350DataTable
        Get
            Return Me.dt760_350
        End Get
    End Property

    '------------------------------------------------------------------------------
    Public Overrides Function Clone() As DataSet
        ' The base Clone copies the schema but not the rows. InitVars then rebinds the field to
        ' the table the clone actually holds, instead of one left over from the clone's
        ' construction.
        Dim cln As ds760_350 = CType(MyBase.Clone, ds760_350)
        cln.InitVars()
        Return cln
    End Function


    '------------------------------------------------------------------------------
    <DebuggerStepThrough()> _
    Public Class _760_350DataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region " Columns "
        ''' <summary>
        ''' Each column field is filled either by InitClass, when the table builds its own columns,
        ''' or by InitVars, by name lookup. Every typed column property and every row property goes
        ''' through these fields.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcKeyDic As DataColumn
        Private dcKeyRagSoc As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcCodAnag As DataColumn
        Private dcTipoDich As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn
#End Region

        '------------------------------------------------------------------------------
        Friend Sub New()
            ' This path builds the columns in code and then sets the fixed database and program
            ' settings that DataTableBase exposes.
            MyBase.New("760_350")
            InitClass()

            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub
        '------------------------------------------------------------------------------
        Friend Sub New(ByVal table As DataTable)
            ' Same settings as the parameterless constructor, but no InitClass call. The table
            ' starts without columns and depends on the caller adding them and then calling
            ' InitVars.
            MyBase.New(table.TableName)

            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        '------------------------------------------------------------------------------
        Friend Sub InitVars()
            ' The DataColumnCollection string indexer returns Nothing for a missing name. A column
            ' absent from the schema therefore leaves its field Nothing, and the matching row
            ' property fails when used.
            dcFLAG = MyBase.Columns("FLAG")
            dcKeyDic = MyBase.Columns("KeyDic")
            dcKeyRagSoc = MyBase.Columns("KeyRagSoc")
            dcKeyCodFis = MyBase.Columns("KeyCodFis")
            dcCodAnag = MyBase.Columns("CodAnag")
            dcTipoDich = MyBase.Columns("TipoDich")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")

        End Sub
        '------------------------------------------------------------------------------
        Private Sub InitClass()
            ' For String columns, MaxLength is enforced on assignment. For example, a
            ' two-character FLAG or a 41-character KeyRagSoc throws an ArgumentException.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcKeyDic = New DataColumn("KeyDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyDic.MaxLength = 4
            ' The "PK" extended property is only a marker stored on the column. The table's
            ' ADO.NET primary key is set separately by the constraint at the end of this method.
            dcKeyDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcKeyDic)
            dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyRagSoc.MaxLength = 40
            dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcKeyRagSoc)
            dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyCodFis.MaxLength = 17
            dcKeyCodFis.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcKeyCodFis)
            dcCodAnag = New DataColumn("CodAnag", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodAnag.MaxLength = 12
            dcCodAnag.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcCodAnag)
            dcTipoDich = New DataColumn("TipoDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            dcTipoDich.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcTipoDich)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' The table assigns identity values when rows are created: with seed 1 and step 1, the
            ' first new row gets 1, the next 2, and so on. The column may never hold DBNull.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_UserNumber)
            ' The True argument makes KeyDic, Sys_ProcessId and Sys_UserNumber the table's primary
            ' key, which also makes those columns non-nullable. Adding a row that repeats an
            ' existing combination of the three values throws a ConstraintException. FindByKey
            ' depends on this key.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_350", New DataColumn() {dcKeyDic, dcSys_ProcessId, dcSys_UserNumber}, True))
        End Sub

        '------------------------------------------------------------------------------
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property
        '------------------------------------------------------------------------------
        Public ReadOnly Property KeyDicColumn() As DataColumn
            Get
                Return dcKeyDic
            End Get
        End Property
        '------------------------------------------------------------------------------
        Public ReadOnly Property KeyRagSocColumn() As DataColumn
            Get
                Return dcKeyRagSoc
            End Get
        End Property
        '------------------------------------------------------------------------------
        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return dcKeyCodFis
            End Get
        End Property
        '------------------------------------------------------------------------------
        Public ReadOnly Property CodAnagColumn() As DataColumn
            Get
                Return dcCodAnag
            End Get
        End Property
        '------------------------------------------------------------------------------
        Public ReadOnly Property TipoDichColumn() As DataColumn
            Get
                Return dcTipoDich
            End Get
        End Property
        '------------------------------------------------------------------------------
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        '------------------------------------------------------------------------------
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property
        '------------------------------------------------------------------------------
        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property

        '------------------------------------------------------------------------------
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked Deleted but not yet
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property

        '------------------------------------------------------------------------------
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_350Row
            Get
                ' A negative index, or one at or past Count, throws from the underlying
                ' DataRowCollection.
                Return CType(Me.Rows(index), _760_350Row)
            End Get
        End Property


        '------------------------------------------------------------------------------
        Public Overrides Function Clone() As DataTable
            ' The base Clone builds a new instance with the same columns and no rows. InitVars
            ' must rebind the column fields to that instance's columns, or its rows would read the
            ' source table's columns.
            Dim cln As _760_350DataTable = CType(MyBase.Clone, _760_350DataTable)
            cln.InitVars()
            Return cln
        End Function

        '------------------------------------------------------------------------------
        Public Function New_760_350Row() As _760_350Row
            ' The new row is detached. It gets its identity value now, but it is not in the table
            ' until it is passed to Add_760_350Row.
            Return CType(Me.NewRow, _760_350Row)
        End Function

        '------------------------------------------------------------------------------
        Public Sub Remove_760_350Row(ByVal row As _760_350Row)
            ' Rows.Remove takes the row out of the collection completely rather than marking it
            ' Deleted, so no deletion remains to be tracked in the table's changes.
            Me.Rows.Remove(row)
        End Sub

        '------------------------------------------------------------------------------
        Public Sub Add_760_350Row(ByVal row As _760_350Row)
            ' Adding checks the column limits and the primary-key constraint and throws if either
            ' is broken.
            Me.Rows.Add(row)
        End Sub
        '------------------------------------------------------------------------------
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            ' Yields the rows as plain objects, so a For Each over the table needs a cast to
            ' _760_350Row to reach the typed properties.
            Return Me.Rows.GetEnumerator()
        End Function

        '------------------------------------------------------------------------------
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row the table creates, whether through NewRow, loading or merging, comes
            ' through here, which is why the casts to _760_350Row elsewhere hold.
            Return New _760_350Row(builder)
        End Function

        '------------------------------------------------------------------------------
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_350Row)
        End Function

        '------------------------------------------------------------------------------

        Public Function FindByKey(ByVal KeyDic As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_350Row
            ' Rows.Find takes the values in primary-key column order, which is KeyDic,
            ' Sys_ProcessId, Sys_UserNumber, and returns Nothing when no row matches. For example,
            ' FindByKey("A1", 7, 3) finds the row whose three key cells are "A1", 7 and 3.
            Return CType(Me.Rows.Find(New Object() {KeyDic, Sys_ProcessId, Sys_UserNumber}), _760_350Row)
        End Function


    End Class

    '------------------------------------------------------------------------------
    <DebuggerStepThrough()> _
    Public Class _760_350Row
        Inherits DataRowBase

        ''' <summary>
        ''' Cached so that each property can reach the typed column fields without casting Me.Table
        ''' on every access.
        ''' </summary>
        Private dt760_350 As _760_350DataTable

        '------------------------------------------------------------------------------
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The typed table is cached once. Every property below reaches bridator column through
            ' it, so the table's column fields must already be bound.
            dt760_350 = CType(Me.Table, _760_350DataTable)
        End Sub

        '------------------------------------------------------------------------------
        Public Property FLAG() As String
            Get
                ' Each getter passes the raw cell value and the column name to a DataRowBase
                ' helper, which turns the value into the property's type. Each setter passes the
                ' new value and the column name to SetField.
                Return MyBase.GetFieldString(Me(dt760_350.FLAGColumn), dt760_350.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_350.FLAGColumn), Value, dt760_350.FLAGColumn.ColumnName)
            End Set
        End Property
        '------------------------------------------------------------------------------
        Public Property KeyDic() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_350.KeyDicColumn), dt760_350.KeyDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_350.KeyDicColumn), Value, dt760_350.KeyDicColumn.ColumnName)
            End Set
        End Property
        '------------------------------------------------------------------------------
        Public Property KeyRagSoc() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_350.KeyRagSocColumn), dt760_350.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_350.KeyRagSocColumn), Value, dt760_350.KeyRagSocColumn.ColumnName)
            End Set
        End Property
        '------------------------------------------------------------------------------
        Public Property KeyCodFis() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_350.KeyCodFisColumn), dt760_350.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_350.KeyCodFisColumn), Value, dt760_350.KeyCodFisColumn.ColumnName)
            End Set
        End Property
        '------------------------------------------------------------------------------
        Public Property CodAnag() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_350.CodAnagColumn), dt760_350.CodAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_350.CodAnagColumn), Value, dt760_350.CodAnagColumn.ColumnName)
            End Set
        End Property
        '------------------------------------------------------------------------------
        Public Property TipoDich() As Short
            Get
                ' TipoDich is stored as Int16, so the short getter and setter match the column
                ' type set in InitClass.
                Return MyBase.GetFieldShort(Me(dt760_350.TipoDichColumn), dt760_350.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt760_350.TipoDichColumn), Value, dt760_350.TipoDichColumn.ColumnName)
            End Set
        End Property
        '------------------------------------------------------------------------------
        Public Property Sys_Identity() As Integer
            Get
                ' The table normally assigns this value through the auto-increment column. Setting
                ' it here writes directly over the generated number.
                Return MyBase.GetFieldInt(Me(dt760_350.Sys_IdentityColumn), dt760_350.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dt760_350.Sys_IdentityColumn), Value, dt760_350.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        '------------------------------------------------------------------------------
        Public Property Sys_ProcessId() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt760_350.Sys_ProcessIdColumn), dt760_350.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Sys_ProcessId is part of the primary key with KeyDic and Sys_UserNumber, so
                ' changing it on a row that is already in the table is checked against the other
                ' rows' keys.
                MyBase.SetField(Me(dt760_350.Sys_ProcessIdColumn), Value, dt760_350.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property
        '------------------------------------------------------------------------------
        Public Property Sys_UserNumber() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt760_350.Sys_UserNumberColumn), dt760_350.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dt760_350.Sys_UserNumberColumn), Value, dt760_350.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
