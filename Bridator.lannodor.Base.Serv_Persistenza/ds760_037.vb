' Defines a typed DataSet holding one table, "760_037", and a typed row class that exposes each
' column as a property. The DataSet gets that table in one of two ways. The parameterless
' constructor builds it from code. When the set is deserialized, the table is rebuilt from an XML
' schema string. After the table exists, InitVars binds the dt760_037 field to it, and the table's
' own InitVars binds its column fields by name. Both Clone overrides rerun InitVars on the copy.
' Rows are found through a five-column primary key that the table's InitClass declares as a unique
' constraint.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.ComponentModel
Imports System.Collections

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_037
    Inherits DataSetBase

    ''' <summary>
    ''' Set by InitClass or InitVars. It stays Nothing when a deserialized schema has no "760_037"
    ''' table, and the _760_037 property then returns Nothing.
    ''' </summary>
    Private dt760_037 As _760_037DataTable

#Region "Constructor"

    ''' <summary>
    ''' Builds the schema from code. InitClass adds a freshly built typed table and assigns the
    ''' field directly, so InitVars is not needed on this path.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Call InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the XmlSchema entry is missing, it falls back to the same
    ''' InitClass build as the parameterless constructor.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then

            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table is created empty, carrying only the name. Its columns come from the
            ' Merge below, which with MissingSchemaAction.Add copies what the schema defines into
            ' the same-named table.
            If Not ds.Tables("760_037") Is Nothing Then Me.Tables.Add(New _760_037DataTable(ds.Tables("760_037")))

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge. Before it the typed table has no columns, so binding by name
            ' would leave every column field Nothing.
            InitVars()

        Else
            Call InitClass()
        End If

        ' Runs in both branches, only after the schema is in place, and hands the serialization
        ' data to the base class's GetSerializationData.
        Call GetSerializationData(info, context)
    End Sub

#End Region

#Region "PRIVATE"
    ''' <summary>
    ''' Looks the table up by name and casts it. A missing table leaves the field Nothing and skips
    ''' column binding. A same-named table that is not a _760_037DataTable makes the CType throw.
    ''' </summary>
    Friend Sub InitVars()
        dt760_037 = CType(Me.Tables("760_037"), _760_037DataTable)
        If Not dt760_037 Is Nothing Then
            Call dt760_037.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_037"
        ' With EnforceConstraints on, the five-column unique key is checked as rows are added or
        ' changed.
        Me.EnforceConstraints = True

        dt760_037 = New _760_037DataTable
        Me.Tables.Add(dt760_037)

    End Sub
#End Region

    '''<summary>
    '''Base per la serializzazione inde-xmlschema
    '''</summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the Tables collection out of property-based persistence. The
        ' deserialization constructor rebuilds the table from the XmlSchema entry instead.
        Return False
    End Function

    '''<summary>
    '''Base per la serializzazione inde-xmlschema
    '''</summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype, or Nothing when none does or the
    ''' set is empty. For example, GetType(_760_037DataTable) returns the table held in dt760_037.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As System.Data.DataTable
        For Each dt In Me.Tables
            ' Exact type equality only. Neither a subclass of the table's type nor the base type
            ' DataTableBase matches, so GetType(DataTableBase) returns Nothing.
            If Object.Equals(dt.GetType, objtype) Then
                Return DirectCast(dt, DataTableBase)
            End If
        Next dt
        Return Nothing
    End Function

    Public ReadOnly Property _760_037() As _760_037DataTable
        Get
            Return dt760_037
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone builds a new instance with a copied schema. InitVars then points bridator typed
    ''' field at the cloned table, not at the table created by the constructor.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet

        Dim cln As ds760_037 = CType(MyBase.Clone, ds760_037)
        Call cln.InitVars()

        Return cln

    End Function

#Region "TABELLA 760_037"
    ''' <summary>
    ''' Typed table for "760_037". Its column fields are filled either by InitClass, which builds
    ''' the columns, or by InitVars, which binds to columns that already exist.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_037DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

#Region "Colonne"

        ''' <summary>
        ''' Each field caches one column, so row accessors reach it without a name lookup on every
        ''' read or write.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCodFis As DataColumn
        Private dcPlusv As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#End Region


#Region "Constructors"
        ''' <summary>
        ''' Builds the columns first, then sets the base-class properties NomeDatabase,
        ''' YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs. The second constructor sets
        ''' the same values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_037")
            Call InitClass()
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name from the given table and builds no columns. The caller must add the
        ''' columns (the DataSet does it by Merge) and then call InitVars before any row accessor is
        ''' used.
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
        ''' Binds by name. A column absent from the table leaves its field Nothing, and the matching
        ''' row property then fails when used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcChiaveMov = Me.Columns("ChiaveMov")
            dcCodFis = Me.Columns("CodFis")
            dcPlusv = Me.Columns("Plusv")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' MaxLength limits stored text. Assigning a two-character string to FLAG, which is
            ' limited to 1, throws an ArgumentException.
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
            ' The "PK" entry only tags the column in ExtendedProperties. The constraint at the end
            ' of InitClass is what makes the key unique.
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

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)

            Me.Columns.Add(dcChiaveMov)


            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 16
            Me.Columns.Add(dcCodFis)

            ' Plusv is a 64-bit integer with no length limit and accepts nulls.
            dcPlusv = New DataColumn("Plusv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPlusv)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Auto-increments from 1 by 1, so the first three rows created in an empty table get
            ' 1, 2 and 3.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Non-null with no default value. Sys_NumDic must therefore be set before the row is
            ' added, or the add fails.
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)


            ' True makes these five columns the primary key, which also marks them non-null.
            ' FindByKey relies on this key through Rows.Find. A second row with the same five
            ' values raises a ConstraintException. Sys_NumArc is part of the key even though it
            ' carries no "PK" tag.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_037", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

        End Sub
#End Region

#Region "Accessors"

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

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property

        Public ReadOnly Property PlusvColumn() As DataColumn
            Get
                Return dcPlusv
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
        ''' Same as Rows.Count. Rows marked Deleted but not yet accepted are still counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at that position. An index outside 0 to Count-1 throws from the Rows
        ''' collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_037Row
            Get
                Return CType(Me.Rows(index), _760_037Row)
            End Get
        End Property

        ''' <summary>
        ''' Rebinds the column fields to the clone's own columns by name. The clone carries the
        ''' schema but no rows.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_037DataTable = CType(MyBase.Clone, _760_037DataTable)
            cln.InitVars()
            Return cln
        End Function

#End Region

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder below, so the cast holds. The row stays detached
        ''' until it is passed to Add_760_037Row.
        ''' </summary>
        Public Function New_760_037Row() As _760_037Row
            Return CType(Me.NewRow, _760_037Row)
        End Function

        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it Deleted, so the table keeps
        ''' no pending delete for it.
        ''' </summary>
        Public Sub Remove_760_037Row(ByVal row As _760_037Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding runs the unique key check and the non-null check on Sys_NumDic, so a duplicate
        ''' key or an unset Sys_NumDic fails here.
        ''' </summary>
        Public Sub Add_760_037Row(ByVal row As _760_037Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields each row typed as Object. The rows are _760_037Row instances because
        ''' NewRowFromBuilder creates that type.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Hook called by NewRow and by loading, so rows created in this table are _760_037Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_037Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_037Row)
        End Function

        ''' <summary>
        ''' The arguments must follow the key order of the constraint. For example, with ("A001",
        ''' "X01", "Y01", "M001", "001") it returns the row holding exactly those five values, or
        ''' Nothing when no row does.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_037Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_037Row)
        End Function

    End Class
#End Region

#Region "RIGA 760_037"
    ''' <summary>
    ''' Typed row whose properties read and write their columns through the base-class helpers
    ''' GetFieldString, GetFieldlong, GetFieldInt and SetField, always passing the column name
    ''' along.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_037Row
        Inherits DataRowBase
        Private dt760_037 As _760_037DataTable


#Region "Constructor"
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table so each accessor reaches its column through a field. The
            ' cast holds for rows built by this table's NewRowFromBuilder.
            dt760_037 = CType(Me.Table, _760_037DataTable)
        End Sub
#End Region

#Region "Accessors"

        Public Property FLAG() As String
            Get
                ' Each getter passes the current value and the column name to GetFieldString, and
                ' each setter passes the new value and the column name to SetField. On a Deleted
                ' row, reading the value throws before the helper runs.
                Return GetFieldString(Me(dt760_037.FLAGColumn), dt760_037.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Call SetField(Me(dt760_037.FLAGColumn), value, dt760_037.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_037.DatVarColumn), dt760_037.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Call SetField(Me(dt760_037.DatVarColumn), value, dt760_037.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_037.OraVarColumn), dt760_037.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Call SetField(Me(dt760_037.OraVarColumn), value, dt760_037.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_037.FlagEditColumn), dt760_037.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Call SetField(Me(dt760_037.FlagEditColumn), value, dt760_037.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_037.ChiavePadreDicColumn), dt760_037.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writing a key column re-checks the five-column unique key once the row is in the
                ' table, so a value equal to another row's full key throws.
                Call SetField(Me(dt760_037.ChiavePadreDicColumn), value, dt760_037.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_037.ChiavePadreCustomColumn), dt760_037.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Call SetField(Me(dt760_037.ChiavePadreCustomColumn), value, dt760_037.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_037.ChiaveCustomColumn), dt760_037.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Call SetField(Me(dt760_037.ChiaveCustomColumn), value, dt760_037.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_037.ChiaveMovColumn), dt760_037.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Call SetField(Me(dt760_037.ChiaveMovColumn), value, dt760_037.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return GetFieldString(Me(dt760_037.CodFisColumn), dt760_037.CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Call SetField(Me(dt760_037.CodFisColumn), value, dt760_037.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Plusv() As Long
            Get
                ' This form always passes False as the third argument of GetFieldlong. The indexed
                ' overload below lets the caller choose that argument.
                Return GetFieldlong(Me(dt760_037.PlusvColumn), dt760_037.PlusvColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Call SetField(Me(dt760_037.PlusvColumn), value, dt760_037.PlusvColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Plusv(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only: the flag changes only how the stored value is read back, and there is
                ' no setter taking it.
                Return GetFieldlong(Me(dt760_037.PlusvColumn), dt760_037.PlusvColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_037.Sys_NumArcColumn), dt760_037.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Call SetField(Me(dt760_037.Sys_NumArcColumn), value, dt760_037.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                ' The value is filled by auto-increment when the row is created. Assigning it by
                ' hand replaces that value, and it must stay non-null.
                Return GetFieldInt(Me(dt760_037.Sys_IdentityColumn), dt760_037.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Call SetField(Me(dt760_037.Sys_IdentityColumn), value, dt760_037.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                ' Sys_NumDic has no default, so reading it before it is set passes a null value to
                ' GetFieldInt.
                Return GetFieldInt(Me(dt760_037.Sys_NumDicColumn), dt760_037.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Call SetField(Me(dt760_037.Sys_NumDicColumn), value, dt760_037.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class
#End Region

End Class
