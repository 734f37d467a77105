' Defines a typed DataSet holding one table named "760_480", together with its typed table and
' typed row classes. The DataSet is built either fresh, where InitClass creates the table and its
' eleven columns, or from serialization data, where the table is rebuilt from an embedded XML
' schema and InitVars rebinds the cached references. The table keeps its columns in private fields
' exposed through column properties, and each row caches its owning table to reach those columns
' through strongly typed properties. Clone on both the DataSet and the table rebinds those cached
' fields after the base copy, and FindByKey relies on the three-column primary key that InitClass
' sets up.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.ComponentModel

<Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_480
    Inherits DataSetBase


    ''' <summary>
    ''' Cached reference to the single typed table, returned by the _760_480 property; it must be
    ''' rebound whenever the Tables collection is rebuilt, as Clone and the deserializing
    ''' constructor do.
    ''' </summary>
    Private dt760_480 As _760_480DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Order matters here: the schema must be in place before GetSerializationData loads the rows,
    ''' because rows can only land in columns that already exist.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table added here starts empty, since its table-copy constructor skips
            ' InitClass; Merge with MissingSchemaAction.Add then brings in the columns and
            ' constraints from the schema copy.
            If Not (ds.Tables("760_480") Is Nothing) Then
                Tables.Add(New _760_480DataTable(ds.Tables("760_480")))
            End If
            Me.DataSetName = ds.DataSetName
            ' EnforceConstraints is copied before Merge so the rebuilt DataSet checks constraints
            ' the same way the serialized one did.
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Merge has only now created the columns, so InitVars must run after it to bind the
            ' table's column fields by name.
            InitVars()
        Else
            ' Without a schema entry, the default table and columns are built exactly as in the
            ' parameterless constructor.
            InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks the table up by name, so the property returns Nothing if no table called "760_480" is
    ''' present; column fields are rebound only when the table exists.
    ''' </summary>
    Friend Overloads Sub InitVars()
        dt760_480 = CType(Me.Tables("760_480"), _760_480DataTable)
        If Not dt760_480 Is Nothing Then
            dt760_480.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_480"
        Me.EnforceConstraints = True
        dt760_480 = New _760_480DataTable()
        Tables.Add(dt760_480)
    End Sub

    ''' <summary>
    ''' Returning False makes DataSet's property serialization skip the Tables and Relations
    ''' collections; the class rebuilds them itself from InitClass or from the schema entry.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares exact runtime types, so a table of a derived type does not match; returns Nothing
    ''' when no table has that type.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim mytable As System.Data.DataTable
        For Each mytable In Tables
            If Equals(mytable.GetType(), objtype) Then
                Return CType(mytable, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_480() As _760_480DataTable
        Get
            Return dt760_480
        End Get
    End Property

    ''' <summary>
    ''' After the base copy, InitVars rebinds the cached field by name so _760_480 returns the
    ''' clone's own table rather than one belonging to another DataSet.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim newDS As ds760_480 = CType(MyBase.Clone, ds760_480)
        newDS.InitVars()
        Return newDS
    End Function


    '''<summary>
    ''' Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_480DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodFis As DataColumn
        Private dcDenom1 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used when the DataSet is built fresh; InitClass supplies the columns before the base
        ''' properties are set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_480")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 000
            Me.ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Takes only the name of the given table, not its columns; the caller must merge the
        ''' schema in and then call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 000
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Columns looks up by name and gives Nothing for an absent column. A missing column
        ''' leaves bridator field Nothing, and the row property using it then fails.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadre = Me.Columns("ChiavePadre")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcCodFis = Me.Columns("CodFis")
            dcDenom1 = Me.Columns("Denom1")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' Each string column's MaxLength limits the value it accepts: DatVar allows 6
            ' characters, so assigning a 7-character string raises an ArgumentException.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" extended property is set on ChiavePadre and ChiaveCustom only; it is
            ' separate from the primary key created by the UniqueConstraint below.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 11
            Columns.Add(dcCodFis)
            dcDenom1 = New DataColumn("Denom1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDenom1.MaxLength = 60
            Columns.Add(dcDenom1)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' With seed 1 and step 1, new rows get Sys_Identity values 1, 2, 3 and so on, so
            ' callers need not assign it.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' No default value and no auto-increment, so adding a row while Sys_NumDic is still
            ' DBNull raises NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)
            ' The final True makes this the table's primary key over ChiavePadre, ChiaveCustom and
            ' Sys_NumArc, which also makes those columns non-nullable. Adding ("A001","X01","001")
            ' twice fails with ConstraintException, while ("A001","X01","002") is accepted.
            Constraints.Add(New UniqueConstraint("Uqc760_480", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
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
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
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
        Public ReadOnly Property Denom1Column() As DataColumn
            Get
                Return dcDenom1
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
        ''' Rows.Count also includes rows in the Deleted state until AcceptChanges removes them.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_480Row
            Get
                ' The cast succeeds because NewRowFromBuilder makes every row a _760_480Row; an
                ' index outside 0 to Count-1 throws.
                Return CType(Rows(index), _760_480Row)
            End Get
        End Property

        ''' <summary>
        ''' Same rebinding as the DataSet's Clone: the copied table gets its own column fields, so
        ''' typed rows created in it work.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim newT As _760_480DataTable = CType(MyBase.Clone, _760_480DataTable)
            newT.InitVars()
            Return newT
        End Function

        ''' <summary>
        ''' The row is detached until Add_760_480Row. Bridator key and Sys_NumDic must be set before
        ''' adding.
        ''' </summary>
        Public Function New_760_480Row() As _760_480Row
            Return CType(Me.NewRow, _760_480Row)
        End Function

        Public Sub Remove_760_480Row(ByVal row As _760_480Row)
            ' Rows.Remove takes the row out entirely instead of marking it Deleted, so the removal
            ' is not kept as a pending change.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_480Row(ByVal row As _760_480Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the table's rows as Object; each item can be cast to _760_480Row.
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this for every row it creates, through NewRow, Merge or loading, which
        ''' is why the typed casts elsewhere in the table hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_480Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_480Row)
        End Function

        ''' <summary>
        ''' Rows.Find matches the primary key values in column order ChiavePadre, ChiaveCustom,
        ''' Sys_NumArc and returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ChiavePadre As String, ChiaveCustom As String, Sys_NumArc As String) As _760_480Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_480Row)
        End Function

    End Class


    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_480Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_480 As _760_480DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning typed table so each property can reach bridator column without a
            ' lookup by name.
            dt760_480 = CType(Me.Table, _760_480DataTable)
        End Sub

        Public Property FLAG() As System.String
            Get
                ' Each getter and setter passes the current cell value and the column name to the
                ' base-class helpers, reaching the column through the cached table's field.
                Return GetFieldString(Me(dt760_480.FLAGColumn), dt760_480.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_480.FLAGColumn), Value, dt760_480.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me(dt760_480.DatVarColumn), dt760_480.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_480.DatVarColumn), Value, dt760_480.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me(dt760_480.OraVarColumn), dt760_480.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_480.OraVarColumn), Value, dt760_480.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Me(dt760_480.FlagEditColumn), dt760_480.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_480.FlagEditColumn), Value, dt760_480.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadre() As System.String
            Get
                Return GetFieldString(Me(dt760_480.ChiavePadreColumn), dt760_480.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_480.ChiavePadreColumn), Value, dt760_480.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As System.String
            Get
                Return GetFieldString(Me(dt760_480.ChiaveCustomColumn), dt760_480.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_480.ChiaveCustomColumn), Value, dt760_480.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property CodFis() As System.String
            Get
                Return GetFieldString(Me(dt760_480.CodFisColumn), dt760_480.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_480.CodFisColumn), Value, dt760_480.CodFisColumn.ColumnName)
            End Set
        End Property
        Public Property Denom1() As System.String
            Get
                Return GetFieldString(Me(dt760_480.Denom1Column), dt760_480.Denom1Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_480.Denom1Column), Value, dt760_480.Denom1Column.ColumnName)
            End Set
        End Property
        Public Property Sys_NumArc() As System.String
            Get
                Return GetFieldString(Me(dt760_480.Sys_NumArcColumn), dt760_480.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_480.Sys_NumArcColumn), Value, dt760_480.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As System.Int32
            Get
                ' The two Int32 properties use GetFieldInt instead of GetFieldString, matching the
                ' column types set in InitClass.
                Return GetFieldInt(Me(dt760_480.Sys_IdentityColumn), dt760_480.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dt760_480.Sys_IdentityColumn), Value, dt760_480.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As System.Int32
            Get
                ' Sys_NumDic must hold a value before the row is added, because its column
                ' disallows DBNull and has no auto-increment.
                Return GetFieldInt(Me(dt760_480.Sys_NumDicColumn), dt760_480.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dt760_480.Sys_NumDicColumn), Value, dt760_480.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
