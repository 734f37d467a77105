' Defines a typed DataSet with one table, "760_284". Its nested table class builds thirteen
' columns, with a five-column primary key. Its nested row class exposes each column as a typed
' property. A new set builds the schema from code through InitClass; a deserialized set rebuilds
' it from the stored XmlSchema text, merges it in, and then calls InitVars to bind the cached
' table and column fields. The table's NewRowFromBuilder override makes every row the typed row,
' which caches its table and sends each property through the base row's GetField and SetField
' helpers.
Option Strict Off
Option Explicit On
Imports System
Imports Bridator.Framework.Base.Serv_DefBase


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_284
    Inherits DataSetBase

    ''' <summary>
    ''' Typed handle to the set's only table, returned by the _760_284 property; InitVars must
    ''' refresh it whenever Tables is rebuilt.
    ''' </summary>
    Private dt760_284 As _760_284DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor: it rebuilds the schema from the serialized XML schema text when
    ''' present, otherwise from code, and in both cases reads the row data last.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' When no schema string was stored, the Else branch builds the schema from code instead.
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The table is added as the typed subclass, but through its copying constructor, which
            ' sets only the name and base settings; the columns arrive with the Merge below.
            If (Not (ds.Tables("760_284")) Is Nothing) Then _
                Me.Tables.Add(New _760_284DataTable(ds.Tables("760_284")))

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge copy into the still empty typed table the
            ' columns and constraints it lacks.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This call must follow the Merge: before it the typed table has no columns, so
            ' binding the column fields earlier would leave them all Nothing.
            Me.InitVars()

        Else
            InitClass()

        End If
        ' GetSerializationData is the DataSet step that reads the serialized rows into the tables,
        ' so it has to come after the schema is in place.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by name and, when that table exists, its column fields; a set
    ''' without a "760_284" table leaves the field Nothing.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_284 = CType(Me.Tables("760_284"), _760_284DataTable)
        If (Not (Me.dt760_284) Is Nothing) Then _
            Me.dt760_284.InitVars()
    End Sub

    ''' <summary>
    ''' Schema built from code, used by the public constructor and by deserialization when no schema
    ''' text was stored.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "ds760_284"
        ' With constraints enforced, adding a row that repeats the table's primary key throws
        ' ConstraintException.
        Me.EnforceConstraints = True

        Me.dt760_284 = New _760_284DataTable()
        Me.Tables.Add(Me.dt760_284)
    End Sub

    ''' <summary>
    ''' Returning False here and below keeps Tables and Relations out of designer serialization,
    ''' since the constructors rebuild them.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear search for the first table whose runtime type is exactly objtype; a base or derived
    ''' type does not match, and with no match the result is Nothing. For example,
    ''' GetType(_760_284DataTable) yields the set's typed table.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dtTmp As DataTable
        For Each dtTmp In Me.Tables
            If Object.Equals(dtTmp.GetType, objtype) Then
                ' With Option Strict Off, the DataTable is narrowed to DataTableBase here at run
                ' time.
                Return dtTmp

            End If

        Next

        Return Nothing
    End Function

    Public ReadOnly Property _760_284() As _760_284DataTable
        Get
            Return Me.dt760_284
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' The base Clone copies the schema into a new ds760_284, whose fields must then be rebound
        ' to the copy's own table.
        Dim cln As ds760_284 = CType(MyBase.Clone, ds760_284)
        cln.InitVars()
        Return cln
    End Function

#Region "SubClasses"
    '----------------------------------------
    'SubClasse dt760_284DataTable
    '----------------------------------------
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_284DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column handles read by the column properties; InitVars reloads them by name when
        ''' the columns were built elsewhere, as after a merge or clone.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcProvenienza As DataColumn
        Private dcCodFis As DataColumn
        Private dcImporto As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        ''' <summary>
        ''' Constructor used by the set's InitClass: it builds the columns from code, then sets the
        ''' base-class settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_284")
            Me.InitClass()
            ' These settings are repeated in the copying constructor below, so a change here needs
            ' the same change there.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            ' Schema fisso 
            Me.Schema = ""

            Me.OrdineAggiornamento = 0

            Me.ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Copying constructor used during deserialization: it takes only the source table's name
        ''' and builds no columns. The caller must merge the schema in and then call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            '' Schema fisso
            Me.Schema = ""
            Me.OrdineAggiornamento = 0

            Me.ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Looks up each column by name; a missing column leaves its field Nothing rather than
        ''' failing.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcProvenienza = Me.Columns("Provenienza")
            Me.dcCodFis = Me.Columns("CodFis")
            Me.dcImporto = Me.Columns("Importo")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            'Colonna FLAG
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DataColumn enforces MaxLength on string values, so assigning a longer value, such as
            ' two characters to FLAG, throws ArgumentException.
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            'Colonna DatVar
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            'Colonna OraVar
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            'Colonna FlagEdit
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            'Colonna ChiavePadreDic
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' Only the three Chiave columns carry the "PK" extended property; Sys_NumArc and
            ' Sys_Identity join the primary key through the constraint below without it.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreDic)
            'Colonna ChiavePadreCustom
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreCustom)
            'Colonna ChiaveCustom
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)
            'Colonna Provenienza
            Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcProvenienza)
            'Colonna CodFis
            Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 11
            Me.Columns.Add(Me.dcCodFis)
            'Colonna Importo
            Me.dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImporto)
            'Colonna Sys_NumArc
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            'Colonna Sys_Identity
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' The table numbers Sys_Identity itself: with seed 1 and step 1, the rows of a fresh
            ' table get 1, 2, 3 and so on. This keeps the composite key distinct even when the
            ' other four key parts repeat.
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1L
            Me.dcSys_Identity.AutoIncrementStep = 1L
            Me.Columns.Add(Me.dcSys_Identity)
            'Colonna Sys_NumDic
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' The column rejects null and has no default, so adding a row without a value throws
            ' NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)
            'Vincolo univocita'
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_284", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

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
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property
        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return Me.dcImporto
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
        ''' Counts every entry in Rows, including rows marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position; an index outside 0 to Count minus 1 throws from the
        ''' Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_284Row
            Get
                Return CType(Me.Rows(index), _760_284Row)
            End Get
        End Property

        ''' <summary>
        ''' InitVars reloads the copy's column fields by name, so they refer to the copy's columns
        ''' and not the source's.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_284DataTable = CType(MyBase.Clone, _760_284DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached: it has the table's schema but is not in Rows until
        ''' Add_760_284Row is called.
        ''' </summary>
        Public Function New_760_284Row() As _760_284Row
            Return CType(Me.NewRow, _760_284Row)
        End Function

        ''' <summary>
        ''' Rows.Remove deletes and accepts in one step, so the row vanishes without a Deleted state
        ''' that a later update could see.
        ''' </summary>
        Public Sub Remove_760_284Row(ByVal row As _760_284Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding applies the MaxLength, non-null and primary-key rules and throws if the row
        ''' breaks any of them.
        ''' </summary>
        Public Sub Add_760_284Row(ByVal row As _760_284Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying rows, so For Each over the table yields each row as Object,
        ''' castable to _760_284Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this from NewRow, so each row the table creates is the typed row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_284Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_284Row)
        End Function

        ''' <summary>
        ''' Key values must be given in the primary key's column order, and the result is Nothing
        ''' when no row matches. For example, FindByKey(a, b, c, d, 1) returns the row whose
        ''' Sys_Identity is 1 and whose four string keys equal a to d.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_284Row
            'Restituisce key del singolo Datarow del dt specificato
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_284Row)

        End Function
    End Class


    '----------------------------------------
    'SubClasse _760_284Row
    '----------------------------------------
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_284Row
        Inherits DataRowBase

        ''' <summary>
        ''' Typed table the row belongs to; every property getter and setter reads its column
        ''' handles through it.
        ''' </summary>
        Private dt760_284 As _760_284DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already attached the row to bridator table, so the typed table is cached
            ' once here for every accessor.
            Me.dt760_284 = CType(Me.Table, _760_284DataTable)

        End Sub

        ''' <summary>
        ''' Each property reads through a type-specific GetField helper and writes through SetField
        ''' of the base row, passing the column's current value and its name.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_284.FLAGColumn), Me.dt760_284.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_284.FLAGColumn), Value, Me.dt760_284.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_284.DatVarColumn), Me.dt760_284.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_284.DatVarColumn), Value, Me.dt760_284.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_284.OraVarColumn), Me.dt760_284.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_284.OraVarColumn), Value, Me.dt760_284.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_284.FlagEditColumn), Me.dt760_284.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_284.FlagEditColumn), Value, Me.dt760_284.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_284.ChiavePadreDicColumn), Me.dt760_284.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_284.ChiavePadreDicColumn), Value, Me.dt760_284.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_284.ChiavePadreCustomColumn), Me.dt760_284.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_284.ChiavePadreCustomColumn), Value, Me.dt760_284.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_284.ChiaveCustomColumn), Me.dt760_284.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_284.ChiaveCustomColumn), Value, Me.dt760_284.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Provenienza is an Int16 column whose setter accepts only some values.
        ''' </summary>
        Public Property Provenienza() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_284.ProvenienzaColumn), Me.dt760_284.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The test checks whether the number's text appears inside "0|1|2": only 0, 1 and
                ' 2 pass, while 3, 12 or -1 do not. A rejected value shows a message box and
                ' leaves the property without changing the field.
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 760_284", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt760_284.ProvenienzaColumn), Value, Me.dt760_284.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        Public Property CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_284.CodFisColumn), Me.dt760_284.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_284.CodFisColumn), Value, Me.dt760_284.CodFisColumn.ColumnName)
            End Set
        End Property
        Public Property Importo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_284.ImportoColumn), Me.dt760_284.ImportoColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_284.ImportoColumn), Value, Me.dt760_284.ImportoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload passes bolNegative through to GetFieldlong; it has no setter, so writes go
        ''' through the parameterless Importo.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_284.ImportoColumn), Me.dt760_284.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_284.Sys_NumArcColumn), Me.dt760_284.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_284.Sys_NumArcColumn), Value, Me.dt760_284.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_Identity normally comes from the column's autoincrement; a value set by hand can
        ''' match one generated later and then break the primary key.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_284.Sys_IdentityColumn), Me.dt760_284.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(Me.dt760_284.Sys_IdentityColumn), Value, Me.dt760_284.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Must be set before the row is added, because the column rejects null.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_284.Sys_NumDicColumn), Me.dt760_284.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(Me.dt760_284.Sys_NumDicColumn), Value, Me.dt760_284.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
#End Region


End Class
