' Defines a typed DataSet that holds one table, 760_331, with a typed table class and row class
' over thirteen columns. A new instance builds that table in InitClass. A deserialized instance
' rebuilds it from the schema string stored with the serialization data, then lets the base
' DataSet read the rows. The data set and the table each cache typed fields that point at their
' table and columns. InitVars must refresh those fields whenever the underlying objects are
' replaced, as after a schema merge or Clone.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_331
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table, set only by InitClass or InitVars and returned by the
    ''' _760_331 property. It stays Nothing if a deserialized schema had no table of that name.
    ''' </summary>
    Private dt760_331 As _760_331DataTable

    ''' <summary>
    ''' A fresh instance always gets the full column set and the primary key from InitClass.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path. GetValue throws a SerializationException if the stream has no
    ''' "XmlSchema" entry; it yields Nothing only when the stored value itself is Nothing.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        Dim schema As String = CType(info.GetValue( _
                                     "XmlSchema", GetType(System.String)), String)

        If (Not (schema) Is Nothing) Then

            ' A scratch DataSet parses the schema, so the typed table can be created with the
            ' serialized table name before any columns exist.
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(schema)))

            If (Not (ds.Tables("760_331")) Is Nothing) Then
                ' This constructor overload skips InitClass, so no columns are added twice when
                ' the Merge below brings them in from the schema.
                Me.Tables.Add(New _760_331DataTable(ds.Tables("760_331")))
            End If

            MyBase.DataSetName = ds.DataSetName
            MyBase.EnforceConstraints = ds.EnforceConstraints

            ' The schema data set holds no rows, so this only copies the schema into the table
            ' added above. MissingSchemaAction.Add lets bridator columns and constraints join the
            ' still-empty typed table.
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars has to run after Merge, because only then do the columns exist. Called
            ' earlier, every column field of the table would stay Nothing.
            Me.InitVars()
        Else
            ' Without a stored schema, the default table from InitClass is used.
            Me.InitClass()
        End If

        ' Reads the serialized row data into the tables that now exist, so the schema steps above
        ' must come first.
        MyBase.GetSerializationData(info, context)
    End Sub

#Region "TableSchema"

    ''' <summary>
    ''' Re-binds the cached table field by name, then lets the table re-bind its column fields. If
    ''' no table named "760_331" exists, the field becomes Nothing and the table step is skipped.
    ''' </summary>
    Friend Sub InitVars()

        dt760_331 = CType(MyBase.Tables("760_331"), _760_331DataTable)
        If (Not (dt760_331) Is Nothing) Then
            dt760_331.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' EnforceConstraints is set to True so the primary key that the table defines is checked on
    ''' each Add.
    ''' </summary>
    Private Sub InitClass()

        MyBase.DataSetName = "ds760_331"
        MyBase.EnforceConstraints = True


        dt760_331 = New _760_331DataTable()
        MyBase.Tables.Add(dt760_331)

    End Sub

#End Region

    ''' <summary>
    ''' Returning False keeps the Tables collection from being written out as a property; the table
    ''' is rebuilt by InitClass or by the schema constructor instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same for Relations; this data set defines no relations of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly, so a subclass of that
    ''' type does not match. Returns Nothing when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        For Each objTable As DataTable In Me.Tables
            If Object.Equals(objTable.GetType, objtype) Then
                ' Option Strict Off lets this DataTable be returned as DataTableBase without a
                ' cast. A match whose type does not derive from DataTableBase fails only at run
                ' time.
                Return objTable
            End If
        Next

        Return Nothing
    End Function

    Public ReadOnly Property _760_331() As _760_331DataTable
        Get
            Return dt760_331
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this class. InitVars then points the
    ''' clone's typed field at the table the clone actually holds, not at one left over from its own
    ''' constructor.
    ''' </summary>
    Public Overrides Function Clone() As DataSet

        Dim cln As ds760_331 = CType(MyBase.Clone, ds760_331)

        cln.InitVars()

        Return cln
    End Function


#Region "760_331"

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_331DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields, set by InitClass for a new table or by InitVars after a clone or schema
        ''' merge. The typed row properties read them on every access.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodFis As DataColumn
        Private dcImpDeducibile As DataColumn
        Private dcImpDeducibileRid As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Both constructors assign the same base-class settings, so a change to one must be made
        ''' in the other as well.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_331")
            InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Only the name is taken from the given table. Its columns arrive later through the data
        ''' set's Merge, followed by InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Looks each column up by name. A missing column leaves its field Nothing, and any row
        ''' property using it then fails.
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
            dcImpDeducibile = MyBase.Columns("ImpDeducibile")
            dcImpDeducibileRid = MyBase.Columns("ImpDeducibileRid")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced by ADO.NET: assigning a longer string, such as two characters
            ' here, throws an ArgumentException.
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
            ' ADO.NET does not act on this "PK" extended property itself. The key it enforces is
            ' the UniqueConstraint at the end, which also includes Sys_NumArc and Sys_Identity
            ' without this marker.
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

            ' Both amounts are Int64 columns with no MaxLength and no default, so they stay DBNull
            ' until set.
            dcImpDeducibile = New DataColumn("ImpDeducibile", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpDeducibile)

            dcImpDeducibileRid = New DataColumn("ImpDeducibileRid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpDeducibileRid)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull False costs nothing here, because AutoIncrement fills the value as soon
            ' as a row is created.
            dcSys_Identity.AllowDBNull = False
            ' Each table instance numbers bridator rows on bridator own. The first new row gets 1, the next
            ' 2, and so on. A number is not reused after bridator row is removed.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' This column has no default and no auto-increment, so every row must be given a value
            ' before Add_760_331Row, or ADO.NET throws a NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' Passing True makes these five columns the primary key, so ADO.NET also stops them
            ' from taking DBNull. FindByKey must pass bridator values in this same order. Sys_Identity
            ' grows with each new row, so two rows may share the other four values.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc760_331", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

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

        Public ReadOnly Property ImpDeducibileColumn() As DataColumn
            Get
                Return dcImpDeducibile
            End Get
        End Property

        Public ReadOnly Property ImpDeducibileRidColumn() As DataColumn
            Get
                Return dcImpDeducibileRid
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
        ''' Rows.Count includes rows marked Deleted until AcceptChanges, so this count can exceed
        ''' the number of live rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' An index outside 0 to Count - 1 throws. The cast holds because NewRowFromBuilder makes
        ''' every row a _760_331Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_331Row
            Get
                Return CType(Me.Rows(index), _760_331Row)
            End Get
        End Property

        ''' <summary>
        ''' Like the data set Clone, the copy must re-bind its column fields by name before its
        ''' typed rows are used.
        ''' </summary>
        Public Overrides Function Clone() As DataTable

            Dim cln As _760_331DataTable = CType(MyBase.Clone, _760_331DataTable)

            cln.InitVars()

            Return cln
        End Function

        Public Function New_760_331Row() As _760_331Row

            ' The row has bridator Sys_Identity number already but is not in the table until
            ' Add_760_331Row.
            Return CType(Me.NewRow, _760_331Row)
        End Function

        Public Sub Remove_760_331Row(ByVal row As _760_331Row)
            ' Remove takes the row out at once, with no Deleted state. Bridator removal therefore does
            ' not show up in GetChanges.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Add fails if the row belongs to another table, if Sys_NumDic is still DBNull, or if its
        ''' five key values match an existing row (ConstraintException).
        ''' </summary>
        Public Sub Add_760_331Row(ByVal row As _760_331Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the raw Rows collection, so For Each yields items typed as Object that the
        ''' caller casts to _760_331Row.
        ''' </summary>
        Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Called by NewRow, and also when ADO.NET builds rows during Merge or deserialization, so
        ''' each row in this table is typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_331Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row class to use when it allocates typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_331Row)
        End Function

        ''' <summary>
        ''' Rows.Find matches on the primary key in constraint order. For example, FindByKey("A001",
        ''' "X1", "Y1", "001", 3) returns the row with Sys_Identity 3 and those four strings, or
        ''' Nothing if there is none.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_331Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_331Row)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_331Row
        Inherits DataRowBase

        ''' <summary>
        ''' Set once in the constructor from the table that the builder attached the row to.
        ''' </summary>
        Private dt760_331 As _760_331DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The row keeps bridator typed table so each property reaches bridator column without a lookup
            ' by name.
            dt760_331 = CType(Table, _760_331DataTable)
        End Sub

        ''' <summary>
        ''' Each string property passes the cell value and the column name to the base-class
        ''' helpers. Typed conversion and null handling therefore live in DataRowBase, not here.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me.Item(dt760_331.FLAGColumn), dt760_331.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_331.FLAGColumn), Value, dt760_331.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me.Item(dt760_331.DatVarColumn), dt760_331.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_331.DatVarColumn), Value, dt760_331.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me.Item(dt760_331.OraVarColumn), dt760_331.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_331.OraVarColumn), Value, dt760_331.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me.Item(dt760_331.FlagEditColumn), dt760_331.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_331.FlagEditColumn), Value, dt760_331.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me.Item(dt760_331.ChiavePadreDicColumn), dt760_331.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_331.ChiavePadreDicColumn), Value, dt760_331.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me.Item(dt760_331.ChiavePadreCustomColumn), dt760_331.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_331.ChiavePadreCustomColumn), Value, dt760_331.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me.Item(dt760_331.ChiaveCustomColumn), dt760_331.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_331.ChiaveCustomColumn), Value, dt760_331.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return GetFieldString(Me.Item(dt760_331.CodFisColumn), dt760_331.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_331.CodFisColumn), Value, dt760_331.CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter always passes False as the third helper argument. The overload
        ''' below lets the caller choose that flag.
        ''' </summary>
        Public Property ImpDeducibile() As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_331.ImpDeducibileColumn), dt760_331.ImpDeducibileColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me.Item(dt760_331.ImpDeducibileColumn), Value, dt760_331.ImpDeducibileColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload. The same column is written through the parameterless ImpDeducibile
        ''' property.
        ''' </summary>
        Public ReadOnly Property ImpDeducibile(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_331.ImpDeducibileColumn), dt760_331.ImpDeducibileColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpDeducibileRid() As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_331.ImpDeducibileRidColumn), dt760_331.ImpDeducibileRidColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me.Item(dt760_331.ImpDeducibileRidColumn), Value, dt760_331.ImpDeducibileRidColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as ImpDeducibile: bolNegative is passed unchanged to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property ImpDeducibileRid(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_331.ImpDeducibileRidColumn), dt760_331.ImpDeducibileRidColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me.Item(dt760_331.Sys_NumArcColumn), dt760_331.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_331.Sys_NumArcColumn), Value, dt760_331.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Writing this auto-increment value by hand is allowed, but it is part of the primary key.
        ''' A value already used by another row in the table throws a ConstraintException.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me.Item(dt760_331.Sys_IdentityColumn), dt760_331.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me.Item(dt760_331.Sys_IdentityColumn), Value, dt760_331.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter is read through GetFieldInt, while the column itself rejects DBNull once the
        ''' row is in the table.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me.Item(dt760_331.Sys_NumDicColumn), dt760_331.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me.Item(dt760_331.Sys_NumDicColumn), Value, dt760_331.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
