' Defines a typed DataSet with one table, "760_381", and a row class that exposes each of its
' twelve columns as a property. A fresh DataSet builds the table, its columns and a four-column
' primary key in code. A deserialized DataSet instead rebuilds the table from an XML schema and
' then merges the data in. The table and its rows reach each column through DataColumn references
' cached in fields, so InitVars must rebind those fields whenever the table is rebuilt by
' deserialization or Clone rather than built by InitClass. Rows are located by Chiave together
' with the three Sys_ columns.
Imports System.Data.SqlClient
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable together with the protected (info, context) constructor lets the DataSet survive
''' binary serialization. DebuggerStepThrough makes the debugger step over its members.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds760_381
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single table, served by the _760_381 property; InitClass or InitVars
    ''' sets it, and it is Nothing if no table with that name exists.
    ''' </summary>
    Private dt760_381 As _760_381DataTable

#Region " Costruttore "

    Public Sub New()
        ' The base constructor runs first, so InitClass adds the table to an already initialised
        ' Tables collection.
        MyBase.New()
        InitClass()
    End Sub

    'Initializes a new class by using values from a SerializationInfo and StreamingContext.
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The schema travels as a string entry in the serialization payload; when it is absent,
        ' the else branch builds the default structure instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            'Ottiene lo schema
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New IO.StringReader(strSchema)))
            If Not (ds.Tables("760_381") Is Nothing) Then
                ' The table is built from the source table's name only, with no columns; its
                ' columns arrive through the Merge below.
                Me.Tables.Add(New _760_381DataTable(ds.Tables("760_381")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the schema's columns and constraints into
            ' the matching table by name, so InitVars must come after it or every column lookup
            ' would return Nothing.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Row data is read only after the tables and columns exist, so the incoming values have a
        ' structure to load into.
        Me.GetSerializationData(info, context)

    End Sub

#End Region

#Region " Proprieta' interne "

    ''' <summary>
    ''' Rebinds the cached table field by name, then asks the table to rebind its column fields;
    ''' Clone and the deserialization constructor rely on this.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_381 = CType(Me.Tables("760_381"), _760_381DataTable)

        If Me.dt760_381 IsNot Nothing Then
            Me.dt760_381.InitVars()
        End If
    End Sub


#End Region

#Region " Istanziazione tabelle "

    Private Sub InitClass()
        Me.DataSetName = "ds760_381"
        ' With constraints enforced, adding a row that repeats the four-column key raises
        ' ConstraintException at once instead of on a later check.
        Me.EnforceConstraints = True
        Me.dt760_381 = New _760_381DataTable()
        Me.Tables.Add(Me.dt760_381)
    End Sub

    'Gets a value indicating whether the <see cref='DataTableCollection'/> should be persisted.
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False stops the Tables collection from being persisted as a property; the
        ' table is rebuilt from the "XmlSchema" entry instead.
        Return False
    End Function

    'Gets a value indicating whether the <see cref='RelationCollection'/> should be persisted.
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Ricupero dalla collection delle tabelle in base al tipo
    ''' </summary>
    ''' <param name="objtype"></param>
    ''' <returns></returns>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As System.Data.DataTable
        ' Matches the exact runtime type only, so a subclass of objtype is not found; with no
        ' match the result is Nothing.
        For Each dt In Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region " Accessori per le tabelle "

    Public ReadOnly Property _760_381() As _760_381DataTable
        Get
            Return Me.dt760_381
        End Get
    End Property
#End Region

#Region " Clone "

    'Clones structure of <see cref='DataSet'/>, including all <see cref='DataTable'/> schemas, relations, and constraints.
    Public Overrides Function Clone() As System.Data.DataSet
        ' InitVars rebinds the cached table and bridator column fields to the clone's collections.
        Dim cln As ds760_381 = CType(MyBase.Clone(), ds760_381)
        cln.InitVars()
        Return cln
    End Function

#End Region

    ''' <summary>
    ''' Table of the DataSet; InitClass defines the columns, and the twelve accessor properties
    ''' expose the cached column objects to the row class.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_381DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiave As DataColumn
        Private dcDescr As DataColumn
        Private dcManuale As DataColumn
        Private dcDataVar As DataColumn
        Private dcSezione As DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_ProcessId As System.Data.DataColumn
        Private dcSys_UserNumber As System.Data.DataColumn

        ''' <summary>
        ''' Both constructors give the base the same five settings, so a table rebuilt from a schema
        ''' carries the same values as a newly built one.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_381")
            Me.InitClass()
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Unlike the parameterless constructor, this one adds no columns; it expects them to be
        ''' merged in, followed by a call to InitVars.
        ''' </summary>
        Friend Sub New(table As System.Data.DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Looks columns up by name; a missing column leaves its field, and so its accessor, as
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiave = MyBase.Columns("Chiave")
            Me.dcDescr = MyBase.Columns("Descr")
            Me.dcManuale = MyBase.Columns("Manuale")
            Me.dcDataVar = MyBase.Columns("DataVar")
            Me.dcSezione = MyBase.Columns("Sezione")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub


        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength on a string column makes any longer assignment throw ArgumentException;
            ' for example, a 61-character Descr is rejected, while a 60-character one is accepted.
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            Me.dcChiave = New DataColumn("Chiave", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiave.MaxLength = 2
            ' Marks Chiave with an extended property; DataTable keeps it as metadata and does not
            ' act on it.
            Me.dcChiave.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiave)
            Me.dcDescr = New DataColumn("Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDescr.MaxLength = 60
            MyBase.Columns.Add(dcDescr)
            Me.dcManuale = New DataColumn("Manuale", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcManuale.MaxLength = 1
            MyBase.Columns.Add(dcManuale)
            Me.dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataVar.MaxLength = 8
            MyBase.Columns.Add(dcDataVar)
            ' Sezione is the only data column that is not a string; its Int16 type matches the
            ' Sezione row property.
            Me.dcSezione = New DataColumn("Sezione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSezione)

            '
            'Sys_Identity
            '
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            ' Each table instance numbers bridator own rows. The first row gets 1, the next 2, and so
            ' on, so identities are unique only within this table.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            '
            'Sys_ProcessId
            '
            Me.dcSys_ProcessId = New System.Data.DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_ProcessId)

            '
            'Sys_UserNumber
            '
            Me.dcSys_UserNumber = New System.Data.DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_UserNumber)

            ' The final True makes this constraint the table's primary key, which also makes all
            ' four columns non-nullable. Rows.Find in FindByKey depends on it. Two rows may share
            ' Chiave "A1" as long as their Sys_Identity values differ, for example 1 and 2.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_381", New System.Data.DataColumn() {Me.dcChiave, Me.dcSys_Identity, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))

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

        Public ReadOnly Property ChiaveColumn() As DataColumn
            Get
                Return Me.dcChiave
            End Get
        End Property

        Public ReadOnly Property DescrColumn() As DataColumn
            Get
                Return Me.dcDescr
            End Get
        End Property

        Public ReadOnly Property ManualeColumn() As DataColumn
            Get
                Return Me.dcManuale
            End Get
        End Property

        Public ReadOnly Property DataVarColumn() As DataColumn
            Get
                Return Me.dcDataVar
            End Get
        End Property

        Public ReadOnly Property SezioneColumn() As DataColumn
            Get
                Return Me.dcSezione
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property

        ''' <summary>
        ''' Row count of this table, the same as Rows.Count.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast succeeds because GetRowType and NewRowFromBuilder make every row of this table
        ''' a _760_381Row; an index outside the row range throws.
        ''' </summary>
        Public Default ReadOnly Property Item(index As Integer) As _760_381Row
            Get
                Return CType(Me.Rows(index), _760_381Row)
            End Get
        End Property

        'Clones structure of <see cref='DataTable'/>, including all <see cref='DataTable'/> schemas and constraints.
        Public Overrides Function Clone() As System.Data.DataTable
            ' The clone gets its own column objects, and InitVars points its cached fields at
            ' them; without it, the accessors would be unset or would refer to the source table's
            ' columns.
            Dim cln As _760_381DataTable = CType(MyBase.Clone(), _760_381DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_381Row() As _760_381Row
            ' NewRow creates a detached row with defaults (for example, the next Sys_Identity
            ' value); it joins the table only through Add_760_381Row.
            Return CType(Me.NewRow(), _760_381Row)
        End Function

        Public Sub Remove_760_381Row(ByVal row As _760_381Row)
            ' Rows.Remove detaches the row at once rather than leaving it in the Deleted state, so
            ' the removal does not appear among the table's pending changes.
            Me.Rows.Remove(row)
        End Sub


        Public Sub Add_760_381Row(ByVal row As _760_381Row)
            ' The row must come from this table's NewRow; a row from another table, or one already
            ' added, makes Rows.Add throw.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields rows typed as Object, so a For Each over the table must cast each item to
            ' _760_381Row.
            Return Me.Rows.GetEnumerator()
        End Function


        'Creates a new row from an existing row.
        Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
            ' Paired with GetRowType so that every row the table creates, including rows created
            ' while loading or merging data, is a _760_381Row.
            Return New _760_381Row(builder)
        End Function

        'Gets the type of the row to construct.
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_381Row)
        End Function

        ''' <summary>
        ''' Ricerca di una riga in base alla chiave primaria
        ''' </summary>
        ''' <param name="Chiave">Chiave</param>
        ''' <param name="Sys_Identity"></param>
        ''' <param name="Sys_ProcessId"></param>
        ''' <param name="Sys_UserNumber"></param>
        ''' <returns></returns>
        Public Function FindByKey(Chiave As String, Sys_Identity As Integer, Sys_ProcessId As Integer, Sys_UserNumber As Integer) As _760_381Row
            ' Values must follow the constraint's column order: Chiave, Sys_Identity,
            ' Sys_ProcessId, Sys_UserNumber. For example, FindByKey("A1", 2, 0, 0) returns the row
            ' with those four values, or Nothing if none matches.
            Return CType(Rows.Find(New Object() {Chiave, Sys_Identity, Sys_ProcessId, Sys_UserNumber}), _760_381Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row; each property reads or writes one column through the base helpers, passing both
    ''' the current value and the column name.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_381Row
        Inherits DataRowBase

        Private dt760_381 As _760_381DataTable

        Friend Sub New(rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table when the row is built, so every property reaches its column
            ' object directly instead of looking it up by name.
            Me.dt760_381 = CType(Me.Table, _760_381DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Me(column) reads the current version of the field, and GetFieldString turns that
                ' raw value into the returned String.
                Return GetFieldString(Me(dt760_381.FLAGColumn), dt760_381.FLAGColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_381.FLAGColumn), value, dt760_381.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_381.DatVarColumn), dt760_381.DatVarColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_381.DatVarColumn), value, dt760_381.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_381.OraVarColumn), dt760_381.OraVarColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_381.OraVarColumn), value, dt760_381.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_381.FlagEditColumn), dt760_381.FlagEditColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_381.FlagEditColumn), value, dt760_381.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property Chiave() As String
            Get
                Return GetFieldString(Me(dt760_381.ChiaveColumn), dt760_381.ChiaveColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_381.ChiaveColumn), value, dt760_381.ChiaveColumn.ColumnName)
            End Set
        End Property

        Public Property Descr() As String
            Get
                Return GetFieldString(Me(dt760_381.DescrColumn), dt760_381.DescrColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_381.DescrColumn), value, dt760_381.DescrColumn.ColumnName)
            End Set
        End Property

        Public Property Manuale() As String
            Get
                Return GetFieldString(Me(dt760_381.ManualeColumn), dt760_381.ManualeColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_381.ManualeColumn), value, dt760_381.ManualeColumn.ColumnName)
            End Set
        End Property

        Public Property DataVar() As String
            Get
                Return GetFieldString(Me(dt760_381.DataVarColumn), dt760_381.DataVarColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_381.DataVarColumn), value, dt760_381.DataVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Uses GetFieldShort to match the column's Int16 type, not the Int32 helper used by the
        ''' Sys_ columns.
        ''' </summary>
        Public Property Sezione() As Int16
            Get
                Return GetFieldShort(Me(dt760_381.SezioneColumn), dt760_381.SezioneColumn.ColumnName)
            End Get
            Set(value As Int16)
                SetField(Me(dt760_381.SezioneColumn), value, dt760_381.SezioneColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_381.Sys_IdentityColumn), dt760_381.Sys_IdentityColumn.ColumnName)
            End Get
            Set(value As Integer)
                ' Overwrites the auto-numbered value; because Sys_Identity belongs to the primary
                ' key, giving two rows the same four key values throws ConstraintException.
                SetField(Me(dt760_381.Sys_IdentityColumn), value, dt760_381.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_ProcessId() As Integer
            Get
                Return GetFieldInt(Me(dt760_381.Sys_ProcessIdColumn), dt760_381.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(value As Integer)
                ' Part of the primary key, so changing it also changes how FindByKey locates this
                ' row.
                SetField(Me(dt760_381.Sys_ProcessIdColumn), value, dt760_381.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As Integer
            Get
                Return GetFieldInt(Me(dt760_381.Sys_UserNumberColumn), dt760_381.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(value As Integer)
                ' Last column of the primary key; FindByKey needs the same value to locate this
                ' row afterwards.
                SetField(Me(dt760_381.Sys_UserNumberColumn), value, dt760_381.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
