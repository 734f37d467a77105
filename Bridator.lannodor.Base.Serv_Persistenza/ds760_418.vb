' Defines a typed DataSet holding a single table named "760_418" with thirteen fixed columns, plus
' a typed row class for reading and writing them. The outer class creates or restores that table
' and keeps a field pointing at it. The nested table class creates the columns and a five-column
' primary key, and makes the table produce typed rows. The row class routes every read and write
' through helper methods inherited from DataRowBase. Table and column fields are cached
' references, so any path that builds the schema without InitClass, such as deserialization or
' Clone, must call InitVars afterwards, or the accessors return Nothing.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Xml
Imports System.Runtime.Serialization
Imports System.Data
Imports System.Collections
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_418
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the table. InitClass sets it directly, and InitVars sets it by looking
    ''' the table up by name after deserialization or cloning.
    ''' </summary>
    Private dt760_418 As _760_418DataTable
    ''' <summary>
    ''' Builds a fresh instance whose schema comes entirely from InitClass.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Restores an instance from serialized data. The schema is rebuilt first and the row data is
    ''' loaded last, so the rows land in a table that already has its columns.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' Reads the schema text stored under "XmlSchema". When it is absent, the Else branch
        ' builds the default schema instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not (strSchema Is Nothing) Then
            Dim dsTmp As New DataSet()
            ' Parses the schema into a throwaway DataSet, which only serves as the source for the
            ' typed table's shape.
            dsTmp.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The copy constructor creates no columns. The columns arrive through the Merge below,
            ' so the table is added empty here and only gets bridator shape from the merge.
            If Not (dsTmp.Tables("760_418") Is Nothing) Then Me.Tables.Add(New _760_418DataTable(dsTmp.Tables("760_418")))
            ' The name and constraint setting come from the restored schema, not from the defaults
            ' that InitClass would set.
            Me.DataSetName = dsTmp.DataSetName
            Me.EnforceConstraints = dsTmp.EnforceConstraints
            ' The typed table is added before the merge, so the merge fills that instance with
            ' columns instead of creating a plain DataTable. MissingSchemaAction.Add lets it
            ' create the columns the empty table lacks.
            Me.Merge(dsTmp, False, System.Data.MissingSchemaAction.Add)
            ' Must run after the merge, because only then do the columns exist to be looked up by
            ' name.
            InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized table data into the tables prepared above.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the table field by name. When the schema held no "760_418" table, the field stays
    ''' Nothing and the table-level rebinding is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt760_418 = CType(Me.Tables("760_418"), _760_418DataTable)
        If Not dt760_418 Is Nothing Then dt760_418.InitVars()
    End Sub

    ''' <summary>
    ''' Default schema: names the DataSet, turns constraint checking on, and adds a table that
    ''' builds its own columns.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_418"
        Me.EnforceConstraints = True
        dt760_418 = New _760_418DataTable()
        Me.Tables.Add(dt760_418)
    End Sub

    ''' <summary>
    ''' Returning False tells serializers that consult this method not to persist the Tables
    ''' collection as a property.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly the given type. A subclass does not
    ''' match, and Nothing is returned when nothing matches. The match is returned as DataTableBase.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each dt As Data.DataTable In Me.Tables
            If dt.GetType.Equals(objtype) Then
                Return dt
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_418() As _760_418DataTable
        Get
            Return dt760_418
        End Get
    End Property

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_418DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' One cached column reference per column. InitClass or InitVars sets them, and the Column
        ''' properties below return them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodTrib As DataColumn
        Private dcAnno As DataColumn
        Private dcImporto As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        ''' <summary>
        ''' Builds the table with its full column set before setting the base-class properties. The
        ''' values are fixed literals that are the same for every instance.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_418")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table, not bridator columns. Until the columns are added and
        ''' InitVars runs, every column field and accessor is Nothing.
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
        ''' Looks each column up by name. A column missing from a loaded schema leaves bridator field
        ''' Nothing, and the matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()
            ' Each lookup is by exact column name, so renaming a column in InitClass means
            ' renaming it here too.
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcCodTrib = Me.Columns("CodTrib")
            dcAnno = Me.Columns("Anno")
            dcImporto = Me.Columns("Importo")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' MaxLength makes the column reject longer strings when a value is set. For example,
            ' assigning two characters to FLAG raises an exception.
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
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is set on ChiavePadreDic, ChiavePadreCustom and
            ' ChiaveCustom only, although the key declared below also covers Sys_NumArc and
            ' Sys_Identity.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            dcCodTrib = New DataColumn("CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodTrib.MaxLength = 4
            Me.Columns.Add(dcCodTrib)
            dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnno.MaxLength = 4
            Me.Columns.Add(dcAnno)
            ' Importo is the only 64-bit numeric column, and it has no length limit.
            dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImporto)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' Sys_Identity numbers new rows automatically, starting at 1 and stepping by 1. The
            ' first added row gets 1 and the next gets 2, unless a value is set explicitly.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and rejects nulls, so a row must have it set before
            ' Add_760_418Row, or the add fails.
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            ' The True argument makes these five columns the table's primary key. That is what
            ' lets FindByKey use Rows.Find, and it makes adding a row with a duplicate five-part
            ' key raise an exception.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_418", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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
        Public ReadOnly Property CodTribColumn() As DataColumn
            Get
                Return dcCodTrib
            End Get
        End Property
        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return dcAnno
            End Get
        End Property
        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return dcImporto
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
        ''' Counts rows in the collection, including rows marked deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Indexes straight into Rows. An index outside 0 to Count-1 throws, and the cast works
        ''' because every row is created by NewRowFromBuilder.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_418Row
            Get
                Return CType(Me.Rows(index), _760_418Row)
            End Get
        End Property
        ''' <summary>
        ''' The clone's column fields are rebound to bridator own columns. Without this, bridator accessors
        ''' would keep pointing at the columns of the source table.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' The base clone creates a new instance of this table type, so the cast to the typed
            ' table holds.
            Dim cln As _760_418DataTable = CType(MyBase.Clone, _760_418DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is a typed row. It carries the
        ''' table's schema but stays outside Rows until Add_760_418Row is called.
        ''' </summary>
        Public Function New_760_418Row() As _760_418Row
            Return CType(Me.NewRow, _760_418Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row from the collection entirely instead of marking it deleted, so
        ''' change tracking afterwards has no record of it.
        ''' </summary>
        Public Sub Remove_760_418Row(ByVal row As _760_418Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_418Row(ByVal row As _760_418Row)
            ' Constraint checks run here: the key must be unique and Sys_NumDic must not be null.
            Me.Rows.Add(row)
        End Sub


        ''' <summary>
        ''' Enumerates Rows directly, so each item is a _760_418Row and the enumerator is
        ''' invalidated if rows are added or removed during the loop.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Makes every row this table creates a _760_418Row, which the casts in Item,
        ''' New_760_418Row and FindByKey rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_418Row(builder)
        End Function

        ''' <summary>
        ''' Gives the runtime the typed row class for places where it needs the row type, such as
        ''' creating row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_418Row)
        End Function

        ''' <summary>
        ''' The values must follow the primary-key order set in InitClass. For example,
        ''' FindByKey("A", "B", "C", "D", 5) returns the row whose five key columns hold exactly
        ''' those values, or Nothing if there is none.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_418Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_418Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_418Row
        Inherits DataRowBase
        ''' <summary>
        ''' Cached owning table, used to reach the column references in every property below.
        ''' </summary>
        Private dt760_418 As _760_418DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' A row is only created by its table's builder, so Me.Table is already the typed table
            ' at this point.
            dt760_418 = CType(Me.Table, _760_418DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Each getter and setter passes both the current cell value and the column name to
                ' the inherited helper. What the helper returns for a null cell is decided there.
                Return Me.GetFieldString(Me(dt760_418.FLAGColumn), dt760_418.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_418.FLAGColumn), Value, dt760_418.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_418.DatVarColumn), dt760_418.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_418.DatVarColumn), Value, dt760_418.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_418.OraVarColumn), dt760_418.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_418.OraVarColumn), Value, dt760_418.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt760_418.FlagEditColumn), dt760_418.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_418.FlagEditColumn), Value, dt760_418.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(dt760_418.ChiavePadreDicColumn), dt760_418.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_418.ChiavePadreDicColumn), Value, dt760_418.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_418.ChiavePadreCustomColumn), dt760_418.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_418.ChiavePadreCustomColumn), Value, dt760_418.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_418.ChiaveCustomColumn), dt760_418.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_418.ChiaveCustomColumn), Value, dt760_418.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodTrib() As String
            Get
                Return Me.GetFieldString(Me(dt760_418.CodTribColumn), dt760_418.CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_418.CodTribColumn), Value, dt760_418.CodTribColumn.ColumnName)
            End Set
        End Property

        Public Property Anno() As String
            Get
                Return Me.GetFieldString(Me(dt760_418.AnnoColumn), dt760_418.AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_418.AnnoColumn), Value, dt760_418.AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property Importo() As Long
            Get
                ' The parameterless Importo passes False as the last argument. The overload below
                ' lets the caller choose that flag.
                Return Me.GetFieldlong(Me(dt760_418.ImportoColumn), dt760_418.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_418.ImportoColumn), Value, dt760_418.ImportoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload of Importo that forwards bolNegative to GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_418.ImportoColumn), dt760_418.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_418.Sys_NumArcColumn), dt760_418.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_418.Sys_NumArcColumn), Value, dt760_418.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity is normally assigned by auto-increment. Setting it by hand changes part of
        ''' the primary key and must stay unique.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_418.Sys_IdentityColumn), dt760_418.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_418.Sys_IdentityColumn), Value, dt760_418.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_418.Sys_NumDicColumn), dt760_418.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_418.Sys_NumDicColumn), Value, dt760_418.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class


    ''' <summary>
    ''' The base clone rebuilds the schema without going through InitClass, so InitVars rebinds the
    ''' table field by name to the clone's own table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_418 = CType(MyBase.Clone, ds760_418)

        cln.InitVars()
        Return cln
    End Function

End Class
