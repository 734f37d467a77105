' Defines a typed ADO.NET DataSet that holds one table, "760_263", along with the typed table and
' row classes behind it. The set builds its table in one of two ways: directly through InitClass,
' or during deserialization from an XML schema string. In the second case InitVars then rebinds
' the cached table and column fields by name. The table class defines twelve columns and a
' five-column unique key, which FindByKey searches. Every row property reads and writes through
' the cached column fields, so those fields must be bound before any row is used.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable works together with the protected (info, context) constructor to rebuild the set on
''' deserialization, and DebuggerStepThrough makes the debugger step over these members.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_263
    Inherits DataSetBase

#Region "Fields"
    ''' <summary>
    ''' Cached reference to the typed table, set by InitClass or InitVars. It stays Nothing until
    ''' one of them has run.
    ''' </summary>
    Private dt760_263 As _760_263DataTable
#End Region

#Region "Constructors"
    ''' <summary>
    ''' Produces an empty set whose table already has every column and the key constraint.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()

    End Sub

    ''' <summary>
    ''' The info may carry an "XmlSchema" string. If it does, the schema is read into a scratch
    ''' DataSet, a typed table of the same name is added, and Merge with MissingSchemaAction.Add
    ''' copies the schema's columns and constraints into it. InitVars must follow Merge because the
    ''' typed-table constructor used here creates no columns, so binding earlier would leave every
    ''' column field Nothing. Without a schema the table is built in code. Both branches then call
    ''' GetSerializationData to read the serialized content.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (strSchema Is Nothing)) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the schema has no table named "760_263", no typed table is added, and InitVars
            ' later leaves the cached field Nothing.
            If (Not (ds.Tables("760_263")) Is Nothing) Then
                Me.Tables.Add(New _760_263DataTable(ds.Tables("760_263")))
            End If
            ' The name and EnforceConstraints are copied before Merge, so the merge runs under the
            ' serialized setting.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

#End Region

#Region "Friend Methods"
    ''' <summary>
    ''' Rebinds the cached table and bridator column fields after the table collection was filled by name
    ''' rather than through InitClass.
    ''' </summary>
    Friend Sub InitVars()
        ' CType throws InvalidCastException if a table of another type holds this name. A missing
        ' table yields Nothing, and the table-level rebinding is then skipped.
        dt760_263 = CType(Me.Tables("760_263"), _760_263DataTable)
        If (Not (dt760_263) Is Nothing) Then
            dt760_263.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' EnforceConstraints True makes Add_760_263Row reject a row whose five key values duplicate an
    ''' existing row.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_263"
        Me.EnforceConstraints = True
        dt760_263 = New _760_263DataTable
        Me.Tables.Add(dt760_263)

    End Sub
#End Region

#Region "Overridden Methods"
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Ovveride the serialization of tables and relations,
        ' as they are included in the schema
        ' This line is important to keep a Strongly-Typed DataSet serialized in xml
        ' compliant with ReadXML, WriteXML and ReadXMLSchema
        Return False

    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Ovveride the serialization of tables and relations,
        ' as they are included in the schema
        ' This line is important to keep a Strongly-Typed DataSet serialized in xml
        ' compliant with ReadXML, WriteXML and ReadXMLSchema
        Return False

    End Function

#End Region

#Region "Public Methods"
    ''' <summary>
    ''' Only exact runtime types match, so a table whose type merely derives from objtype is not
    ''' returned. The first match is cast to DataTableBase, and Nothing comes back when no table
    ''' matches. If objtype names a table type that does not derive from DataTableBase, the cast
    ''' throws. In a set built by InitClass, passing GetType(_760_263DataTable) returns the same
    ''' object as the _760_263 property.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each table As DataTable In Me.Tables
            If Equals(table.GetType, objtype) Then Return CType(table, DataTableBase)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking the name up in Tables, so it reflects the last
    ''' InitClass or InitVars.
    ''' </summary>
    Public ReadOnly Property _760_263() As _760_263DataTable
        Get
            Return dt760_263
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' The clone has bridator own tables, so bridator cached table and column fields must be rebound
        ' before use.
        Dim cln As ds760_263 = CType(MyBase.Clone, ds760_263)
        cln.InitVars()
        Return cln
    End Function
#End Region

#Region "_760_263 Datatable Defininition"
    ''' <summary>
    ''' Typed table for "760_263" records. Bridator primary key is the five columns of Uqc760_263.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_263DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


#Region "_760_263 Columns & Properties Definition"

#Region "Columns"
        ''' <summary>
        ''' Bound by InitClass or InitVars. The Column properties and every row property read these
        ''' fields, so a Nothing field breaks row access.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodFis As DataColumn
        Private dcImporto As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region "Read/Only Properties"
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

#End Region

#End Region

#Region "Friend Methods"
        ''' <summary>
        ''' Builds the columns first and then sets the DataTableBase properties. The "760_263"
        ''' passed to the base is the same name the DataSet looks up in InitVars.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_263")
            InitClass()
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Called from the DataSet's deserialization path. It takes only the name of the given
        ''' table and creates no columns or constraint, leaving those to the DataSet's Merge and the
        ''' later InitVars.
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
        ''' Looks columns up by name. A name absent from the table leaves bridator field Nothing, and the
        ''' matching row property then fails.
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
            dcImporto = MyBase.Columns("Importo")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        Private Sub InitClass()
            ' String columns get a MaxLength, so a longer value is rejected with ArgumentException
            ' on assignment; for example, "AB" into FLAG, whose limit is 1.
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
            ' The "PK" extended property is set on three of the five key columns. Sys_NumArc and
            ' Sys_Identity belong to the key only through the constraint added at the end.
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
            dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImporto)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' The table fills Sys_Identity itself: seed 1 and step 1 give a fresh table's rows 1,
            ' 2, 3 in the order they are created, unless a value is assigned explicitly.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Unlike Sys_Identity, this column has no default and no auto-increment, so adding a
            ' row without it throws NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' isPrimaryKey True makes these five columns the PrimaryKey and forbids nulls in them.
            ' FindByKey depends on this, and bridator arguments follow this column order.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_263", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

        End Sub
#End Region

#Region "Public Methods"
        ''' <summary>
        ''' Rows.Count includes rows marked deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index follows Rows order. An index outside 0 to Count - 1 throws, and a row marked
        ''' deleted is still returned.
        ''' </summary>
        Public ReadOnly Property Item(ByVal index As Integer) As _760_263Row
            Get
                Return CType(Rows(index), _760_263Row)
            End Get
        End Property

        ''' <summary>
        ''' InitVars points the copy's cached fields at the copy's own columns, found by name.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_263DataTable = CType(MyBase.Clone, _760_263DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached: it needs bridator values, including Sys_NumDic, and then
        ''' Add_760_263Row.
        ''' </summary>
        Public Function New_760_263Row() As _760_263Row
            Return CType(NewRow, _760_263Row)
        End Function

        ''' <summary>
        ''' Rows.Remove detaches the row instead of marking it deleted, so no pending deletion is
        ''' left for a later update. Calling Delete on the row keeps it as a change.
        ''' </summary>
        Public Sub Remove_760_263Row(ByVal row As _760_263Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Add throws when the row already belongs to a table, when Sys_NumDic is null, when a
        ''' string exceeds its MaxLength, or when the five key values duplicate another row.
        ''' </summary>
        Public Sub Add_760_263Row(ByVal row As _760_263Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields rows as Object, including rows marked deleted, and callers cast each one to
        ''' _760_263Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()

        End Function

#End Region

#Region "Internal Methods"
        ''' <summary>
        ''' Makes NewRow and every loading path create _760_263Row instances, which the casts in
        ''' Item, New_760_263Row and FindByKey rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_263Row(builder)

        End Function

        ''' <summary>
        ''' Reports the typed row class to the DataTable infrastructure, which uses it when building
        ''' typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_263Row)

        End Function

#End Region

        ''' <summary>
        ''' Rows.Find uses the PrimaryKey set by the constraint, and the five values must follow
        ''' that column order. It returns Nothing when nothing matches and throws if the table has
        ''' no PrimaryKey. For example, FindByKey("A", "B", "C", "001", 1) looks for the row holding
        ''' exactly those five values.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _760_263Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_263Row)
        End Function
    End Class
#End Region

#Region "_760_263 Row Definition"
    ''' <summary>
    ''' Typed row whose properties pass each column's current value and name to the DataRowBase
    ''' helpers. It is created through NewRowFromBuilder.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
Public Class _760_263Row
        Inherits DataRowBase

        ''' <summary>
        ''' Taken from Me.Table at construction, so the column fields the properties read are those
        ''' of the table that built the row.
        ''' </summary>
        Private dt760_263 As _760_263DataTable
#Region "Constructors"
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_263 = CType(Me.Table, _760_263DataTable)

        End Sub

#End Region

#Region "Properties"
        ''' <summary>
        ''' Each getter passes Me(column), the current value, which may be DBNull, to a DataRowBase
        ''' helper along with the column name. Each setter passes the value and name to SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_263.FLAGColumn), dt760_263.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_263.FLAGColumn), value, dt760_263.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_263.DatVarColumn), dt760_263.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_263.DatVarColumn), value, dt760_263.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_263.OraVarColumn), dt760_263.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_263.OraVarColumn), value, dt760_263.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_263.FlagEditColumn), dt760_263.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_263.FlagEditColumn), value, dt760_263.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_263.ChiavePadreDicColumn), dt760_263.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_263.ChiavePadreDicColumn), value, dt760_263.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_263.ChiavePadreCustomColumn), dt760_263.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_263.ChiavePadreCustomColumn), value, dt760_263.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_263.ChiaveCustomColumn), dt760_263.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_263.ChiaveCustomColumn), value, dt760_263.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return GetFieldString(Me(dt760_263.CodFisColumn), dt760_263.CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_263.CodFisColumn), value, dt760_263.CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless form always passes False as the negative flag.
        ''' </summary>
        Public Property Importo() As Long
            Get
                Return GetFieldlong(Me(dt760_263.ImportoColumn), dt760_263.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_263.ImportoColumn), value, dt760_263.ImportoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of Importo that passes bolNegative straight to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_263.ImportoColumn), dt760_263.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_263.Sys_NumArcColumn), dt760_263.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_263.Sys_NumArcColumn), value, dt760_263.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity is part of the five-column key, so an assigned value must not duplicate
        ''' another row's key while constraints are enforced.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dt760_263.Sys_IdentityColumn), dt760_263.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                SetField(Me(dt760_263.Sys_IdentityColumn), value, dt760_263.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(dt760_263.Sys_NumDicColumn), dt760_263.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                SetField(Me(dt760_263.Sys_NumDicColumn), value, dt760_263.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

#End Region

End Class
