' Defines a typed DataSet holding one table named 760_176 with twelve columns, together with the
' typed table and row classes that give named access to it. The dataset gets its table in one of
' two ways: InitClass builds it directly, or, during deserialization, it is rebuilt from an XML
' schema carried in the serialization info. Either way the cached column fields must end up bound
' to the live columns, by InitClass itself or by name through InitVars. The table creates its rows
' through NewRowFromBuilder, and each row keeps its table so its properties can reach those cached
' columns. Clone on both dataset and table rebinds the fields afterwards.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml


''' <summary>
''' Typed container that owns exactly one 760_176 table and exposes it through the _760_176
''' property.
''' </summary>
<System.Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_176
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase 'System.Data.DataSet


    ''' <summary>
    ''' Cached reference to the table, kept in step with the Tables collection by InitClass,
    ''' InitVars and Clone; the _760_176 property returns it as is.
    ''' </summary>
    Private dt760_176 As _760_176DataTable


    Public Sub New()
        MyBase.New()

        ' InitClass runs after the base constructor, so the new instance already has its table and
        ' bound column fields before any caller sees it.
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path: the schema string decides whether the table comes from the stored
    ''' schema or from InitClass, and the row data is loaded afterwards.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        'Nuovo GDS
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(String))
        ' When no schema was stored, the Else branch falls back to the same schema InitClass
        ' builds for a new instance.
        If (Not (strSchema) Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            If (Not (ds.Tables("760_176")) Is Nothing) Then
                ' The table constructor used here sets only the name and base settings, so the
                ' table starts without columns; the Merge below supplies them from the schema.
                Me.Tables.Add(New _760_176DataTable(ds.Tables("760_176")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add the merge copies into this instance any tables, columns
            ' and constraints from the schema that it still lacks, including the columns of the
            ' table added just above.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Runs only after the merge, because the column fields can be bound by name only once
            ' the merged columns exist.
            Me.InitVars()
            'Vecchio GDS
        Else
            Me.InitClass()
        End If

        ' Reads the serialized row data last, once the table and its columns are in place to
        ' receive it.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the table field and the table's column fields by name; if no table called 760_176 is
    ''' present the field stays Nothing and the column step is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_176 = CType(Tables("760_176"), _760_176DataTable)
        If dt760_176 IsNot Nothing Then
            dt760_176.InitVars()
        End If
    End Sub


    Private Sub InitClass()
        Me.DataSetName = "ds760_176"
        Me.EnforceConstraints = True

        ' The table's parameterless constructor builds all columns and the key, so the dataset
        ' only has to add it to Tables.
        Me.dt760_176 = New _760_176DataTable()
        Me.Tables.Add(dt760_176)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection from being written out as its own member; the
    ''' table is recreated by InitClass or from the stored schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    '************************************
    '*       NUOVO GDS CORRENTE         *
    '************************************
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        ' Compares exact runtime types, so a base type does not match: GetType(_760_176DataTable)
        ' returns the table, while GetType(DataTableBase) returns Nothing.
        For Each currTabella As System.Data.DataTable In Me.Tables
            If Object.Equals(currTabella.GetType(), objtype) Then
                Return currTabella
            End If
        Next
        Return Nothing
    End Function
    '************************************
    '*     FINE NUOVO GDS CORRENTE      *
    '************************************

    Public ReadOnly Property _760_176() As _760_176DataTable
        Get
            Return Me.dt760_176
        End Get
    End Property
    'Nuovo GDS
    Public Overrides Function Clone() As System.Data.DataSet

        ' The clone has bridator own table, so the cached field is re-bound to it instead of keeping
        ' this instance's table.
        Dim objclone As ds760_176 = CType(MyBase.Clone(), ds760_176)

        ' InitVars points the clone's field at the clone's table by looking it up by name.
        objclone.InitVars()

        Return objclone

    End Function

    ''' <summary>
    ''' This is the table of the dataset. Bridator five-column key supports lookup by key with FindByKey.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_176DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase 'System.Data.DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields are assigned either by InitClass when the columns are created or by
        ''' InitVars looking them up by name; every typed accessor of the row reads them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodFis As DataColumn
        Private dcDataOpStr As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' The parameterless path builds the full schema here. The other constructor leaves the
        ''' columns to bridator caller.
        ''' </summary>
        Friend Sub New()
            ' Sets the table name 760_176, which the dataset's InitVars and the deserialization
            ' path use to find this table.
            MyBase.New("760_176")
            Me.InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Both constructors assign the same base settings, so a change to one should be made to
        ''' the other as well.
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
        ''' Columns(name) returns Nothing for a missing name, so a column absent from the table
        ''' leaves its field Nothing and the matching row property cannot be used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCodFis = MyBase.Columns("CodFis")
            dcDataOpStr = MyBase.Columns("DataOpStr")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced on assignment: with a limit of 1, a two-character value for
            ' FLAG is rejected with an exception rather than cut short.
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
            ' The PK extended property is placed on three of the key columns only; Sys_NumArc and
            ' Sys_Identity take part in the key below without it.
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
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 11
            MyBase.Columns.Add(dcCodFis)
            dcDataOpStr = New DataColumn("DataOpStr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataOpStr.MaxLength = 8
            MyBase.Columns.Add(dcDataOpStr)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Each new row gets the next value automatically: adding three rows to an empty table
            ' gives Sys_Identity 1, 2 and 3.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' No default value or auto-increment is set here, so Sys_NumDic must be assigned
            ' before the row is added or the add fails on the null value.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The last argument True makes this constraint the table's primary key on these five
            ' columns in this order, which Rows.Find in FindByKey depends on.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc760_176", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property

        Public ReadOnly Property DataOpStrColumn() As DataColumn
            Get
                Return dcDataOpStr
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
        ''' Counts every row in the Rows collection, including rows that are marked deleted but not
        ''' yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_176Row
            Get
                ' Indexes Rows directly, so an index outside 0 to Count minus 1 throws.
                Return CType(MyBase.Rows(index), _760_176Row)
            End Get
        End Property
        'Nuovo GDS
        Public Overrides Function Clone() As System.Data.DataTable

            Dim objclone As _760_176DataTable = CType(MyBase.Clone(), _760_176DataTable)

            ' Column fields are rebound by name to the clone's own columns, so rows created in the
            ' clone read and write the clone's columns.
            objclone.InitVars()

            Return objclone

        End Function

        Public Function New_760_176Row() As _760_176Row
            ' NewRow goes through NewRowFromBuilder, so the result is a _760_176Row, detached
            ' until Add_760_176Row is called and already holding its next Sys_Identity value.
            Return CType(MyBase.NewRow(), _760_176Row)
        End Function


        Public Sub Remove_760_176Row(ByVal row As _760_176Row)
            ' Rows.Remove takes the row out of the collection entirely instead of marking it
            ' deleted, so the removal leaves no Deleted row behind for later change tracking.
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_760_176Row(ByVal row As _760_176Row)
            ' Rows.Add checks the unique key and the non-null columns, and throws if either is
            ' broken.
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the table's rows as objects that are _760_176Row instances, in collection
            ' order.
            Return MyBase.Rows.GetEnumerator()
        End Function


        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As DataRow
            ' Hook used by NewRow and by loading: it is the reason every row in this table has the
            ' typed row class.
            Return New _760_176Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_176Row)
        End Function

        ''' <summary>
        ''' Values must be passed in the constraint's column order; the call returns Nothing when no
        ''' row matches and relies on the primary key that InitClass creates.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_176Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_176Row)
        End Function


    End Class 'fine tabella _760_176


    ''' <summary>
    ''' This is a typed row. Each property reads or writes bridator column through the field helpers of
    ''' the base row.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_176Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase 'System.Data.DataRow

        ''' <summary>
        ''' Set once in the constructor from Me.Table; every property below reads its column through
        ''' this reference.
        ''' </summary>
        Private dt760_176 As _760_176DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The row keeps the table that created it, and bridator accessors use that table's column
            ' fields.
            Me.dt760_176 = CType(Me.Table, _760_176DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Each getter passes the current raw value from the row indexer together with the
                ' column name to the base helper that produces the typed result.
                Return Me.GetFieldString(Me(Me.dt760_176.FLAGColumn), dt760_176.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Setters likewise hand the current value, the new value and the column name to
                ' the base SetField helper rather than writing the column directly.
                Me.SetField(Me(Me.dt760_176.FLAGColumn), value, dt760_176.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_176.DatVarColumn), dt760_176.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_176.DatVarColumn), value, dt760_176.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_176.OraVarColumn), dt760_176.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_176.OraVarColumn), value, dt760_176.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_176.FlagEditColumn), dt760_176.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_176.FlagEditColumn), value, dt760_176.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_176.ChiavePadreDicColumn), dt760_176.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_176.ChiavePadreDicColumn), value, dt760_176.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_176.ChiavePadreCustomColumn), dt760_176.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_176.ChiavePadreCustomColumn), value, dt760_176.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_176.ChiaveCustomColumn), dt760_176.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_176.ChiaveCustomColumn), value, dt760_176.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_176.CodFisColumn), dt760_176.CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_176.CodFisColumn), value, dt760_176.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property DataOpStr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_176.DataOpStrColumn), dt760_176.DataOpStrColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_176.DataOpStrColumn), value, dt760_176.DataOpStrColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_176.Sys_NumArcColumn), dt760_176.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_176.Sys_NumArcColumn), value, dt760_176.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                ' The integer getters use GetFieldInt in place of GetFieldString, passing the same
                ' arguments.
                Return Me.GetFieldInt(Me(Me.dt760_176.Sys_IdentityColumn), dt760_176.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                ' Writing Sys_Identity by hand overrides the auto-increment value, and the key
                ' constraint still applies to the result when the row is in the table.
                Me.SetField(Me(Me.dt760_176.Sys_IdentityColumn), value, dt760_176.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_176.Sys_NumDicColumn), dt760_176.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                ' Sys_NumDic does not allow nulls, so this setter is how a new row gets a value
                ' before it is added to the table.
                Me.SetField(Me(Me.dt760_176.Sys_NumDicColumn), value, dt760_176.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class 'fine record _760_176Row


End Class 'fine dataset ds760_176
