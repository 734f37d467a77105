' Defines typed ADO.NET containers for table 760_173, plus row accessors for 760_172: a DataSet
' subclass owns one typed table, the table declares the columns and a five-column primary key, and
' the row class exposes each column as a typed property. The table keeps its column objects in
' fields, filled by InitClass when it is built fresh or by InitVars once the columns exist after a
' schema merge or a clone. Rows read those fields through their owning table, so InitVars must
' have run before any row property is touched. Each property passes the cell value and the column
' name to base GetField/SetField helpers.
Imports System
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_172
    Inherits DataSetBase

#Region "DataTable 760_172"

    Partial Public Class _760_172Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each accessor here works like the 760_173 row properties below: it looks up its column
        ''' through dt760_172, then hands the cell value and the column name to the base helper that
        ''' converts or stores it.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_172.Sys_NumArcColumn), dt760_172.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_172.Sys_NumArcColumn), Value, dt760_172.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_172.Sys_IdentityColumn), dt760_172.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_172.Sys_IdentityColumn), Value, dt760_172.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_172.Sys_NumDicColumn), dt760_172.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_172.Sys_NumDicColumn), Value, dt760_172.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class

''' <summary>
''' Serializable lets the set pass through the custom serialization constructor below;
''' DebuggerStepThrough makes the debugger step over this code instead of into it.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds760_173
    Inherits DataSetBase

    ''' <summary>
    ''' Points at the typed table inside Tables. It is set by InitClass for a fresh set and by
    ''' InitVars after deserialization or Clone, and it stays Nothing if no table named 760_173 is
    ''' present.
    ''' </summary>
    Private dt760_173 As _760_173DataTable

    Public Sub New()
        MyBase.New()
        ' The public constructor always builds the schema in code, so a new set holds one empty
        ' 760_173 table with its primary key already in place.
        Call InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        ' The serialized payload carries the schema as an XML string under "XmlSchema"; when that
        ' entry is Nothing the table is built from code instead of from the stream.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then

            Dim ds As DataSet = New DataSet()
            ' The schema is read into a throwaway DataSet so that its table layout and settings
            ' can be copied over before the data arrives.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            If Not (ds.Tables("760_173") Is Nothing) Then
                ' The wrapping constructor takes only the table name and adds no columns; they
                ' arrive through the Merge two lines below.
                Tables.Add(New _760_173DataTable(ds.Tables("760_173")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add creates the schema's columns and constraints inside the
            ' typed table. This is why InitVars has to come after Merge: run earlier, it would
            ' find no columns and leave every column field Nothing.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If

        ' Loads the serialized rows into the tables that are now in place, whichever branch built
        ' them.
        Me.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        ' Finds the table by its name, so a schema without a 760_173 table leaves the field
        ' Nothing and the table's own rebinding is skipped.
        dt760_173 = CType(Tables("760_173"), _760_173DataTable)
        If (Not dt760_173 Is Nothing) Then
            dt760_173.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        DataSetName = "ds760_173"
        ' With constraints enforced, the unique key on the table is checked on every row add and
        ' every key change, not only when the set is saved.
        Me.EnforceConstraints = True

        dt760_173 = New _760_173DataTable()
        Tables.Add(dt760_173)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps Tables and Relations out of property serialization; the layout
        ' comes from InitClass or from the XML schema instead.
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table, in collection order, whose runtime type is exactly objtype; derived
    ''' types do not match, and the result is Nothing when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return dt
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_173() As _760_173DataTable
        Get
            Return dt760_173
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim ds760_173obj As ds760_173 = CType(MyBase.Clone, ds760_173)
        ' The cloned set's typed field must be pointed at the clone's own table, otherwise
        ' _760_173 on the clone would not return the clone's table.
        ds760_173obj.InitVars()
        Return ds760_173obj
    End Function

#Region "DataTable 760_173"

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_173DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column handles used by the row properties. They are assigned either by InitClass or,
        ''' looked up by name, by InitVars.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodTrib As DataColumn
        Private dcEccedenza As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            ' The base name "760_173" is the key used by Tables("760_173") in the data set's
            ' InitVars and in its serialization constructor, so the two must match.
            MyBase.New("760_173")

            Call Me.InitClass()

            ' Both constructors assign the same four base settings, so a table rebuilt from a
            ' serialized schema carries the same values as one built in code.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""

            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

        Friend Sub New(ByVal table As DataTable)
            ' Only the name of the passed table is used; none of its columns are copied, so this
            ' instance has no columns until the caller merges them in and calls InitVars.
            MyBase.New(table.TableName)

            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""

            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

        Friend Sub InitVars()
            ' DataColumnCollection returns Nothing for a name it does not hold, so a schema
            ' missing any of these columns leaves that field Nothing, and the matching row
            ' property then fails.
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcCodTrib = Me.Columns("CodTrib")
            dcEccedenza = Me.Columns("Eccedenza")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced on write: storing a string longer than the limit, for example
            ' two characters in FLAG, raises an ArgumentException.
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" flag is only metadata for other code to read; the key that is actually
            ' enforced is the UniqueConstraint at the end of this method, which also covers
            ' Sys_NumArc and Sys_Identity.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)

            dcCodTrib = New DataColumn("CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodTrib.MaxLength = 4
            Columns.Add(dcCodTrib)

            ' Eccedenza is the only 64-bit column and has no length limit; its reads go through
            ' GetFieldlong, which also takes a sign flag.
            dcEccedenza = New DataColumn("Eccedenza", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEccedenza)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Each new row is numbered from the table's counter: the first row gets 1 and the next
            ' gets 2, so rows that share the other four key values still differ in the key.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' No default is set, so a row added without Sys_NumDic assigned fails in Rows.Add with
            ' a NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' Because isPrimaryKey is True, these five columns become the table's PrimaryKey and
            ' cannot hold nulls. FindByKey depends on this key, and the order of the columns here
            ' must match the order of the values it passes.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_173", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

        End Sub

#Region "Metodi Colonne - 760_173"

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

        Public ReadOnly Property CodTribColumn() As DataColumn
            Get
                Return dcCodTrib
            End Get
        End Property

        Public ReadOnly Property EccedenzaColumn() As DataColumn
            Get
                Return dcEccedenza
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

#End Region

        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked Deleted but not yet
                ' accepted.
                Return Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_173Row
            Get
                ' An index outside 0 to Count - 1 throws, as Rows(index) does.
                Return CType(Rows(index), _760_173Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' The clone has new column objects, so bridator column fields must be rebound or they would
            ' be left unset.
            Dim dt760_173obj As _760_173DataTable = CType(MyBase.Clone, _760_173DataTable)
            dt760_173obj.InitVars()
            Return dt760_173obj
        End Function


        Public Function New_760_173Row() As _760_173Row
            ' NewRow creates the row through NewRowFromBuilder, so the cast always succeeds. The
            ' row has the table's columns but stays detached until it is passed to Add_760_173Row.
            Return CType(NewRow, _760_173Row)
        End Function

        Public Sub Remove_760_173Row(ByVal row As _760_173Row)
            ' Rows.Remove takes the row out of the collection completely rather than marking it
            ' Deleted, so no delete is left pending for an update.
            Rows.Remove(row)
        End Sub

        Public Sub Add_760_173Row(ByVal row As _760_173Row)
            ' Adding triggers the null check on Sys_NumDic and the primary-key check; a duplicate
            ' of all five key values raises a ConstraintException.
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates rows in collection order; each item is a _760_173Row but is typed as
            ' Object.
            Return Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The framework calls this for every row it creates, so rows from NewRow, Merge or
            ' deserialization are all _760_173Row instances.
            Return New _760_173Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_173Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_173Row
            ' The values must be given in the same order as the constraint's columns. The result
            ' is Nothing when no row matches all five.
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_173Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_173Row
        Inherits DataRowBase

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            ' The row builder attaches the row to its table before the dt760_173 field initializer
            ' runs.
            MyBase.New(rb)
        End Sub

#Region "Property della riga - 760_173"

        ''' <summary>
        ''' Field initializers run after MyBase.New, so Table has already been set by the row
        ''' builder. Every accessor reads bridator column through this field, so they all fail if the
        ''' table's InitVars has not bound the columns.
        ''' </summary>
        Private dt760_173 As _760_173DataTable = CType(Me.Table, _760_173DataTable)

        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt760_173.FLAGColumn), dt760_173.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_173.FLAGColumn), Value, dt760_173.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_173.DatVarColumn), dt760_173.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_173.DatVarColumn), Value, dt760_173.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_173.OraVarColumn), dt760_173.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_173.OraVarColumn), Value, dt760_173.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt760_173.FlagEditColumn), dt760_173.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_173.FlagEditColumn), Value, dt760_173.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(dt760_173.ChiavePadreDicColumn), dt760_173.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_173.ChiavePadreDicColumn), Value, dt760_173.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_173.ChiavePadreCustomColumn), dt760_173.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_173.ChiavePadreCustomColumn), Value, dt760_173.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_173.ChiaveCustomColumn), dt760_173.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_173.ChiaveCustomColumn), Value, dt760_173.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodTrib() As String
            Get
                Return Me.GetFieldString(Me(dt760_173.CodTribColumn), dt760_173.CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_173.CodTribColumn), Value, dt760_173.CodTribColumn.ColumnName)
            End Set
        End Property

        Public Property Eccedenza() As Long
            Get
                ' Passes False as the sign flag, so this read is the same as calling the
                ' Eccedenza(False) overload.
                Return Me.GetFieldlong(Me(dt760_173.EccedenzaColumn), dt760_173.EccedenzaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_173.EccedenzaColumn), Value, dt760_173.EccedenzaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Eccedenza(ByVal bolNegative As Boolean) As Long
            Get
                ' Same read as the plain Eccedenza property, except that the caller chooses the
                ' sign flag passed to GetFieldlong.
                Return Me.GetFieldlong(Me(dt760_173.EccedenzaColumn), dt760_173.EccedenzaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_173.Sys_NumArcColumn), dt760_173.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_173.Sys_NumArcColumn), Value, dt760_173.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_173.Sys_IdentityColumn), dt760_173.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Writing here overrides the auto-increment value, and a value that collides with
                ' another row's full key raises a ConstraintException.
                Me.SetField(Me(dt760_173.Sys_IdentityColumn), Value, dt760_173.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_173.Sys_NumDicColumn), dt760_173.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Sys_NumDic cannot be null, so a row must have this set before it is added to the
                ' table.
                Me.SetField(Me(dt760_173.Sys_NumDicColumn), Value, dt760_173.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

#End Region

End Class
