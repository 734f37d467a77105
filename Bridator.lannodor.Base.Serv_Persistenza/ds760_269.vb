' Defines a serializable typed DataSet with one table, "760_269", made of fifteen columns, and a
' typed row class whose properties read and write those columns. A new instance builds the table
' and its columns in code through the two InitClass methods. A deserialized instance rebuilds them
' from the stored "XmlSchema" text and then binds fields to the result through the two InitVars
' methods. Both the DataSet and the table keep direct references to their table and columns in
' fields, so every path that replaces the table or columns (deserialization, Clone) must call
' InitVars again. Row properties reach the data through those cached column fields and through
' helper methods inherited from DataRowBase.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' DebuggerStepThrough makes the debugger step over this class and its nested classes, so
''' breakpoints are needed to stop inside them.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds760_269
    Inherits DataSetBase


#Region "Costruttori"

    ''' <summary>
    ''' InitClass assigns the table field directly, so a new instance does not need InitVars.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
    'Costruttore richiamato quando l'oggetto viene de serializzato
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' SerializationInfo.GetValue throws when the key is absent, so the Else branch runs only
        ' when the stored value itself is Nothing.
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ' The schema is loaded into a throwaway plain DataSet first, so that the typed table
            ' can be put in place before any columns are created.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("760_269") Is Nothing) Then
                ' The typed table is added empty and only takes the name. It must exist before the
                ' Merge below, because Merge would otherwise add a plain DataTable under that
                ' name, and the cast in InitVars would then fail.
                Me.Tables.Add(New _760_269DataTable(ds.Tables("760_269")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add makes Merge create the schema's columns and constraints
            ' inside the typed table that has the same name, and preserveChanges False lets the
            ' incoming data win.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Runs only after Merge, because only then do the columns that InitVars looks up by
            ' name exist.
            InitVars()
        Else
            InitClass()
        End If
        ' The row data is read last, after the typed table and bridator columns exist.
        GetSerializationData(info, context)
    End Sub

#End Region

#Region "Funzioni di init"
    ''' <summary>
    ''' Binds the table field by name and then lets the table bind its column fields. If no table
    ''' named "760_269" exists, the field becomes Nothing and the table step is skipped. If a table
    ''' with that name exists but is not the typed class, CType throws.
    ''' </summary>
    Friend Sub InitVars()
        dt760_269 = CType(Me.Tables("760_269"), _760_269DataTable)
        If Not (dt760_269 Is Nothing) Then
            dt760_269.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Used by the parameterless constructor and by the deserialization path when no schema text
    ''' was stored. EnforceConstraints True makes the table's unique constraint apply on every add
    ''' and edit.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_269"
        Me.EnforceConstraints = True

        dt760_269 = New _760_269DataTable()
        Me.Tables.Add(dt760_269)
    End Sub

#End Region

#Region "Funzioni da tenere per il corretto funzionamento del designer"
    ''' <summary>
    ''' Returning False keeps the inherited Tables collection from being serialized by designer
    ''' serializers. The table is rebuilt by the constructors instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The test is exact type identity through Is, so a subclass of objtype does not match. Returns
    ''' the first match, or Nothing. For example, passing GetType(_760_269DataTable) returns the
    ''' same object as the _760_269 property. The cast throws if objtype does not derive from
    ''' DataTableBase.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim tabella As DataTable
        For Each tabella In Me.Tables
            If (tabella.GetType Is objtype) Then
                Return CType(tabella, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region "Accessors per le tabelle"

    ''' <summary>
    ''' Set by InitClass or InitVars. It stays Nothing after deserializing a schema that has no
    ''' "760_269" table, and the _760_269 property then returns Nothing.
    ''' </summary>
    Private dt760_269 As _760_269DataTable

    Public ReadOnly Property _760_269() As _760_269DataTable
        Get
            Return dt760_269
        End Get
    End Property

#End Region

#Region "Funzioni attivate dal ReadOnly delle proprieta relazionali"

    ''' <summary>
    ''' The copy made by MyBase.Clone has its own tables. InitVars points the copy's field at its
    ''' own table by name, so the _760_269 property of the clone returns the clone's table.
    ''' </summary>
    Public Overloads Overrides Function Clone() As DataSet
        Dim ds As ds760_269 = Nothing
        ds = CType(MyBase.Clone(), ds760_269)
        ds.InitVars()
        Return ds

    End Function

#End Region

#Region "Sottoclassi"
    ''' <summary>
    ''' Enumerating the table yields its DataRow objects in Rows order, including rows marked
    ''' Deleted. Callers cast each one to _760_269Row.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_269DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Costruttori"
        Friend Sub New()
            ' The name "760_269" must stay equal to the name that the DataSet's InitVars and the
            ' deserialization constructor look up, or the table field ends up Nothing.
            MyBase.New("760_269")
            InitClass()
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' This constructor is used on deserialization. It does not call InitClass, because the
        ''' columns arrive later through the Merge. Bridator database settings must match the other
        ''' constructor, or deserialized tables would point elsewhere.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

#End Region

#Region "Colonne della tabella"
        ''' <summary>
        ''' Cached column references. For a new table, InitClass assigns them as it creates the
        ''' columns. For a table whose columns came from elsewhere, InitVars finds them by name.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodFis As DataColumn
        Private dcEccInt As DataColumn
        Private dcEccROL As DataColumn
        Private dcProvenienza As DataColumn
        Private dcEccIntAtt As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region "Init delle variabili e delle colonne"
        ''' <summary>
        ''' The DataColumnCollection string indexer returns Nothing for an unknown name. A schema
        ''' missing any of these columns therefore leaves that field Nothing, and the matching row
        ''' property fails when it is used.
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
            dcEccInt = MyBase.Columns("EccInt")
            dcEccROL = MyBase.Columns("EccROL")
            dcProvenienza = MyBase.Columns("Provenienza")
            dcEccIntAtt = MyBase.Columns("EccIntAtt")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' MaxLength applies to the string columns. Storing a longer string throws. For example,
        ''' DatVar allows six characters, so "1234567" is rejected.
        ''' </summary>
        Private Sub InitClass()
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
            ' The extended property PK is set to True on the three key columns. Nothing in this
            ' class reads it.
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
            ' The Int64 and Int16 columns have no length limit and accept DBNull.
            dcEccInt = New DataColumn("EccInt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEccInt)
            dcEccROL = New DataColumn("EccROL", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEccROL)
            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcProvenienza)
            dcEccIntAtt = New DataColumn("EccIntAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEccIntAtt)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Rows get 1, 2, 3 and so on in creation order, unless a value is assigned explicitly.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic refuses DBNull and has no default, so each row must be given a value
            ' before it is added. Rows.Add otherwise throws NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' Passing True as the last argument makes these five columns, in this order, the
            ' table's PrimaryKey, which Rows.Find in FindByKey needs. Two rows may share the first
            ' four values as long as Sys_Identity differs. A full duplicate throws
            ' ConstraintException while constraints are enforced.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_269", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub
#End Region

#Region "Accessors per le colonne della tabella"
        ''' <summary>
        ''' Each accessor returns the cached field. The result is Nothing if InitVars did not find
        ''' the column.
        ''' </summary>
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
        Public ReadOnly Property EccIntColumn() As DataColumn
            Get
                Return dcEccInt
            End Get
        End Property
        Public ReadOnly Property EccROLColumn() As DataColumn
            Get
                Return dcEccROL
            End Get
        End Property
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
            End Get
        End Property
        Public ReadOnly Property EccIntAttColumn() As DataColumn
            Get
                Return dcEccIntAtt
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

#Region "Accessors per controllare il numero di righe"
        ''' <summary>
        ''' Rows.Count includes rows marked Deleted that have not yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' The row at this index may be marked Deleted, and reading bridator fields then throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_269Row
            Get
                ' The cast holds because NewRowFromBuilder builds every row of this table as
                ' _760_269Row. An index outside 0 to Count - 1 throws.
                Return CType(Me.Rows(index), _760_269Row)
            End Get
        End Property
#End Region

#Region "Funzioni attivate dal ReadOnly delle proprieta relazionali"

        ''' <summary>
        ''' The copy made by MyBase.Clone has its own column objects. InitVars rebinds the cached
        ''' fields to them by name, so the clone's rows use the clone's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt As _760_269DataTable = Nothing
            dt = CType(MyBase.Clone(), _760_269DataTable)
            dt.InitVars()
            Return dt
        End Function

#End Region

#Region "Funzioni per l'aggiunta e la remove di righe della tabella"
        ''' <summary>
        ''' The new row is detached until it is passed to Add_760_269Row. Its Sys_Identity is
        ''' already filled from the auto-increment sequence.
        ''' </summary>
        Public Function New_760_269Row() As _760_269Row
            Return CType(Me.NewRow, _760_269Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted, so no deletion
        ''' remains in the table's change tracking.
        ''' </summary>
        Public Sub Remove_760_269Row(ByVal row As _760_269Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the unique constraint and the non-null columns, and throws if either is
        ''' broken.
        ''' </summary>
        Public Sub Add_760_269Row(ByVal row As _760_269Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator _
                Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
#End Region

#Region "Funzione obbligatoria per la creazione di una riga di tipo _760_269Row"
        ''' <summary>
        ''' DataTable calls this whenever it creates a row, whether through NewRow, a load or a
        ''' merge, so every row here is a _760_269Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As System.Data.DataRow
            Return New _760_269Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row class to use when it sizes arrays of rows, for example in
        ''' Select results.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_269Row)
        End Function
#End Region

#Region "Funzioni per la ricerca veloce di un indice"
        ''' <summary>
        ''' The arguments must follow the order of the constraint's columns. Rows.Find returns
        ''' Nothing when no row matches, and throws if the table has no primary key. For example,
        ''' FindByKey(a, b, c, d, 3) returns the row whose Sys_Identity is 3 only if its other four
        ''' key values also equal a, b, c and d.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As Integer) As _760_269Row
            Return CType(Me.Rows.Find(New Object(4) {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_269Row)
        End Function
#End Region
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_269Row
        Inherits DataRowBase
        ''' <summary>
        ''' Cached so that every property can read the table's column fields without casting
        ''' Me.Table again.
        ''' </summary>
        Private dt760_269 As _760_269DataTable
#Region "Costruttori"
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The typed table is cached so that every property can reach bridator column objects.
            dt760_269 = CType(Me.Table, _760_269DataTable)
        End Sub
#End Region
#Region "Funzioni relative alle colonne"

        Public Property FLAG() As System.String
            Get
                ' Every getter reads the raw value through Me(column) and hands it, together with
                ' the column name, to a DataRowBase helper. Every setter passes the current value,
                ' the new value and the name to SetField.
                Return GetFieldString(Me(dt760_269.FLAGColumn), dt760_269.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me(dt760_269.FLAGColumn), value, dt760_269.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me(dt760_269.DatVarColumn), dt760_269.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me(dt760_269.DatVarColumn), value, dt760_269.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me(dt760_269.OraVarColumn), dt760_269.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me(dt760_269.OraVarColumn), value, dt760_269.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Me(dt760_269.FlagEditColumn), dt760_269.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me(dt760_269.FlagEditColumn), value, dt760_269.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            Get
                Return GetFieldString(Me(dt760_269.ChiavePadreDicColumn), dt760_269.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me(dt760_269.ChiavePadreDicColumn), value, dt760_269.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Return GetFieldString(Me(dt760_269.ChiavePadreCustomColumn), dt760_269.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me(dt760_269.ChiavePadreCustomColumn), value, dt760_269.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return GetFieldString(Me(dt760_269.ChiaveCustomColumn), dt760_269.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me(dt760_269.ChiaveCustomColumn), value, dt760_269.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As System.String
            Get
                Return GetFieldString(Me(dt760_269.CodFisColumn), dt760_269.CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me(dt760_269.CodFisColumn), value, dt760_269.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property EccInt() As System.Int64
            Get
                ' The parameterless form always passes False as the third argument to
                ' GetFieldlong. The overload below lets the caller choose that argument.
                Return GetFieldlong(Me(dt760_269.EccIntColumn), dt760_269.EccIntColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(dt760_269.EccIntColumn), value, dt760_269.EccIntColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB allows a parameterized ReadOnly property to share the name of the parameterless one,
        ''' so EccInt and EccInt(True) select different overloads.
        ''' </summary>
        Public ReadOnly Property EccInt(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_269.EccIntColumn), dt760_269.EccIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccROL() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_269.EccROLColumn), dt760_269.EccROLColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(dt760_269.EccROLColumn), value, dt760_269.EccROLColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccROL(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_269.EccROLColumn), dt760_269.EccROLColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Provenienza() As System.Int16
            Get
                ' Reading applies no check. A value outside 0 to 2 that reaches the column another
                ' way, through a merge or the raw indexer, is returned as it is.
                Return GetFieldShort(Me(dt760_269.ProvenienzaColumn), dt760_269.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' This is a substring test on the text form. An Int16 passes only as 0, 1 or 2;
                ' "10", "12" and "-1" all fail. A rejected value shows a message box and is not
                ' stored. The row keeps bridator previous value, and the caller gets no exception.
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 760_269", value.ToString))
                    Exit Property
                End If
                SetField(Me(dt760_269.ProvenienzaColumn), value, dt760_269.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property EccIntAtt() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_269.EccIntAttColumn), dt760_269.EccIntAttColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(dt760_269.EccIntAttColumn), value, dt760_269.EccIntAttColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccIntAtt(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_269.EccIntAttColumn), dt760_269.EccIntAttColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As System.String
            Get
                Return GetFieldString(Me(dt760_269.Sys_NumArcColumn), dt760_269.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me(dt760_269.Sys_NumArcColumn), value, dt760_269.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                Return GetFieldInt(Me(dt760_269.Sys_IdentityColumn), dt760_269.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                ' Assigning here overrides the auto-increment value. The full five-column key must
                ' still be unique among the table's rows.
                SetField(Me(dt760_269.Sys_IdentityColumn), value, dt760_269.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As System.Int32
            Get
                Return GetFieldInt(Me(dt760_269.Sys_NumDicColumn), dt760_269.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                ' SetField receives the value here, so the column's AllowDBNull False rule applies
                ' only when a null reaches the column.
                SetField(Me(dt760_269.Sys_NumDicColumn), value, dt760_269.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region
    End Class

#End Region
End Class
