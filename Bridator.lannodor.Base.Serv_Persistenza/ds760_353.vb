' Defines a typed DataSet holding one table, "760_353", with seventeen columns, together with a
' typed row class whose properties read and write those columns. A new instance builds the table
' through the InitClass methods. A deserialized instance instead rebuilds the schema from an XML
' string and then rebinds its cached column fields through the InitVars methods, and Clone rebinds
' them the same way. Rows come out of NewRow as _760_353Row through NewRowFromBuilder, and each
' row reaches its columns through the table it caches. A five-column unique constraint marked as
' primary key is what lets FindByKey look rows up.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Summary description for ds760_353.
'''</summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_353
    Inherits DataSetBase

#Region " Class Member Declarations "
    ''' <summary>
    ''' Cached reference to the single table, set by InitClass or InitVars; it stays Nothing when a
    ''' deserialized schema has no table named "760_353".
    ''' </summary>
    Private dt760_353 As _760_353DataTable

#End Region

    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub 'New 

    ''' <summary>
    ''' Deserialization path: the schema is rebuilt from the "XmlSchema" entry, and the row data is
    ''' then read back by GetSerializationData. SerializationInfo.GetValue throws if that entry is
    ''' absent.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added under the same name but with no columns, so that the Merge
            ' below finds it by name and adds the schema's columns to it instead of creating a
            ' plain DataTable.
            If (Not (ds.Tables("760_353")) Is Nothing) Then Me.Tables.Add(New _760_353DataTable(ds.Tables("760_353")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies into this DataSet the columns and constraints that it
            ' lacks, which gives the empty typed table its full shape.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after Merge, because the columns it looks up by name only exist from that
            ' point.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Runs on both branches, so rows are restored whether the schema came from the stream or
        ' from InitClass.
        Me.GetSerializationData(info, context)
    End Sub 'New

    ''' <summary>
    ''' Rebinds the cached table and its column fields by name after the schema has been built by
    ''' something other than InitClass, as in deserialization and Clone. If the table is missing,
    ''' the field stays Nothing and the nested InitVars is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_353 = CType(Me.Tables("760_353"), _760_353DataTable)
        If Not (Me.dt760_353 Is Nothing) Then Me.dt760_353.InitVars()
    End Sub 'InitVars

    Private Sub InitClass()
        Me.DataSetName = "ds760_353"
        ' With constraints enforced, adding a row that breaks the table's unique constraint throws
        ' at once rather than at a later check.
        Me.EnforceConstraints = True
        Me.dt760_353 = New _760_353DataTable
        Me.Tables.Add(Me.dt760_353)
    End Sub 'InitClass

    ''' <summary>
    ''' Reporting Tables as not to be persisted on its own leaves the deserialization constructor to
    ''' rebuild the table from the XmlSchema entry.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return (False)
    End Function 'ShouldSerializeTables

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return (False)
    End Function 'ShouldSerializeRelations

    ''' <summary>
    ''' Linear search that returns the first table whose runtime type equals objtype exactly;
    ''' subclasses do not match. For example, GetTabellaByType(GetType(_760_353DataTable)) returns
    ''' the one table, and an unmatched type returns Nothing. If objtype is a type that does not
    ''' derive from DataTableBase and a table of that type is present, the cast throws.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim tbl As DataTable
        For Each tbl In Me.Tables
            If tbl.GetType.Equals(objtype) Then
                Return CType(tbl, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns Nothing when a deserialized schema lacked the table.
    ''' </summary>
    Public ReadOnly Property _760_353() As _760_353DataTable
        Get
            Return Me.dt760_353
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_353 = CType(MyBase.Clone, ds760_353)
        ' The cached field must point at the clone's own table, not the source's, so it is looked
        ' up again by name.
        cln.InitVars()
        Return cln
    End Function

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public class _760_353DataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region " Column Var Declarations "
        ''' <summary>
        ''' Cached column references, filled by InitClass for a newly built table or by InitVars
        ''' when the columns came from a merge or a clone.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcParIva1 As DataColumn
        Private dcParIva2 As DataColumn
        Private dcParIva3 As DataColumn
        Private dcParIva4 As DataColumn
        Private dcParIva5 As DataColumn
        Private dcParIva6 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#End Region

        ''' <summary>
        ''' Builds all seventeen columns first, then sets the base-class properties; the other
        ''' constructor sets the same five values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_353")
            Me.InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub 'New

        ''' <summary>
        ''' Takes only the name of the given table: no columns are copied and InitClass is not
        ''' called. The table therefore starts empty, with its column fields Nothing, until columns
        ''' are merged in and InitVars runs.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub 'New

        ''' <summary>
        ''' DataColumnCollection returns Nothing for an unknown name, so a column missing from a
        ''' merged schema leaves its field Nothing instead of throwing.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcChiaveMov = Me.Columns("ChiaveMov")
            Me.dcParIva1 = Me.Columns("ParIva1")
            Me.dcParIva2 = Me.Columns("ParIva2")
            Me.dcParIva3 = Me.Columns("ParIva3")
            Me.dcParIva4 = Me.Columns("ParIva4")
            Me.dcParIva5 = Me.Columns("ParIva5")
            Me.dcParIva6 = Me.Columns("ParIva6")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Column order fixes the ordinals 0 to 16. ADO.NET rejects a string longer than a column's
        ''' MaxLength with an ArgumentException; for example, a 7-character value in DatVar (limit
        ''' 6) throws.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property tags four key columns for code that reads it; Sys_NumArc,
            ' the fifth column of the constraint below, carries no such tag.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveMov)
            Me.dcParIva1 = New DataColumn("ParIva1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva1.MaxLength = 11
            Me.Columns.Add(Me.dcParIva1)
            Me.dcParIva2 = New DataColumn("ParIva2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva2.MaxLength = 11
            Me.Columns.Add(Me.dcParIva2)
            Me.dcParIva3 = New DataColumn("ParIva3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva3.MaxLength = 11
            Me.Columns.Add(Me.dcParIva3)
            Me.dcParIva4 = New DataColumn("ParIva4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva4.MaxLength = 11
            Me.Columns.Add(Me.dcParIva4)
            Me.dcParIva5 = New DataColumn("ParIva5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva5.MaxLength = 11
            Me.Columns.Add(Me.dcParIva5)
            Me.dcParIva6 = New DataColumn("ParIva6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva6.MaxLength = 11
            Me.Columns.Add(Me.dcParIva6)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            ' The auto number is assigned when NewRow is called, not when the row is added. Three
            ' NewRow calls give 1, 2 and 3 even if the second row is never added. This column is
            ' not part of the key.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            ' Not nullable and given no default, so Rows.Add throws NoNullAllowedException unless
            ' Sys_NumDic was set first.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)
            ' Passing True makes these five columns the table's PrimaryKey, which Rows.Find in
            ' FindByKey requires, and turns off nulls in them. Adding a second row with the same
            ' five values throws ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_353", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))
        End Sub

        ''' <summary>
        ''' The column properties below return the cached fields, which are Nothing until InitClass
        ''' or InitVars has run.
        ''' </summary>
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

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property ParIva1Column() As DataColumn
            Get
                Return Me.dcParIva1
            End Get
        End Property

        Public ReadOnly Property ParIva2Column() As DataColumn
            Get
                Return Me.dcParIva2
            End Get
        End Property

        Public ReadOnly Property ParIva3Column() As DataColumn
            Get
                Return Me.dcParIva3
            End Get
        End Property

        Public ReadOnly Property ParIva4Column() As DataColumn
            Get
                Return Me.dcParIva4
            End Get
        End Property

        Public ReadOnly Property ParIva5Column() As DataColumn
            Get
                Return Me.dcParIva5
            End Get
        End Property

        Public ReadOnly Property ParIva6Column() As DataColumn
            Get
                Return Me.dcParIva6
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
        ''' Rows.Count includes rows marked Deleted until changes are accepted, so Count and Item
        ''' also see those rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_353Row
            Get
                ' An index outside 0 to Count - 1 throws IndexOutOfRangeException. The cast holds
                ' because NewRowFromBuilder builds every row as _760_353Row.
                Return CType(Me.Rows(index), _760_353Row)
            End Get
        End Property

        Public Overloads Overrides Function Clone() As DataTable
            ' The clone gets bridator columns from the base Clone, and the cached column fields are
            ' rebound here.
            Dim cln As _760_353DataTable = CType(MyBase.Clone, _760_353DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_353Row() As _760_353Row
            ' The new row is detached and is not in the table until Add_760_353Row is called. Bridator
            ' Sys_Identity value is already assigned here.
            Return CType(Me.NewRow, _760_353Row)
        End Function

        Public Sub Remove_760_353Row(row As _760_353Row)
            ' Rows.Remove takes the row out at once and does not leave it in the Deleted state, so
            ' a later update pass sees no deletion for it; row.Delete keeps that state.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_353Row(row As _760_353Row)
            ' Throws if the row already belongs to a table, or if it breaks the key constraint or
            ' the non-null rule on Sys_NumDic.
            Me.Rows.Add(row)
        End Sub


        ''' <summary>
        ''' Yields rows typed as Object, so callers cast them to _760_353Row; adding or removing
        ''' rows during the loop invalidates the enumerator.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' This override is what makes NewRow return _760_353Row; GetRowType below gives the same
        ''' type to the base class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_353Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_353Row)
        End Function

        '''<summary>
        '''Seek row by Primary Keys
        '''</summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, _
                                  ByVal ChiavePadreCustom As String, _
                                  ByVal ChiaveCustom As String, _
                                  ByVal ChiaveMov As String, _
                                  ByVal Sys_NumArc As String _
                                  ) As _760_353Row
            ' Values must follow the constraint's column order: ChiavePadreDic, ChiavePadreCustom,
            ' ChiaveCustom, ChiaveMov, Sys_NumArc. Returns Nothing when no row matches, and a
            ' table without a primary key, such as one built by the second constructor from a
            ' schema that had none, makes Find throw.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_353Row)
        End Function

    End Class 'DataTable 760_353DataTable

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_353Row
        Inherits DataRowBase
        ''' <summary>
        ''' Owning table, cached once in the constructor; every property below reads its column from
        ''' here.
        ''' </summary>
        Private dt760_353 As _760_353DataTable


        ''' <summary>
        ''' Friend, and reached through NewRowFromBuilder, so Me.Table is always a _760_353DataTable
        ''' and the cast cannot fail.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached so that each property can reach bridator column without
            ' casting again.
            Me.dt760_353 = CType(Me.Table, _760_353DataTable)
        End Sub

        ''' <summary>
        ''' Each property reads through the base helper GetFieldString or GetFieldInt and writes
        ''' through SetField, passing the column taken from the cached table. Column rules such as
        ''' MaxLength still apply when SetField runs.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(dt760_353.FLAGColumn)
            End Get
            Set
                SetField(dt760_353.FLAGColumn, Value)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(dt760_353.DatVarColumn)
            End Get
            Set
                SetField(dt760_353.DatVarColumn, Value)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(dt760_353.OraVarColumn)
            End Get
            Set
                SetField(dt760_353.OraVarColumn, Value)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(dt760_353.FlagEditColumn)
            End Get
            Set
                SetField(dt760_353.FlagEditColumn, Value)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(dt760_353.ChiavePadreDicColumn)
            End Get
            Set
                SetField(dt760_353.ChiavePadreDicColumn, Value)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(dt760_353.ChiavePadreCustomColumn)
            End Get
            Set
                SetField(dt760_353.ChiavePadreCustomColumn, Value)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(dt760_353.ChiaveCustomColumn)
            End Get
            Set
                SetField(dt760_353.ChiaveCustomColumn, Value)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(dt760_353.ChiaveMovColumn)
            End Get
            Set
                SetField(dt760_353.ChiaveMovColumn, Value)
            End Set
        End Property

        Public Property ParIva1() As String
            Get
                Return GetFieldString(dt760_353.ParIva1Column)
            End Get
            Set
                SetField(dt760_353.ParIva1Column, Value)
            End Set
        End Property

        Public Property ParIva2() As String
            Get
                Return GetFieldString(dt760_353.ParIva2Column)
            End Get
            Set
                SetField(dt760_353.ParIva2Column, Value)
            End Set
        End Property

        Public Property ParIva3() As String
            Get
                Return GetFieldString(dt760_353.ParIva3Column)
            End Get
            Set
                SetField(dt760_353.ParIva3Column, Value)
            End Set
        End Property

        Public Property ParIva4() As String
            Get
                Return GetFieldString(dt760_353.ParIva4Column)
            End Get
            Set
                SetField(dt760_353.ParIva4Column, Value)
            End Set
        End Property

        Public Property ParIva5() As String
            Get
                Return GetFieldString(dt760_353.ParIva5Column)
            End Get
            Set
                SetField(dt760_353.ParIva5Column, Value)
            End Set
        End Property

        Public Property ParIva6() As String
            Get
                Return GetFieldString(dt760_353.ParIva6Column)
            End Get
            Set
                SetField(dt760_353.ParIva6Column, Value)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(dt760_353.Sys_NumArcColumn)
            End Get
            Set
                SetField(dt760_353.Sys_NumArcColumn, Value)
            End Set
        End Property

        ''' <summary>
        ''' The setter can overwrite the auto-numbered value; the column is not part of the unique
        ''' constraint, so duplicates here are not rejected.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(dt760_353.Sys_IdentityColumn)
            End Get
            Set
                SetField(dt760_353.Sys_IdentityColumn, Value)
            End Set
        End Property

        ''' <summary>
        ''' Must be assigned before the row is added, because the column allows no null and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(dt760_353.Sys_NumDicColumn)
            End Get
            Set
                SetField(dt760_353.Sys_NumDicColumn, Value)
            End Set
        End Property


    End Class 'DataRow _760_353Row

End Class 'DataSet ds760_353
