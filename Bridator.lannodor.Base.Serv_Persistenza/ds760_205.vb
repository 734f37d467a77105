' Typed data set for one table of string keys, short codes and 64-bit amounts, built either from
' scratch or from a schema carried in serialization data. The set owns the table, the table owns
' the column definitions and cached column fields, and each row caches its table so its typed
' properties can reach those fields. Every path that creates or copies a set or table must end in
' InitClass or InitVars, so that the cached fields point at the columns actually held. Lookups by
' the five-part key go through the table's primary key constraint.
Option Explicit On
Imports System
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed data set holding the single table "760_205". The table and bridator rows expose every column as
''' a typed property, and both Clone overrides rebind the cached column and table fields.
''' </summary>
<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> Public Class ds760_205
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table, returned by the _760_205 property; Nothing when a
    ''' deserialized schema held no table of that name.
    ''' </summary>
    Private dt760_205 As _760_205DataTable

    ''' <summary>
    ''' Default construction goes through InitClass, so the table has its full column set, key
    ''' constraint and cached fields at once.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub
    ''' <summary>
    ''' Rebuilds the set from the schema string stored under "XmlSchema" in the serialization data;
    ''' when that value is Nothing, the set is built as in the default constructor.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' GetValue throws when the serialization data has no "XmlSchema" entry at all, so this
        ' constructor only accepts data that carried one.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If strSchema IsNot Nothing Then
            Dim ds As DataSet = New DataSet()
            Dim objReader As XmlTextReader = New XmlTextReader(New System.IO.StringReader(strSchema))
            ' With no resolver, the reader fetches nothing external that the schema text refers
            ' to.
            objReader.XmlResolver = Nothing
            ds.ReadXmlSchema(objReader)
            ' The typed table is added before Merge so that "760_205" is held as a
            ' _760_205DataTable. Merge then fills in bridator columns, constraints and rows instead of
            ' adding a plain DataTable.
            If (Not (ds.Tables("760_205")) Is Nothing) Then
                Me.Tables.Add(New _760_205DataTable(ds.Tables("760_205")))
            End If
            ' Name and constraint enforcement are copied from the deserialized schema instead of
            ' the values InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge create the columns on the empty typed table.
            ' Built through the DataTable constructor, that table has none of bridator own.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' The columns exist only after Merge, so the typed table and its cached column fields
            ' are bound here; bound before Merge, they would all be Nothing.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Runs in both branches, once the table is in place.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the set's table field and the table's column fields to what Tables holds now. If no
    ''' table named "760_205" exists, the field becomes Nothing and the column step is skipped; a
    ''' table of that name that is not a _760_205DataTable makes the cast throw.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_205 = CType(Me.Tables("760_205"), _760_205DataTable)
        If (Not (Me.dt760_205) Is Nothing) Then
            Me.dt760_205.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the data set from scratch with the typed table and all bridator columns. Used by the
    ''' default constructor and when no schema was serialized.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_205"
        ' Constraint checks are on for a newly built set, so the key constraint applies as soon as
        ' rows are added.
        Me.EnforceConstraints = True
        Me.dt760_205 = New _760_205DataTable()
        ' The same object is kept in the field and in Tables, so the _760_205 property and
        ' Tables("760_205") return one table.
        Me.Tables.Add(Me.dt760_205)
    End Sub
    ''' <remarks>
    ''' L'override torna sempre false, in modo che lo schema del dataset non viene serializzato insieme al dataset
    ''' </remarks>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    ''' <remarks>
    ''' L'override torna sempre false, in modo da non creare problemi di serializzazione dovuto a 
    ''' regole di integrita' referenziale
    ''' </remarks>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly; a subclass does not
    ''' match, and Nothing comes back when no table matches. For example,
    ''' GetType(ds760_205._760_205DataTable) returns the typed table held by this set.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each objDataTable As DataTable In Me.Tables
            If (Object.Equals(objDataTable.GetType, objtype)) Then
                ' The cast assumes objtype derives from DataTableBase; a matching table of any
                ' other type makes it throw.
                Return CType(objDataTable, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_205() As _760_205DataTable
        Get
            Return Me.dt760_205
        End Get
    End Property

    ''' <summary>
    ''' The base clone copies the schema into a new ds760_205; InitVars then points the copy's table
    ''' field and column fields at the table the copy holds.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim Ds As ds760_205 = CType(MyBase.Clone, ds760_205)
        Ds.InitVars()
        Return Ds
    End Function

    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_205DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields that the row properties and FindByKey read through; InitClass or InitVars
        ''' must have set them before any row is used.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCalcolo As DataColumn
        Private dcTipoOp As DataColumn
        Private dcSogg As DataColumn
        Private dcDiff As DataColumn
        Private dcAvv As DataColumn
        Private dcMarchi As DataColumn
        Private dcAltreAtt As DataColumn
        Private dcImponA As DataColumn
        Private dcImponB As DataColumn
        Private dcImposta As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds a complete table: InitClass creates the columns and the key constraint before the
        ''' base properties for database, schema, update order and program are set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_205")
            Me.InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table; no columns are created here, so the caller must
        ''' add them (the deserializing constructor does so by Merge) and then call InitVars.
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
        ''' Resolves every column field by name. A column missing from the schema leaves bridator field
        ''' Nothing, and the matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcTipoOp = MyBase.Columns("TipoOp")
            Me.dcSogg = MyBase.Columns("Sogg")
            Me.dcDiff = MyBase.Columns("Diff")
            Me.dcAvv = MyBase.Columns("Avv")
            Me.dcMarchi = MyBase.Columns("Marchi")
            Me.dcAltreAtt = MyBase.Columns("AltreAtt")
            Me.dcImponA = MyBase.Columns("ImponA")
            Me.dcImponB = MyBase.Columns("ImponB")
            Me.dcImposta = MyBase.Columns("Imposta")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' FLAG, FlagEdit and Sogg hold one character each, DatVar up to six and OraVar up to
            ' four.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property marks the four key columns for code that reads
            ' ExtendedProperties; Sys_NumArc belongs to the unique constraint below but gets no
            ' such mark.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            ' Calcolo and TipoOp are 16-bit codes whose allowed values the row setters check.
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)
            Me.dcTipoOp = New DataColumn("TipoOp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTipoOp)
            Me.dcSogg = New DataColumn("Sogg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSogg.MaxLength = 1
            MyBase.Columns.Add(dcSogg)
            ' The amount columns from Diff through Imposta are all 64-bit integers.
            Me.dcDiff = New DataColumn("Diff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDiff)
            Me.dcAvv = New DataColumn("Avv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAvv)
            Me.dcMarchi = New DataColumn("Marchi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMarchi)
            Me.dcAltreAtt = New DataColumn("AltreAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAltreAtt)
            Me.dcImponA = New DataColumn("ImponA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImponA)
            Me.dcImponB = New DataColumn("ImponB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImponB)
            Me.dcImposta = New DataColumn("Imposta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImposta)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' The table fills this column on each new row, starting at 1 and going up by 1, so the
            ' first three rows created in an empty table get 1, 2 and 3. A value set through the
            ' row property replaces the generated one.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic has no default and rejects DBNull, so adding a row throws unless this
            ' value was set first.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The True argument makes these five columns the table's primary key, which Rows.Find
            ' in FindByKey needs. Their combined values must be unique, so adding a second row
            ' with the same five values throws a ConstraintException while constraints are
            ' enforced.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc760_205", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

        ''' <summary>
        ''' The column accessors return the cached fields, so they are Nothing until InitClass or
        ''' InitVars has run.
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
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property
        Public ReadOnly Property TipoOpColumn() As DataColumn
            Get
                Return Me.dcTipoOp
            End Get
        End Property
        Public ReadOnly Property SoggColumn() As DataColumn
            Get
                Return Me.dcSogg
            End Get
        End Property
        Public ReadOnly Property DiffColumn() As DataColumn
            Get
                Return Me.dcDiff
            End Get
        End Property
        Public ReadOnly Property AvvColumn() As DataColumn
            Get
                Return Me.dcAvv
            End Get
        End Property
        Public ReadOnly Property MarchiColumn() As DataColumn
            Get
                Return Me.dcMarchi
            End Get
        End Property
        Public ReadOnly Property AltreAttColumn() As DataColumn
            Get
                Return Me.dcAltreAtt
            End Get
        End Property
        Public ReadOnly Property ImponAColumn() As DataColumn
            Get
                Return Me.dcImponA
            End Get
        End Property
        Public ReadOnly Property ImponBColumn() As DataColumn
            Get
                Return Me.dcImponB
            End Get
        End Property
        Public ReadOnly Property ImpostaColumn() As DataColumn
            Get
                Return Me.dcImposta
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
        ''' Same as Rows.Count, which includes rows marked deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder creates every row as a _760_205Row; an index
        ''' outside 0 to Count - 1 makes the row collection throw.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_205Row
            Get
                Return CType(Me.Rows(index), _760_205Row)
            End Get
        End Property

        ''' <summary>
        ''' Same rebinding as the set's Clone: the copied table gets its own column fields through
        ''' InitVars.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt As _760_205DataTable = CType(MyBase.Clone, _760_205DataTable)
            dt.InitVars()
            Return dt
        End Function
        ''' <summary>
        ''' The new row is detached. It takes default values and the next identity number, but it is
        ''' not in Rows until Add_760_205Row.
        ''' </summary>
        Public Function New_760_205Row() As _760_205Row
            Return CType(Me.NewRow, _760_205Row)
        End Function
        ''' <summary>
        ''' Takes the row out of the collection at once; unlike Delete on the row, it leaves nothing
        ''' behind for a later update.
        ''' </summary>
        Public Sub Remove_760_205Row(ByVal row As _760_205Row)
            Me.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' Throws if Sys_NumDic is still DBNull or if the five key values repeat those of a row
        ''' already in the table.
        ''' </summary>
        Public Sub Add_760_205Row(ByVal row As _760_205Row)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Yields plain DataRow objects; a For Each over the table must cast each one to
        ''' _760_205Row to use the typed properties.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' DataTable calls this for every row it builds, so all rows of this table are typed rows.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_205Row(builder)
        End Function
        Protected Overrides Function GetRowType() As Type
            Return GetType(_760_205Row)
        End Function

        ''' <summary>
        ''' The values must come in the constraint's order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, ChiaveMov, Sys_NumArc. Returns Nothing when no row matches; a table
        ''' without the primary key makes Rows.Find throw.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_205Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_205Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_205Row
        Inherits DataRowBase
        Private dt760_205 As _760_205DataTable
        ''' <summary>
        ''' The cached table reference is what every property below reads bridator columns from.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_205 = CType(Me.Table, _760_205DataTable)
        End Sub

        ''' <value>Valore lungo 1 della colonna FLAG</value>
        Public Property FLAG() As String
            Get
                ' Each getter hands the raw cell value and the column name to a base-class reader
                ' that returns the typed value. Each setter hands the cell, the new value and the
                ' name to the generic SetField. Every column below follows the same pattern.
                Return Me.GetFieldString(Me(Me.dt760_205.FLAGColumn), dt760_205.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_205.FLAGColumn), value, dt760_205.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_205.DatVarColumn), dt760_205.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_205.DatVarColumn), value, dt760_205.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_205.OraVarColumn), dt760_205.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_205.OraVarColumn), value, dt760_205.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_205.FlagEditColumn), dt760_205.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_205.FlagEditColumn), value, dt760_205.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                ' Changing any key column on a row already in the table is checked against the
                ' unique constraint, so a change that repeats another row's five key values throws
                ' while constraints are enforced.
                Return Me.GetFieldString(Me(Me.dt760_205.ChiavePadreDicColumn), dt760_205.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_205.ChiavePadreDicColumn), value, dt760_205.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_205.ChiavePadreCustomColumn), dt760_205.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_205.ChiavePadreCustomColumn), value, dt760_205.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_205.ChiaveCustomColumn), dt760_205.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_205.ChiaveCustomColumn), value, dt760_205.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_205.ChiaveMovColumn), dt760_205.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_205.ChiaveMovColumn), value, dt760_205.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        Public Property Calcolo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_205.CalcoloColumn), dt760_205.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Only 0 and 1 are accepted, through a text match on the decimal form of the
                ' value. Otherwise a message box is shown, the stored value is left unchanged and
                ' no exception reaches the caller. For example, setting 2 shows the message and
                ' Calcolo keeps bridator previous value.
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_205", value.ToString))
                Else
                    Me.SetField(Of Short)(Me(dt760_205.CalcoloColumn), value, dt760_205.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property TipoOp() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_205.TipoOpColumn), dt760_205.TipoOpColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Accepts 0 to 12 by the same text match. For example, 13 shows the message and
                ' TipoOp keeps bridator previous value.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoOp della tabella 760_205", value.ToString))
                Else
                    Me.SetField(Of Short)(Me(dt760_205.TipoOpColumn), value, dt760_205.TipoOpColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property Sogg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_205.SoggColumn), dt760_205.SoggColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_205.SoggColumn), value, dt760_205.SoggColumn.ColumnName)
            End Set
        End Property
        Public Property Diff() As Int64
            Get
                ' The parameterless getter always passes False as the flag to GetFieldlong; the
                ' read-only overload below lets the caller choose it.
                Return Me.GetFieldlong(Me(Me.dt760_205.DiffColumn), dt760_205.DiffColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(dt760_205.DiffColumn), value, dt760_205.DiffColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Diff(ByVal bolNegative As Boolean) As Int64
            Get
                ' Same read as Diff, with bolNegative passed on to GetFieldlong, so Diff(False)
                ' returns the same value as Diff.
                Return Me.GetFieldlong(Me(Me.dt760_205.DiffColumn), dt760_205.DiffColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Avv() As Int64
            Get
                ' Avv, Marchi, AltreAtt, ImponA, ImponB and Imposta each pair a read-write
                ' property that passes False with a read-only overload that passes the caller's
                ' flag, as Diff does.
                Return Me.GetFieldlong(Me(Me.dt760_205.AvvColumn), dt760_205.AvvColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(dt760_205.AvvColumn), value, dt760_205.AvvColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Avv(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_205.AvvColumn), dt760_205.AvvColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Marchi() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_205.MarchiColumn), dt760_205.MarchiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(dt760_205.MarchiColumn), value, dt760_205.MarchiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Marchi(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_205.MarchiColumn), dt760_205.MarchiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltreAtt() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_205.AltreAttColumn), dt760_205.AltreAttColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(dt760_205.AltreAttColumn), value, dt760_205.AltreAttColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltreAtt(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_205.AltreAttColumn), dt760_205.AltreAttColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImponA() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_205.ImponAColumn), dt760_205.ImponAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(dt760_205.ImponAColumn), value, dt760_205.ImponAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImponA(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_205.ImponAColumn), dt760_205.ImponAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImponB() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_205.ImponBColumn), dt760_205.ImponBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(dt760_205.ImponBColumn), value, dt760_205.ImponBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImponB(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_205.ImponBColumn), dt760_205.ImponBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Imposta() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_205.ImpostaColumn), dt760_205.ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(dt760_205.ImpostaColumn), value, dt760_205.ImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Imposta(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_205.ImpostaColumn), dt760_205.ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Sys_NumArc() As String
            Get
                ' Sys_NumArc is the fifth part of the key, so changing it on a row in the table is
                ' checked against the unique constraint like the four key columns.
                Return Me.GetFieldString(Me(Me.dt760_205.Sys_NumArcColumn), dt760_205.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_205.Sys_NumArcColumn), value, dt760_205.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Integer
            Get
                ' Setting Sys_Identity replaces the number the table generated for the row.
                Return Me.GetFieldInt(Me(Me.dt760_205.Sys_IdentityColumn), dt760_205.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Of Integer)(Me(dt760_205.Sys_IdentityColumn), value, dt760_205.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                ' Must be set before the row is added, since the column rejects DBNull.
                Return Me.GetFieldInt(Me(Me.dt760_205.Sys_NumDicColumn), dt760_205.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Of Integer)(Me(dt760_205.Sys_NumDicColumn), value, dt760_205.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
