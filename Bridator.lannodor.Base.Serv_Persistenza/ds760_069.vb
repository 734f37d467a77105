' Defines a typed DataSet holding one table, "760_069", with fifteen columns and a typed row class
' whose properties read and write each column through the base-row helpers. A new instance builds
' the table and its columns in InitClass; a deserialized instance instead rebuilds the table from
' the XML schema stored in the serialization data and then loads the row data. In both paths the
' cached table field and the table's cached column fields must be rebound after the table's
' columns exist, which is what the InitVars methods do; Clone on both the set and the table
' repeats that rebinding. Rows are created through NewRowFromBuilder, so every row in the table is
' a _760_069Row that reads its column objects from the table that created it.
Option Strict Off
Option Explicit On

Imports System
Imports System.IO
Imports System.Data
Imports System.Data.Odbc
Imports System.Data.OleDb
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(),  _
 DebuggerStepThrough()>  _
Public Class ds760_069
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single table; it stays valid only while it points at the instance
    ''' actually in Tables, so every path that puts a new table there (deserialization, Clone) has
    ''' to call InitVars afterwards.
    ''' </summary>
    Private dt760_069 As _760_069DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor: rebuilds the schema first and loads rows second, because row
    ''' data can only be read into columns that already exist.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' Read thru the normal deserialization.
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' A null schema value falls back to the same fresh table and columns a new instance gets.
        If strSchema IsNot Nothing Then
            Dim ds As New DataSet()
            ' The schema is parsed into a scratch DataSet only to learn table names, columns and
            ' settings; it holds no rows.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))

            If ds.Tables("760_069") IsNot Nothing Then
                ' This table constructor copies only the table name and adds no columns; the
                ' columns arrive through the Merge below.
                Me.Tables.Add(New _760_069DataTable(ds.Tables("760_069")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add makes Merge copy the scratch table's columns and constraints
            ' into the typed table of the same name, so the typed table ends up with the
            ' serialized schema rather than the one InitClass would build.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Runs after Merge so the column lookups by name find the merged columns.
            InitVars()
        Else
            InitClass()
        End If
        ' Reads the serialized row data into the tables built above.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table, then its cached columns; if no table named "760_069" exists the
    ''' field is left Nothing and the column rebind is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt760_069 = CType(Me.Tables("760_069"), _760_069DataTable)
        If (Not dt760_069 Is Nothing) Then Call dt760_069.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_069"
        ' With constraints enforced, the unique key on the table and the column length and null
        ' rules are checked as rows are added or changed.
        Me.EnforceConstraints = True
        dt760_069 = New _760_069DataTable()
        Me.Tables.Add(dt760_069)
    End Sub
    ''' <summary>
    ''' Returning False keeps the Tables collection out of designer property serialization; the
    ''' table is recreated by InitClass or by the schema path instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables for one whose runtime type equals objtype exactly, so a subclass of the
    ''' requested type does not match; returns the first match or Nothing. The DataTable found is
    ''' narrowed to DataTableBase implicitly, which Option Strict Off allows.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim tbTable As DataTable
        For Each tbTable In Tables()
            If Object.Equals(tbTable.GetType(), objtype) Then
                Return tbTable
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, so it is only as current as the last InitVars or InitClass.
    ''' </summary>
    Public ReadOnly Property _760_069() As _760_069DataTable
        Get
            Return Me.dt760_069
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' The base clone builds bridator own tables, so the cached field must be rebound to the cloned
        ' table.
        Dim cln As ds760_069 = CType(MyBase.Clone(), ds760_069)
        cln.InitVars()
        Return cln
    End Function

    <DebuggerStepThrough()> _
    Public Class _760_069DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcParIva As DataColumn
        Private dcCodTrib As DataColumn
        Private dcPerImp As DataColumn
        Private dcErroriCont As DataColumn
        Private dcMaggiorCred As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        ''' <summary>
        ''' Builds the full column set and key, then sets the base-class properties that the
        ''' persistence base types read.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_069")
            Me.InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Sets the same base properties as the other constructor but builds no columns; the caller
        ''' is expected to supply them, as the deserialization path does through Merge.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Looks each column up by name; a name missing from Columns leaves its field Nothing, and
        ''' the matching accessor and row property then have no column to use.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadre = Me.Columns("ChiavePadre")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcChiaveMov = Me.Columns("ChiaveMov")
            dcParIva = Me.Columns("ParIva")
            dcCodTrib = Me.Columns("CodTrib")
            dcPerImp = Me.Columns("PerImp")
            dcErroriCont = Me.Columns("ErroriCont")
            dcMaggiorCred = Me.Columns("MaggiorCred")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub
        Private Sub InitClass()
            ' String columns carry a MaxLength; for example DatVar allows 6 characters, so setting
            ' a 7-character value is rejected by the column.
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
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only an extended property and creates no constraint by itself; the
            ' actual key is the UniqueConstraint at the end, which also includes Sys_NumArc.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveMov)
            dcParIva = New DataColumn("ParIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcParIva.MaxLength = 11
            Me.Columns.Add(dcParIva)
            dcCodTrib = New DataColumn("CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodTrib.MaxLength = 4
            Me.Columns.Add(dcCodTrib)
            dcPerImp = New DataColumn("PerImp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerImp.MaxLength = 4
            Me.Columns.Add(dcPerImp)
            ' The two Int64 columns have no MaxLength and allow nulls.
            dcErroriCont = New DataColumn("ErroriCont", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcErroriCont)
            dcMaggiorCred = New DataColumn("MaggiorCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcMaggiorCred)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' Rows added to this table get Sys_Identity values 1, 2, 3 and so on from the table's
            ' own counter; the value is local to this in-memory table.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' Nulls are refused and there is no default or auto-increment, so a row added without
            ' setting Sys_NumDic raises NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            ' The True argument makes these four columns the primary key, which also makes each of
            ' them non-null. Because EnforceConstraints is True, adding a second row with the same
            ' four values raises ConstraintException. FindByKey depends on this key and on bridator
            ' column order.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_069", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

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
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property
        Public ReadOnly Property ParIvaColumn() As DataColumn
            Get
                Return dcParIva
            End Get
        End Property
        Public ReadOnly Property CodTribColumn() As DataColumn
            Get
                Return dcCodTrib
            End Get
        End Property
        Public ReadOnly Property PerImpColumn() As DataColumn
            Get
                Return dcPerImp
            End Get
        End Property
        Public ReadOnly Property ErroriContColumn() As DataColumn
            Get
                Return dcErroriCont
            End Get
        End Property
        Public ReadOnly Property MaggiorCredColumn() As DataColumn
            Get
                Return dcMaggiorCred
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
        ''' Rows.Count includes rows marked Deleted that have not yet been accepted, so this can
        ''' exceed the number of live rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at that position in Rows; an index outside 0 to Count - 1 raises
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_069Row
            Get
                Return CType(Rows(index), _760_069Row)
            End Get
        End Property

        ''' <summary>
        ''' The base clone copies the schema into a new instance of this type, but its cached column
        ''' fields would still be unset, so InitVars binds them to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_069DataTable = CType(MyBase.Clone(), _760_069DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast always succeeds; the row stays
        ''' detached until it is passed to Add_760_069Row.
        ''' </summary>
        Public Function New_760_069Row() As _760_069Row
            Return CType(Me.NewRow(), _760_069Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so no
        ''' pending delete is left for a later update to see.
        ''' </summary>
        Public Sub Remove_760_069Row(ByVal row As _760_069Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the four-column key, MaxLength and the non-null columns, and assigns the
        ''' next Sys_Identity value if the row does not already have one.
        ''' </summary>
        Public Sub Add_760_069Row(ByVal row As _760_069Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the same rows as Rows, including Deleted ones, typed as Object, so callers
        ''' must cast each item to _760_069Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Every row the table creates, whether by NewRow, loading or merging, is built here, which
        ''' is what makes the casts in Item and New_760_069Row hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As System.Data.DataRow
            Return New _760_069Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_069Row)
        End Function

        ''' <summary>
        ''' Rows.Find matches against the primary key set by InitClass, with values in key column
        ''' order, so FindByKey("A", "B", "C", "D") matches ChiavePadre "A", ChiaveCustom "B",
        ''' ChiaveMov "C" and Sys_NumArc "D"; it returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String) As _760_069Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_069Row)
        End Function

    End Class

    <DebuggerStepThrough()> _
    Public Class _760_069Row
        Inherits DataRowBase
        ''' <summary>
        ''' The owning table, cached once at construction; every property below reaches its column
        ''' object through it.
        ''' </summary>
        Private dt760_069 As _760_069DataTable

        ''' <summary>
        ''' Rows are only created by the table's builder, so Me.Table is already the typed table
        ''' here.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_069 = CType(Me.Table, _760_069DataTable)
        End Sub

        Public Property FLAG() As System.String
            Get
                ' The row's current value and the column name are handed to the base helper, which
                ' produces the String returned.
                Return GetFieldString(Me(dt760_069.FLAGColumn), dt760_069.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                ' The column name travels with the value into the base SetField, alongside the
                ' column's own MaxLength rule.
                Me.SetField(Me(dt760_069.FLAGColumn), Value, dt760_069.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me(dt760_069.DatVarColumn), dt760_069.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_069.DatVarColumn), Value, dt760_069.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me(dt760_069.OraVarColumn), dt760_069.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_069.OraVarColumn), Value, dt760_069.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Me(dt760_069.FlagEditColumn), dt760_069.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_069.FlagEditColumn), Value, dt760_069.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadre() As System.String
            Get
                Return GetFieldString(Me(dt760_069.ChiavePadreColumn), dt760_069.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_069.ChiavePadreColumn), Value, dt760_069.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As System.String
            Get
                Return GetFieldString(Me(dt760_069.ChiaveCustomColumn), dt760_069.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_069.ChiaveCustomColumn), Value, dt760_069.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveMov() As System.String
            Get
                Return GetFieldString(Me(dt760_069.ChiaveMovColumn), dt760_069.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_069.ChiaveMovColumn), Value, dt760_069.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        Public Property ParIva() As System.String
            Get
                Return GetFieldString(Me(dt760_069.ParIvaColumn), dt760_069.ParIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_069.ParIvaColumn), Value, dt760_069.ParIvaColumn.ColumnName)
            End Set
        End Property
        Public Property CodTrib() As System.String
            Get
                Return GetFieldString(Me(dt760_069.CodTribColumn), dt760_069.CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_069.CodTribColumn), Value, dt760_069.CodTribColumn.ColumnName)
            End Set
        End Property
        Public Property PerImp() As System.String
            Get
                Return GetFieldString(Me(dt760_069.PerImpColumn), dt760_069.PerImpColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_069.PerImpColumn), Value, dt760_069.PerImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The parameterless form is the same read as ErroriCont(False).
        ''' </summary>
        Public Property ErroriCont() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_069.ErroriContColumn), dt760_069.ErroriContColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt760_069.ErroriContColumn), Value, dt760_069.ErroriContColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passes bolNegative straight through to GetFieldlong; only that flag differs from the
        ''' parameterless read.
        ''' </summary>
        Public ReadOnly Property ErroriCont(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_069.ErroriContColumn), dt760_069.ErroriContColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The parameterless form is the same read as MaggiorCred(False).
        ''' </summary>
        Public Property MaggiorCred() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_069.MaggiorCredColumn), dt760_069.MaggiorCredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt760_069.MaggiorCredColumn), Value, dt760_069.MaggiorCredColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same pattern as ErroriCont(bolNegative), applied to the MaggiorCred column.
        ''' </summary>
        Public ReadOnly Property MaggiorCred(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_069.MaggiorCredColumn), dt760_069.MaggiorCredColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Part of the four-column key, so changing it on a row already in the table is checked
        ''' against the UniqueConstraint.
        ''' </summary>
        Public Property Sys_NumArc() As System.String
            Get
                Return GetFieldString(Me(dt760_069.Sys_NumArcColumn), dt760_069.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_069.Sys_NumArcColumn), Value, dt760_069.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The setter can replace the value assigned by the auto-increment counter; the column
        ''' still refuses nulls.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return GetFieldInt(Me(dt760_069.Sys_IdentityColumn), dt760_069.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Me.SetField(Me(dt760_069.Sys_IdentityColumn), Value, dt760_069.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Must be set before the row is added, since the column refuses nulls and has no default.
        ''' </summary>
        Public Property Sys_NumDic() As System.Int32
            Get
                Return GetFieldInt(Me(dt760_069.Sys_NumDicColumn), dt760_069.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Me.SetField(Me(dt760_069.Sys_NumDicColumn), Value, dt760_069.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
