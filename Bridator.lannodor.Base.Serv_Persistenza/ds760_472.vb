' Defines a typed ADO.NET data set holding one table named "760_472", whose rows carry three
' groups (S530, S531, S532) of the same seven fields, plus a composite key and bookkeeping
' columns. The table class builds the columns and a five-column primary key, caches each column in
' a field, and hands those columns to the row class, whose properties read and write through the
' GetField and SetField helpers, passing the raw value and the column name. The data set gets its
' table either built from scratch or, when deserialized, from an XML schema merged into an empty
' table. After every path that replaces tables or columns (deserialization, Clone), InitVars
' re-points the cached fields. Rows are made with New_760_472Row, filled, attached with
' Add_760_472Row and looked up with FindByKey.
Imports System
Imports System.IO
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase


<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds760_472
    Inherits DataSetBase

#Region " Properties "
    ''' <summary>
    ''' Typed reference to the single table. InitClass sets it on a fresh data set, and InitVars
    ''' re-reads it by name after deserialization or Clone; it is Nothing when no table named
    ''' "760_472" exists.
    ''' </summary>
    Private dt760_472 As _760_472DataTable
#End Region

#Region " DataTables "
    <DebuggerStepThrough()> _
    Public Class _760_472DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column objects. InitClass sets them while creating the columns, and InitVars
        ''' re-reads them by name; the Column properties below and every row property go through
        ''' them, so a field left Nothing makes the matching row property fail.
        ''' </summary>
        Dim dcFLAG As DataColumn
        Dim dcDatVar As DataColumn
        Dim dcOraVar As DataColumn
        Dim dcFlagEdit As DataColumn
        Dim dcChiavePadreDic As DataColumn
        Dim dcChiavePadreCustom As DataColumn
        Dim dcChiaveCustom As DataColumn
        Dim dcS530Beni As DataColumn
        Dim dcS530Personale As DataColumn
        Dim dcS530Ammortamenti As DataColumn
        Dim dcS530AltriCosti As DataColumn
        Dim dcS530CostiExtra As DataColumn
        Dim dcS530CodFisForn As DataColumn
        Dim dcS530Comma10b As DataColumn
        Dim dcS531Beni As DataColumn
        Dim dcS531Personale As DataColumn
        Dim dcS531Ammortamenti As DataColumn
        Dim dcS531AltriCosti As DataColumn
        Dim dcS531CostiExtra As DataColumn
        Dim dcS531CodFisForn As DataColumn
        Dim dcS531Comma10b As DataColumn
        Dim dcS532Beni As DataColumn
        Dim dcS532Personale As DataColumn
        Dim dcS532Ammortamenti As DataColumn
        Dim dcS532AltriCosti As DataColumn
        Dim dcS532CostiExtra As DataColumn
        Dim dcS532CodFisForn As DataColumn
        Dim dcS532Comma10b As DataColumn
        Dim dcSys_NumArc As DataColumn
        Dim dcSys_Identity As DataColumn
        Dim dcSys_NumDic As DataColumn

        ''' <summary>
        ''' The name passed to the base constructor must stay "760_472", because the data set finds
        ''' its table with Tables("760_472"). InitClass runs before the fixed database, year,
        ''' schema, update-order and namespace values are set, so the columns exist as soon as
        ''' construction ends.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_472")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Only the name is taken from the given table: no columns are copied and InitClass is not
        ''' run, so the table starts with no columns. The caller must fill the schema afterwards
        ''' (the data set does it with Merge) and then call InitVars, or every column field stays
        ''' Nothing.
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
        ''' Re-reads every column field by name from the columns actually present. Run it after the
        ''' columns exist, after Merge or Clone. A name missing from Columns leaves bridator field as
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcS530Beni = Me.Columns("S530Beni")
            dcS530Personale = Me.Columns("S530Personale")
            dcS530Ammortamenti = Me.Columns("S530Ammortamenti")
            dcS530AltriCosti = Me.Columns("S530AltriCosti")
            dcS530CostiExtra = Me.Columns("S530CostiExtra")
            dcS530CodFisForn = Me.Columns("S530CodFisForn")
            dcS530Comma10b = Me.Columns("S530Comma10b")
            dcS531Beni = Me.Columns("S531Beni")
            dcS531Personale = Me.Columns("S531Personale")
            dcS531Ammortamenti = Me.Columns("S531Ammortamenti")
            dcS531AltriCosti = Me.Columns("S531AltriCosti")
            dcS531CostiExtra = Me.Columns("S531CostiExtra")
            dcS531CodFisForn = Me.Columns("S531CodFisForn")
            dcS531Comma10b = Me.Columns("S531Comma10b")
            dcS532Beni = Me.Columns("S532Beni")
            dcS532Personale = Me.Columns("S532Personale")
            dcS532Ammortamenti = Me.Columns("S532Ammortamenti")
            dcS532AltriCosti = Me.Columns("S532AltriCosti")
            dcS532CostiExtra = Me.Columns("S532CostiExtra")
            dcS532CodFisForn = Me.Columns("S532CodFisForn")
            dcS532Comma10b = Me.Columns("S532Comma10b")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Builds all columns and the key for a table made from scratch. The constraint added last
        ''' is the table's primary key over ChiavePadreDic, ChiavePadreCustom, ChiaveCustom,
        ''' Sys_NumArc and Sys_Identity, in that order. FindByKey passes bridator values in the same
        ''' order, so the two must change together.
        ''' </summary>
        Private Sub InitClass()
            ' Each string column gets a MaxLength, so ADO.NET rejects a longer value when it is
            ' stored in the row; for example "AB" in FLAG (MaxLength 1) raises an
            ' ArgumentException.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' Only the three key columns made here carry the "PK" extended property; Sys_NumArc
            ' and Sys_Identity belong to the primary key through the constraint alone, so code
            ' that reads the property sees three columns, not five.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True) 'PROPRIETA' CHE INDICA UNA COMPONENTE DELLA PK
            Me.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True) 'PROPRIETA' CHE INDICA UNA COMPONENTE DELLA PK
            Me.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True) 'PROPRIETA' CHE INDICA UNA COMPONENTE DELLA PK
            Me.Columns.Add(dcChiaveCustom)
            ' The Long amount columns have no default and allow DBNull, so a new row holds DBNull
            ' in each until set; what a read returns then depends on GetFieldlong.
            dcS530Beni = New DataColumn("S530Beni", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcS530Beni)
            dcS530Personale = New DataColumn("S530Personale", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcS530Personale)
            dcS530Ammortamenti = New DataColumn("S530Ammortamenti", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcS530Ammortamenti)
            dcS530AltriCosti = New DataColumn("S530AltriCosti", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcS530AltriCosti)
            dcS530CostiExtra = New DataColumn("S530CostiExtra", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcS530CostiExtra)
            ' The three CodFisForn columns all allow up to 16 characters and the three Comma10b
            ' columns 1 character, so the S530, S531 and S532 groups share one shape.
            dcS530CodFisForn = New DataColumn("S530CodFisForn", GetType(String), Nothing, MappingType.Element)
            dcS530CodFisForn.MaxLength = 16
            Me.Columns.Add(dcS530CodFisForn)
            dcS530Comma10b = New DataColumn("S530Comma10b", GetType(String), Nothing, MappingType.Element)
            dcS530Comma10b.MaxLength = 1
            Me.Columns.Add(dcS530Comma10b)
            dcS531Beni = New DataColumn("S531Beni", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcS531Beni)
            dcS531Personale = New DataColumn("S531Personale", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcS531Personale)
            dcS531Ammortamenti = New DataColumn("S531Ammortamenti", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcS531Ammortamenti)
            dcS531AltriCosti = New DataColumn("S531AltriCosti", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcS531AltriCosti)
            dcS531CostiExtra = New DataColumn("S531CostiExtra", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcS531CostiExtra)
            dcS531CodFisForn = New DataColumn("S531CodFisForn", GetType(String), Nothing, MappingType.Element)
            dcS531CodFisForn.MaxLength = 16
            Me.Columns.Add(dcS531CodFisForn)
            dcS531Comma10b = New DataColumn("S531Comma10b", GetType(String), Nothing, MappingType.Element)
            dcS531Comma10b.MaxLength = 1
            Me.Columns.Add(dcS531Comma10b)
            dcS532Beni = New DataColumn("S532Beni", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcS532Beni)
            dcS532Personale = New DataColumn("S532Personale", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcS532Personale)
            dcS532Ammortamenti = New DataColumn("S532Ammortamenti", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcS532Ammortamenti)
            dcS532AltriCosti = New DataColumn("S532AltriCosti", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcS532AltriCosti)
            dcS532CostiExtra = New DataColumn("S532CostiExtra", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcS532CostiExtra)
            dcS532CodFisForn = New DataColumn("S532CodFisForn", GetType(String), Nothing, MappingType.Element)
            dcS532CodFisForn.MaxLength = 16
            Me.Columns.Add(dcS532CodFisForn)
            dcS532Comma10b = New DataColumn("S532Comma10b", GetType(String), Nothing, MappingType.Element)
            dcS532Comma10b.MaxLength = 1
            Me.Columns.Add(dcS532Comma10b)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' Sys_Identity numbers new rows from 1 in steps of 1: the first NewRow on a new table
            ' gets 1, the next 2, and so on. As part of the primary key, it keeps the key unique
            ' for new rows whose other four key values are equal.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' Sys_NumDic has no default and does not allow DBNull, so a row whose Sys_NumDic was
            ' never set is refused with an exception when it is added to the table.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            'COSTRUZIONE DEI VINCOLI
            Me.Constraints.Add(New UniqueConstraint("Uqc760_472", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

#Region " Column GET "
        ''' <summary>
        ''' The Column properties return the cached fields, so after a schema change they are only
        ''' current once InitVars has run.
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
        Public ReadOnly Property S530BeniColumn() As DataColumn
            Get
                Return dcS530Beni
            End Get
        End Property
        Public ReadOnly Property S530PersonaleColumn() As DataColumn
            Get
                Return dcS530Personale
            End Get
        End Property
        Public ReadOnly Property S530AmmortamentiColumn() As DataColumn
            Get
                Return dcS530Ammortamenti
            End Get
        End Property
        Public ReadOnly Property S530AltriCostiColumn() As DataColumn
            Get
                Return dcS530AltriCosti
            End Get
        End Property
        Public ReadOnly Property S530CostiExtraColumn() As DataColumn
            Get
                Return dcS530CostiExtra
            End Get
        End Property
        Public ReadOnly Property S530CodFisFornColumn() As DataColumn
            Get
                Return dcS530CodFisForn
            End Get
        End Property
        Public ReadOnly Property S530Comma10bColumn() As DataColumn
            Get
                Return dcS530Comma10b
            End Get
        End Property
        Public ReadOnly Property S531BeniColumn() As DataColumn
            Get
                Return dcS531Beni
            End Get
        End Property
        Public ReadOnly Property S531PersonaleColumn() As DataColumn
            Get
                Return dcS531Personale
            End Get
        End Property
        Public ReadOnly Property S531AmmortamentiColumn() As DataColumn
            Get
                Return dcS531Ammortamenti
            End Get
        End Property
        Public ReadOnly Property S531AltriCostiColumn() As DataColumn
            Get
                Return dcS531AltriCosti
            End Get
        End Property
        Public ReadOnly Property S531CostiExtraColumn() As DataColumn
            Get
                Return dcS531CostiExtra
            End Get
        End Property
        Public ReadOnly Property S531CodFisFornColumn() As DataColumn
            Get
                Return dcS531CodFisForn
            End Get
        End Property
        Public ReadOnly Property S531Comma10bColumn() As DataColumn
            Get
                Return dcS531Comma10b
            End Get
        End Property
        Public ReadOnly Property S532BeniColumn() As DataColumn
            Get
                Return dcS532Beni
            End Get
        End Property
        Public ReadOnly Property S532PersonaleColumn() As DataColumn
            Get
                Return dcS532Personale
            End Get
        End Property
        Public ReadOnly Property S532AmmortamentiColumn() As DataColumn
            Get
                Return dcS532Ammortamenti
            End Get
        End Property
        Public ReadOnly Property S532AltriCostiColumn() As DataColumn
            Get
                Return dcS532AltriCosti
            End Get
        End Property
        Public ReadOnly Property S532CostiExtraColumn() As DataColumn
            Get
                Return dcS532CostiExtra
            End Get
        End Property
        Public ReadOnly Property S532CodFisFornColumn() As DataColumn
            Get
                Return dcS532CodFisForn
            End Get
        End Property
        Public ReadOnly Property S532Comma10bColumn() As DataColumn
            Get
                Return dcS532Comma10b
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

        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes the underlying Rows collection, so an index outside 0 to Count - 1 raises an
        ''' exception. The cast works because NewRowFromBuilder makes every row of this table a
        ''' _760_472Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_472Row
            Get
                Return CType(Rows(index), _760_472Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone copies structure but not rows, and the clone's columns are not the
        ''' objects this table's fields hold. InitVars re-reads them by name on the copy so its
        ''' properties point at its own columns.
        ''' </summary>
        Public Overloads Overrides Function Clone() As DataTable
            Dim Dt_loc As _760_472DataTable
            Dt_loc = DirectCast(MyBase.Clone, _760_472DataTable)
            Dt_loc.InitVars()
            Return Dt_loc
        End Function

        ''' <summary>
        ''' The new row is detached until Add_760_472Row is called. Sys_Identity already gets bridator
        ''' next number here, so a discarded row leaves a gap in the sequence.
        ''' </summary>
        Public Function New_760_472Row() As _760_472Row
            Return CType(NewRow, _760_472Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so no
        ''' pending delete remains for a later update to send; use the row's Delete method when the
        ''' deletion must be saved.
        ''' </summary>
        Public Sub Remove_760_472Row(ByVal row As _760_472Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding runs the table's checks: the row must not repeat an existing five-part key, and
        ''' Sys_NumDic must be set. A row already in a table, or a row from another table, is
        ''' refused by ADO.NET.
        ''' </summary>
        Public Sub Add_760_472Row(ByVal row As _760_472Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each walk the table directly; the items are _760_472Row objects. Adding or
        ''' removing rows during the loop makes the enumerator throw.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable.NewRow calls this to build each row, so every row is a _760_472Row; without it
        ''' the casts in New_760_472Row and Item would fail.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_472Row(builder)
        End Function

        ''' <summary>
        ''' Tells ADO.NET which row type to use when it builds row arrays for this table, so those
        ''' arrays hold _760_472Row objects.
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(_760_472Row)
        End Function

        'Ricerca riga in base alla chiave primaria
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_472Row
            ' Rows.Find needs a primary key and returns Nothing when no row matches. For example,
            ' FindByKey("A", "B", "C", "001", 3) returns only the row whose five key columns hold
            ' exactly those values; string comparison follows the table's CaseSensitive setting. A
            ' table built from a schema without the key constraint has no primary key, and then
            ' Find throws.
            Return DirectCast(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_472Row)
        End Function
    End Class 'CHIUSA _760_472DataTable

    <DebuggerStepThrough()> _
    Public Class _760_472Row
        Inherits DataRowBase
        ''' <summary>
        ''' The owning table, cached once so each property can reach its column objects without
        ''' casting Me.Table again.
        ''' </summary>
        Private dt760_472 As _760_472DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already tied the row to its table, so Me.Table is the typed table
            ' here, including for rows that are still detached.
            dt760_472 = CType(Me.Table, _760_472DataTable)
        End Sub

        'PER OGNI COLONNA GENERO PROPRIETA' GET/SET CON EVENTUALE ACCESSO PER VALORE (NEGATIVE), DECIMALE O BOOLEANO
        Public Property FLAG() As String
            Get
                ' Each property passes the stored value and the column name to the typed helper.
                ' The getters read through the cached column object, so a table whose InitVars did
                ' not run after a schema change makes these properties fail.
                Return GetFieldString(Me(dt760_472.FLAGColumn), dt760_472.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_472.FLAGColumn), Value, dt760_472.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_472.DatVarColumn), dt760_472.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_472.DatVarColumn), Value, dt760_472.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_472.OraVarColumn), dt760_472.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_472.OraVarColumn), Value, dt760_472.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_472.FlagEditColumn), dt760_472.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_472.FlagEditColumn), Value, dt760_472.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_472.ChiavePadreDicColumn), dt760_472.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_472.ChiavePadreDicColumn), Value, dt760_472.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_472.ChiavePadreCustomColumn), dt760_472.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_472.ChiavePadreCustomColumn), Value, dt760_472.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_472.ChiaveCustomColumn), dt760_472.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_472.ChiaveCustomColumn), Value, dt760_472.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property S530Beni() As Long
            Get
                Return GetFieldlong(Me(dt760_472.S530BeniColumn), dt760_472.S530BeniColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_472.S530BeniColumn), Value, dt760_472.S530BeniColumn.ColumnName)
            End Set
        End Property
        ' VERSIONE NEGATIVE
        Public ReadOnly Property S530Beni(ByVal bolNegative As Boolean) As Long
            Get
                ' This read-only overload differs from the plain property only by passing
                ' bolNegative through to the three-argument GetFieldlong; the effect of the flag
                ' is decided there. No setter exists, so writes go through the plain property.
                Return GetFieldlong(Me(dt760_472.S530BeniColumn), dt760_472.S530BeniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S530Personale() As Long
            Get
                Return GetFieldlong(Me(dt760_472.S530PersonaleColumn), dt760_472.S530PersonaleColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_472.S530PersonaleColumn), Value, dt760_472.S530PersonaleColumn.ColumnName)
            End Set
        End Property
        ' VERSIONE NEGATIVE
        Public ReadOnly Property S530Personale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_472.S530PersonaleColumn), dt760_472.S530PersonaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S530Ammortamenti() As Long
            Get
                Return GetFieldlong(Me(dt760_472.S530AmmortamentiColumn), dt760_472.S530AmmortamentiColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_472.S530AmmortamentiColumn), Value, dt760_472.S530AmmortamentiColumn.ColumnName)
            End Set
        End Property
        ' VERSIONE NEGATIVE
        Public ReadOnly Property S530Ammortamenti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_472.S530AmmortamentiColumn), dt760_472.S530AmmortamentiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S530AltriCosti() As Long
            Get
                Return GetFieldlong(Me(dt760_472.S530AltriCostiColumn), dt760_472.S530AltriCostiColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_472.S530AltriCostiColumn), Value, dt760_472.S530AltriCostiColumn.ColumnName)
            End Set
        End Property
        ' VERSIONE NEGATIVE
        Public ReadOnly Property S530AltriCosti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_472.S530AltriCostiColumn), dt760_472.S530AltriCostiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S530CostiExtra() As Long
            Get
                Return GetFieldlong(Me(dt760_472.S530CostiExtraColumn), dt760_472.S530CostiExtraColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_472.S530CostiExtraColumn), Value, dt760_472.S530CostiExtraColumn.ColumnName)
            End Set
        End Property
        ' VERSIONE NEGATIVE
        Public ReadOnly Property S530CostiExtra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_472.S530CostiExtraColumn), dt760_472.S530CostiExtraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Values longer than 16 characters are rejected when they reach the column, as MaxLength
        ''' is set in InitClass.
        ''' </summary>
        Public Property S530CodFisForn() As String
            Get
                Return GetFieldString(Me(dt760_472.S530CodFisFornColumn), dt760_472.S530CodFisFornColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_472.S530CodFisFornColumn), Value, dt760_472.S530CodFisFornColumn.ColumnName)
            End Set
        End Property

        Public Property S530Comma10b() As String
            Get
                Return GetFieldString(Me(dt760_472.S530Comma10bColumn), dt760_472.S530Comma10bColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_472.S530Comma10bColumn), Value, dt760_472.S530Comma10bColumn.ColumnName)
            End Set
        End Property

        Public Property S531Beni() As Long
            Get
                Return GetFieldlong(Me(dt760_472.S531BeniColumn), dt760_472.S531BeniColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_472.S531BeniColumn), Value, dt760_472.S531BeniColumn.ColumnName)
            End Set
        End Property
        ' VERSIONE NEGATIVE
        Public ReadOnly Property S531Beni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_472.S531BeniColumn), dt760_472.S531BeniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S531Personale() As Long
            Get
                Return GetFieldlong(Me(dt760_472.S531PersonaleColumn), dt760_472.S531PersonaleColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_472.S531PersonaleColumn), Value, dt760_472.S531PersonaleColumn.ColumnName)
            End Set
        End Property
        ' VERSIONE NEGATIVE
        Public ReadOnly Property S531Personale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_472.S531PersonaleColumn), dt760_472.S531PersonaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S531Ammortamenti() As Long
            Get
                Return GetFieldlong(Me(dt760_472.S531AmmortamentiColumn), dt760_472.S531AmmortamentiColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_472.S531AmmortamentiColumn), Value, dt760_472.S531AmmortamentiColumn.ColumnName)
            End Set
        End Property
        ' VERSIONE NEGATIVE
        Public ReadOnly Property S531Ammortamenti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_472.S531AmmortamentiColumn), dt760_472.S531AmmortamentiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S531AltriCosti() As Long
            Get
                Return GetFieldlong(Me(dt760_472.S531AltriCostiColumn), dt760_472.S531AltriCostiColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_472.S531AltriCostiColumn), Value, dt760_472.S531AltriCostiColumn.ColumnName)
            End Set
        End Property
        ' VERSIONE NEGATIVE
        Public ReadOnly Property S531AltriCosti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_472.S531AltriCostiColumn), dt760_472.S531AltriCostiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S531CostiExtra() As Long
            Get
                Return GetFieldlong(Me(dt760_472.S531CostiExtraColumn), dt760_472.S531CostiExtraColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_472.S531CostiExtraColumn), Value, dt760_472.S531CostiExtraColumn.ColumnName)
            End Set
        End Property
        ' VERSIONE NEGATIVE
        Public ReadOnly Property S531CostiExtra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_472.S531CostiExtraColumn), dt760_472.S531CostiExtraColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S531CodFisForn() As String
            Get
                Return GetFieldString(Me(dt760_472.S531CodFisFornColumn), dt760_472.S531CodFisFornColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_472.S531CodFisFornColumn), Value, dt760_472.S531CodFisFornColumn.ColumnName)
            End Set
        End Property

        Public Property S531Comma10b() As String
            Get
                Return GetFieldString(Me(dt760_472.S531Comma10bColumn), dt760_472.S531Comma10bColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_472.S531Comma10bColumn), Value, dt760_472.S531Comma10bColumn.ColumnName)
            End Set
        End Property

        Public Property S532Beni() As Long
            Get
                Return GetFieldlong(Me(dt760_472.S532BeniColumn), dt760_472.S532BeniColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_472.S532BeniColumn), Value, dt760_472.S532BeniColumn.ColumnName)
            End Set
        End Property
        ' VERSIONE NEGATIVE
        Public ReadOnly Property S532Beni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_472.S532BeniColumn), dt760_472.S532BeniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S532Personale() As Long
            Get
                Return GetFieldlong(Me(dt760_472.S532PersonaleColumn), dt760_472.S532PersonaleColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_472.S532PersonaleColumn), Value, dt760_472.S532PersonaleColumn.ColumnName)
            End Set
        End Property
        ' VERSIONE NEGATIVE
        Public ReadOnly Property S532Personale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_472.S532PersonaleColumn), dt760_472.S532PersonaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S532Ammortamenti() As Long
            Get
                Return GetFieldlong(Me(dt760_472.S532AmmortamentiColumn), dt760_472.S532AmmortamentiColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_472.S532AmmortamentiColumn), Value, dt760_472.S532AmmortamentiColumn.ColumnName)
            End Set
        End Property
        ' VERSIONE NEGATIVE
        Public ReadOnly Property S532Ammortamenti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_472.S532AmmortamentiColumn), dt760_472.S532AmmortamentiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S532AltriCosti() As Long
            Get
                Return GetFieldlong(Me(dt760_472.S532AltriCostiColumn), dt760_472.S532AltriCostiColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_472.S532AltriCostiColumn), Value, dt760_472.S532AltriCostiColumn.ColumnName)
            End Set
        End Property
        ' VERSIONE NEGATIVE
        Public ReadOnly Property S532AltriCosti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_472.S532AltriCostiColumn), dt760_472.S532AltriCostiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S532CostiExtra() As Long
            Get
                Return GetFieldlong(Me(dt760_472.S532CostiExtraColumn), dt760_472.S532CostiExtraColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_472.S532CostiExtraColumn), Value, dt760_472.S532CostiExtraColumn.ColumnName)
            End Set
        End Property
        ' VERSIONE NEGATIVE
        Public ReadOnly Property S532CostiExtra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_472.S532CostiExtraColumn), dt760_472.S532CostiExtraColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S532CodFisForn() As String
            Get
                Return GetFieldString(Me(dt760_472.S532CodFisFornColumn), dt760_472.S532CodFisFornColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_472.S532CodFisFornColumn), Value, dt760_472.S532CodFisFornColumn.ColumnName)
            End Set
        End Property

        Public Property S532Comma10b() As String
            Get
                Return GetFieldString(Me(dt760_472.S532Comma10bColumn), dt760_472.S532Comma10bColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_472.S532Comma10bColumn), Value, dt760_472.S532Comma10bColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part of the primary key, so changing it on a row already in the table can clash with
        ''' another row's key and raise a constraint exception.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_472.Sys_NumArcColumn), dt760_472.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_472.Sys_NumArcColumn), Value, dt760_472.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                ' The value comes from the auto-increment column, numbered when the row is created
                ' by NewRow, before it is added.
                Return GetFieldInt(Me(dt760_472.Sys_IdentityColumn), dt760_472.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Setting it replaces the auto-increment number; as a key column, a value already
                ' used by a row with the same other four key values makes the change fail.
                SetField(Me(dt760_472.Sys_IdentityColumn), Value, dt760_472.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                ' Must hold a value before the row is added, since the column refuses DBNull.
                Return GetFieldInt(Me(dt760_472.Sys_NumDicColumn), dt760_472.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_472.Sys_NumDicColumn), Value, dt760_472.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class 'CHIUSA _760_472Row

#End Region

#Region " Proprieta' "
    ''' <summary>
    ''' Exposes the typed table; it returns Nothing after deserialization from a schema that had no
    ''' table named "760_472".
    ''' </summary>
    Public ReadOnly Property _760_472() As _760_472DataTable
        Get
            Return dt760_472
        End Get
    End Property
#End Region

#Region " Costruttori "
    ''' <summary>
    ''' Builds the table from scratch through InitClass, with all columns and the primary key.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. MyBase.New() is used rather than the serialization base
    ''' constructor, so this body alone decides how the table is rebuilt.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' SerializationInfo.GetValue throws when no "XmlSchema" entry exists, so the Else branch
        ' runs only when the entry is present but holds Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

        If strSchema IsNot Nothing Then
            Dim ds As DataSet = New DataSet

            ' Reads only the schema into a scratch data set. The typed table is created from bridator
            ' table of the same name.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            ' The typed table starts with only the name, since its DataTable constructor copies no
            ' columns; the Merge below supplies them. If the schema has no table of that name,
            ' none is added and the field later stays Nothing.
            If ds.Tables("760_472") IsNot Nothing Then Tables.Add(New _760_472DataTable(ds.Tables("760_472")))
            ' Copies the name and the constraint setting of the schema, so a schema that turned
            ' EnforceConstraints off keeps it off here.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge add every column and constraint the schema
            ' defines to the empty typed table, matched by table name; only the schema was read,
            ' so no rows come from this step.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge: before it the table had no columns, so running it earlier
            ' would leave every column field Nothing.
            InitVars()
        Else
            ' With no schema text, the table is built from code exactly as in the parameterless
            ' constructor.
            InitClass()
        End If

        ' Runs on both branches, after the table and its fields are in place.
        GetSerializationData(info, context)
    End Sub
#End Region

#Region " InitVars e InitClass "
    ''' <summary>
    ''' Re-reads the table by name and then its columns; called after deserialization and Clone,
    ''' whenever the table object may have been replaced.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_472 = CType(Me.Tables("760_472"), _760_472DataTable)

        ' Skipped when the table is missing, so the table field stays Nothing instead of raising
        ' an exception.
        If dt760_472 IsNot Nothing Then dt760_472.InitVars()
    End Sub

    Private Sub InitClass()
        ' Constraints are enforced, so the unique key and Sys_NumDic's not-null rule are checked
        ' as each row is added.
        Me.DataSetName = "ds760_472"
        Me.EnforceConstraints = True

        ' The parameterless table constructor runs InitClass, so the table has bridator columns and key
        ' before it is added.
        dt760_472 = New _760_472DataTable()
        Tables.Add(dt760_472)

    End Sub
#End Region

#Region " Overrides "
    ''' <summary>
    ''' Returning False keeps design-time serialization from writing out the Tables collection; the
    ''' constructors rebuild the table themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Likewise keeps Relations out of design-time serialization; this data set defines no
    ''' relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#End Region

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly; a base or derived type
    ''' matches nothing, and Nothing is returned. For example, GetType(_760_472DataTable) returns
    ''' the single table when it exists.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim obj As DataTable
        For Each obj In Tables
            If Object.Equals(obj.GetType(), objtype) Then
                Return DirectCast(obj, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' The base Clone copies the schema without rows into a new ds760_472, and the table the copy
    ''' holds is not the one its field may point to. InitVars re-reads the table and its columns by
    ''' name so the copy's properties refer to its own table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim dst As ds760_472

        dst = DirectCast(MyBase.Clone(), ds760_472)
        dst.InitVars()
        Return dst
    End Function

End Class
