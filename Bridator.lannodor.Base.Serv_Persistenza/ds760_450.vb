' Defines a typed DataSet with a single table named "760_450", whose fourteen columns, length
' limits and three-column primary key are set up in code, along with a row class that has one
' typed property per column. A new set calls InitClass, which builds that table and adds it to the
' set. A deserialized set instead rebuilds the table from the XML schema stored in the
' serialization info and merges it in. In both cases the set's table field and the table's column
' fields have to point at the live objects, so InitVars runs after Merge and after every Clone.
' Each row reads its columns through the table it cached when it was built, so every row property
' depends on those column fields being bound.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data
Imports System.Xml
Imports System.Runtime.Serialization
Imports System.IO

''' <summary>
''' Typed set whose only table is reached through the _760_450 property or looked up by its runtime
''' type with GetTabellaByType.
''' </summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_450
    Inherits DataSetBase

    ''' <summary>
    ''' Typed reference to the set's table. It is assigned by InitClass or InitVars and must be the
    ''' same object as Tables("760_450"), or the typed property and the shared table would diverge.
    ''' </summary>
    Private dt760_450 As _760_450DataTable

    ''' <summary>
    ''' A new set always builds its table from code through InitClass, with no schema read.
    ''' </summary>
    Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It first rebuilds the shape of the set from the stored schema
    ''' and only then loads the serialized content into it.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
            ByVal context As System.Runtime.Serialization.StreamingContext)


        ' GetValue throws SerializationException when the info has no "XmlSchema" entry. A Nothing
        ' value leads to the InitClass branch.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If (strSchema IsNot Nothing) Then
            Dim ds As DataSet = New DataSet()
            ' The schema is read into a throwaway DataSet so the table, name and constraint
            ' settings can be copied from it.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            If (ds.Tables("760_450") IsNot Nothing) Then
                ' The typed table is added empty, under the schema's table name. Merge then fills
                ' in its columns because it has the same name, and the added table is of the typed
                ' class rather than a plain DataTable.
                Me.Tables.Add(New _760_450DataTable(ds.Tables("760_450")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge add to the typed table the columns and
            ' constraints that the schema has and the empty table lacks. Passing False for
            ' preserveChanges lets the merged values overwrite existing ones.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Rebinds the typed table field and bridator column fields to the objects that Merge
            ' produced.
            InitVars()
        Else
            ' With no stored schema, the default table is built in code, just as in the public
            ' constructor.
            InitClass()
        End If
        ' This runs after the table shape exists, so the serialized data has columns to fit into.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks the table up by name and rebinds its column fields. If the set has no "760_450" table,
    ''' the field becomes Nothing and the column binding is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_450 = CType(Me.Tables("760_450"), _760_450DataTable)
        If Not Me.dt760_450 Is Nothing Then
            dt760_450.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Sets EnforceConstraints to True, so the unique key on the table is checked on every row add
    ''' or change.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_450"
        Me.EnforceConstraints = True
        Me.dt760_450 = New _760_450DataTable
        Me.Tables.Add(Me.dt760_450)
    End Sub

    ''' <summary>
    ''' Returning False keeps the serializer from writing the Tables collection. Tables are rebuilt
    ''' from the XmlSchema entry instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are excluded for the same reason; the set defines none of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly. A subclass of that type
    ''' does not match. For example, GetType(_760_450DataTable) returns the single table, and
    ''' GetType(DataTableBase) returns Nothing, because no table's runtime type is the base type
    ''' itself.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            ' CType throws InvalidCastException if the matching table does not derive from
            ' DataTableBase.
            If dt.GetType.Equals(objtype) Then Return CType(dt, DataTableBase)
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_450() As _760_450DataTable
        Get
            Return Me.dt760_450
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' The clone has bridator own tables. InitVars points bridator typed field at them instead of
        ' leaving it on this set's table.
        Dim cln As ds760_450 = CType(MyBase.Clone(), ds760_450)
        ' MyBase.Clone copies the schema but not the rows, so the clone starts empty with its own
        ' table.
        cln.InitVars()

        Return cln
    End Function

    ''' <summary>
    ''' Typed table holding the column definitions, the key constraint, the row factory and key
    ''' lookup. It also enumerates its own rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_450DataTable

        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each column field stays Nothing in a table built from another table until InitVars binds
        ''' it by name. Until then the matching Column property returns Nothing.
        ''' </summary>
        Private dcFLAG As DataColumn

        Private dcDatVar As DataColumn

        Private dcOraVar As DataColumn

        Private dcFlagEdit As DataColumn

        Private dcChiavePadre As DataColumn

        Private dcChiaveCustom As DataColumn

        Private dcCodCaf As DataColumn

        Private dcCodFisCaf As DataColumn

        Private dcCognomeFor As DataColumn

        Private dcNomeFor As DataColumn

        Private dcNomeCaf As DataColumn

        Private dcSys_NumArc As DataColumn

        Private dcSys_Identity As DataColumn

        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds a complete table: InitClass defines the columns first, and then the same storage
        ''' metadata as the copy constructor is set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_450")
            Me.InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the source table's name and defines no columns. The columns arrive later
        ''' through Merge, and InitVars must run after that before the column properties are usable.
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
        ''' Lookup is by exact column name. A column missing from the table leaves its field as
        ''' Nothing rather than raising an error.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCodCaf = MyBase.Columns("CodCaf")
            Me.dcCodFisCaf = MyBase.Columns("CodFisCaf")
            Me.dcCognomeFor = MyBase.Columns("CognomeFor")
            Me.dcNomeFor = MyBase.Columns("NomeFor")
            Me.dcNomeCaf = MyBase.Columns("NomeCaf")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Defines fourteen columns: twelve strings with a MaxLength each and two non-null
        ''' integers. The final constraint makes the table's key.
        ''' </summary>
        Private Sub InitClass()

            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' A string longer than MaxLength is rejected when assigned to the column. For example,
            ' "AB" here raises ArgumentException.
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)

            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' The "PK" extended property is metadata for other code to read; the actual key is the
            ' constraint added at the end.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)

            Me.dcCodCaf = New DataColumn("CodCaf", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCaf.MaxLength = 3
            MyBase.Columns.Add(Me.dcCodCaf)

            Me.dcCodFisCaf = New DataColumn("CodFisCaf", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisCaf.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisCaf)

            Me.dcCognomeFor = New DataColumn("CognomeFor", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCognomeFor.MaxLength = 24
            MyBase.Columns.Add(Me.dcCognomeFor)

            Me.dcNomeFor = New DataColumn("NomeFor", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNomeFor.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeFor)

            Me.dcNomeCaf = New DataColumn("NomeCaf", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNomeCaf.MaxLength = 40
            MyBase.Columns.Add(Me.dcNomeCaf)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)

            ' Sys_Identity is numbered automatically. The first new row gets 1, the next 2, and so
            ' on. AllowDBNull False is always satisfied because NewRow fills it in.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default, so a row added while it is still null is rejected with
            ' NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)

            ' True makes ChiavePadre, ChiaveCustom and Sys_NumArc the table's primary key, in that
            ' order. While EnforceConstraints is True, a second row with the same three values
            ' raises ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_450", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))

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

        Public ReadOnly Property CodCafColumn() As DataColumn
            Get
                Return Me.dcCodCaf
            End Get
        End Property

        Public ReadOnly Property CodFisCafColumn() As DataColumn
            Get
                Return Me.dcCodFisCaf
            End Get
        End Property

        Public ReadOnly Property CognomeForColumn() As DataColumn
            Get
                Return Me.dcCognomeFor
            End Get
        End Property

        Public ReadOnly Property NomeForColumn() As DataColumn
            Get
                Return Me.dcNomeFor
            End Get
        End Property

        Public ReadOnly Property NomeCafColumn() As DataColumn
            Get
                Return Me.dcNomeCaf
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
        ''' Counts every row in the collection, including rows marked Deleted that are still
        ''' present.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' An index outside 0 to Count-1 throws. The cast holds because NewRowFromBuilder makes
        ''' every row a _760_450Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_450Row
            Get
                Return CType(Me.Rows(index), _760_450Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' The base clone copies columns and constraints but no rows. InitVars then binds the
            ' copy's column fields to its own columns.
            Dim cln As _760_450DataTable = CType(MyBase.Clone(), _760_450DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_450Row() As _760_450Row
            ' The row is detached until it is passed to Add_760_450Row. Bridator Sys_Identity value
            ' is already assigned.
            Return CType(Me.NewRow(), _760_450Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out completely instead of marking it Deleted, so later change
        ''' tracking does not see the removal.
        ''' </summary>
        Public Sub Remove_760_450Row(ByVal row As _760_450Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding runs the key and null checks. A duplicate key or a null Sys_NumDic throws, and
        ''' the row stays detached.
        ''' </summary>
        Public Sub Add_760_450Row(ByVal row As _760_450Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the table's rows as objects, each of them a _760_450Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this for every new row, which is why NewRow and Rows hold _760_450Row
        ''' instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As System.Data.DataRow
            Return New _760_450Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_450Row)
        End Function

        ''' <summary>
        ''' Rows.Find searches the primary key set by the unique constraint, so the values must
        ''' follow its column order. It returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_450Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_450Row)
        End Function


    End Class

    ''' <summary>
    ''' Typed row whose properties each pass a column's current value and name to the DataRowBase
    ''' helpers GetFieldString, GetFieldInt and SetField.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_450Row
        Inherits DataRowBase
        ''' <summary>
        ''' The owning table, from which every property gets its DataColumn.
        ''' </summary>
        Private dt760_450 As _760_450DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached once, and every property reads bridator column through it.
            Me.dt760_450 = CType(Me.Table, _760_450DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Getters pass the raw cell value and the column name. GetFieldString builds the
                ' string that is returned.
                Return Me.GetFieldString(Me(Me.dt760_450.FLAGColumn), Me.dt760_450.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Setters pass the current cell value, the new value and the column name. SetField
                ' is where the assignment is handled.
                Me.SetField(Me(Me.dt760_450.FLAGColumn), Value, Me.dt760_450.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_450.DatVarColumn), Me.dt760_450.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_450.DatVarColumn), Value, Me.dt760_450.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_450.OraVarColumn), Me.dt760_450.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_450.OraVarColumn), Value, Me.dt760_450.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_450.FlagEditColumn), Me.dt760_450.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_450.FlagEditColumn), Value, Me.dt760_450.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_450.ChiavePadreColumn), Me.dt760_450.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_450.ChiavePadreColumn), Value, Me.dt760_450.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_450.ChiaveCustomColumn), Me.dt760_450.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_450.ChiaveCustomColumn), Value, Me.dt760_450.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodCaf() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_450.CodCafColumn), Me.dt760_450.CodCafColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_450.CodCafColumn), Value, Me.dt760_450.CodCafColumn.ColumnName)
            End Set
        End Property

        Public Property CodFisCaf() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_450.CodFisCafColumn), Me.dt760_450.CodFisCafColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_450.CodFisCafColumn), Value, Me.dt760_450.CodFisCafColumn.ColumnName)
            End Set
        End Property

        Public Property CognomeFor() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_450.CognomeForColumn), Me.dt760_450.CognomeForColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_450.CognomeForColumn), Value, Me.dt760_450.CognomeForColumn.ColumnName)
            End Set
        End Property

        Public Property NomeFor() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_450.NomeForColumn), Me.dt760_450.NomeForColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_450.NomeForColumn), Value, Me.dt760_450.NomeForColumn.ColumnName)
            End Set
        End Property

        Public Property NomeCaf() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_450.NomeCafColumn), Me.dt760_450.NomeCafColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_450.NomeCafColumn), Value, Me.dt760_450.NomeCafColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_450.Sys_NumArcColumn), Me.dt760_450.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_450.Sys_NumArcColumn), Value, Me.dt760_450.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                ' Integer columns use GetFieldInt in place of GetFieldString, with the same
                ' arguments.
                Return Me.GetFieldInt(Me(Me.dt760_450.Sys_IdentityColumn), Me.dt760_450.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' NewRow already assigned this automatic number. Setting it by hand may repeat a
                ' value, and nothing in the table forbids that.
                Me.SetField(Me(Me.dt760_450.Sys_IdentityColumn), Value, Me.dt760_450.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_450.Sys_NumDicColumn), Me.dt760_450.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Setting this is required before Add_760_450Row, because the column does not
                ' allow nulls.
                Me.SetField(Me(Me.dt760_450.Sys_NumDicColumn), Value, Me.dt760_450.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
