' Defines the typed table and typed row for one table of the dsTraBIL_Dichiarazione data set. The
' table side exposes its cached DataColumn fields through read-only accessors, and the row side
' exposes each cell as a typed property. New_BIL_005Row calls NewRow, which makes the framework
' call NewRowFromBuilder; the row's constructor there caches the owning table, and the row joins
' Rows only when passed to Add_BIL_005Row. Row properties find their column through that cached
' table, read through GetFieldString or GetFieldlong, and write through SetField, always passing
' the column's name along with the value. Each numeric cell has a read-only overload that forwards
' a caller-chosen bolNegative flag, while the plain getter forwards False.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
  Inherits DataSetBase

#Region " Regione Tabella "
  Partial Public Class _BIL_005DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

#Region " Interfaccia verso l'esterno "


    ''' <summary>
    ''' Each ...Column accessor in this region returns its cached dc field directly, with no lookup
    ''' in Columns by name. A call costs nothing, but the accessor reflects only what InitVars last
    ''' bound to that field.
    ''' </summary>
    Public ReadOnly Property EscludiBIIIGeoColumn() As DataColumn
      Get
        Return dcEscludiBIIIGeo
      End Get
    End Property

    Public ReadOnly Property EscludiBIIIRetroColumn() As DataColumn
      Get
        Return dcEscludiBIIIRetro
      End Get
    End Property



    Public ReadOnly Property EscludiCIIGeoColumn() As DataColumn
      Get
        Return dcEscludiCIIGeo
      End Get
    End Property

    Public ReadOnly Property EscludiCIIRetroColumn() As DataColumn
      Get
        Return dcEscludiCIIRetro
      End Get
    End Property


    Public ReadOnly Property EscludiRateiColumn() As DataColumn
      Get
        Return dcEscludiRatei
      End Get
    End Property
    Public ReadOnly Property EscludiBIIIOltre5Column() As DataColumn
      Get
        Return dcEscludiBIIIOltre5
      End Get
    End Property
    Public ReadOnly Property EscludiCIIOltre5Column() As DataColumn
      Get
        Return dcEscludiCIIOltre5
      End Get
    End Property

    Public ReadOnly Property BloccaBColumn() As DataColumn
      Get
        Return dcBloccaB
      End Get
    End Property

    Public ReadOnly Property BloccaBIColumn() As DataColumn
      Get
        Return dcBloccaBI
      End Get
    End Property

    Public ReadOnly Property BloccaBIIColumn() As DataColumn
      Get
        Return dcBloccaBII
      End Get
    End Property

    Public ReadOnly Property BloccaBIII134Column() As DataColumn
      Get
        Return dcBloccaBIII134
      End Get
    End Property

    Public ReadOnly Property BloccaBIII2Column() As DataColumn
      Get
        Return dcBloccaBIII2
      End Get
    End Property

    Public ReadOnly Property BloccaCIIColumn() As DataColumn
      Get
        Return dcBloccaCII
      End Get
    End Property

    Public ReadOnly Property BloccaDColumn() As DataColumn
      Get
        Return dcBloccaD
      End Get
    End Property

    Public ReadOnly Property BloccaOneriFinColumn() As DataColumn
      Get
        Return dcBloccaOneriFin
      End Get
    End Property


    Public ReadOnly Property ImmobVenditaColumn() As DataColumn
      Get
        Return dcImmobVendita
      End Get
    End Property

    Public ReadOnly Property ImmobVenditaVarColumn() As DataColumn
      Get
        Return dcImmobVenditaVar
      End Get
    End Property

    Public ReadOnly Property IntroImmobVenditaColumn() As DataColumn
      Get
        Return dcIntroImmobVendita
      End Get
    End Property


    Public ReadOnly Property CommImmobVenditaColumn() As DataColumn
      Get
        Return dcCommImmobVendita
      End Get
    End Property

    Public ReadOnly Property DettCIII7_MemoColumn() As DataColumn
      Get
        Return dcDettCIII7_Memo
      End Get
    End Property

    Public ReadOnly Property BloccaLocFinColumn() As DataColumn
      Get
        Return dcBloccaLocFin
      End Get
    End Property
    Public ReadOnly Property BloccaValImmColumn() As DataColumn
      Get
        Return dcBloccaValImm
      End Get
    End Property

    Public ReadOnly Property BloccaPartContr_IColumn() As DataColumn
      Get
        Return dcBloccaPartContr_I
      End Get
    End Property

    Public ReadOnly Property BloccaPartColl_IColumn() As DataColumn
      Get
        Return dcBloccaPartColl_I
      End Get
    End Property

    Public ReadOnly Property BloccaPartContr_CColumn() As DataColumn
      Get
        Return dcBloccaPartContr_C
      End Get
    End Property

    Public ReadOnly Property BloccaPartColl_CColumn() As DataColumn
      Get
        Return dcBloccaPartColl_C
      End Get
    End Property

    Public ReadOnly Property Q_BI_AbbColumn() As DataColumn
      Get
        Return dcQ_BI_Abb
      End Get
    End Property

    Public ReadOnly Property Q_BII_AbbColumn() As DataColumn
      Get
        Return dcQ_BII_Abb
      End Get
    End Property

    Public ReadOnly Property Q_BIII_AbbColumn() As DataColumn
      Get
        Return dcQ_BIII_Abb
      End Get
    End Property

    Public ReadOnly Property BITotAmmoContoColumn() As DataColumn
      Get
        Return dcBITotAmmoConto
      End Get
    End Property

    Public ReadOnly Property BITotUtiFndAmmoColumn() As DataColumn
      Get
        Return dcBITotUtiFndAmmo
      End Get
    End Property
    Public ReadOnly Property BIITotUtiFndAmmoColumn() As DataColumn
      Get
        Return dcBIITotUtiFndAmmo
      End Get
    End Property
    Public ReadOnly Property BITotUtiFndSvalColumn() As DataColumn
      Get
        Return dcBITotUtiFndSval
      End Get
    End Property
    Public ReadOnly Property BIITotUtiFndSvalColumn() As DataColumn
      Get
        Return dcBIITotUtiFndSval
      End Get
    End Property

    Public ReadOnly Property B_Ammo_Abbr_FlagColumn() As DataColumn
      Get
        Return dcB_Ammo_Abbr_Flag
      End Get
    End Property
    Public ReadOnly Property B_Sval_Abbr_FlagColumn() As DataColumn
      Get
        Return dcB_Sval_Abbr_Flag
      End Get
    End Property

    Public ReadOnly Property BI_Ammo_Ord_FlagColumn() As DataColumn
      Get
        Return dcBI_Ammo_Ord_Flag
      End Get
    End Property
    Public ReadOnly Property BI_Sval_Ord_FlagColumn() As DataColumn
      Get
        Return dcBI_Sval_Ord_Flag
      End Get
    End Property
    Public ReadOnly Property BII_Ammo_Ord_FlagColumn() As DataColumn
      Get
        Return dcBII_Ammo_Ord_Flag
      End Get
    End Property
    Public ReadOnly Property BII_Sval_Ord_FlagColumn() As DataColumn
      Get
        Return dcBII_Sval_Ord_Flag
      End Get
    End Property

    ''' <summary>
    ''' The seven numbered BI...AltreVarTot columns and BIAltreVarTot are separate columns, each
    ''' with its own accessor, and this table computes none of them from the others.
    ''' </summary>
    Public ReadOnly Property BI1AltreVarTotColumn() As DataColumn
      Get
        Return dcBI1AltreVarTot
      End Get
    End Property

    Public ReadOnly Property BI2AltreVarTotColumn() As DataColumn
      Get
        Return dcBI2AltreVarTot
      End Get
    End Property

    Public ReadOnly Property BI3AltreVarTotColumn() As DataColumn
      Get
        Return dcBI3AltreVarTot
      End Get
    End Property

    Public ReadOnly Property BI4AltreVarTotColumn() As DataColumn
      Get
        Return dcBI4AltreVarTot
      End Get
    End Property

    Public ReadOnly Property BI5AltreVarTotColumn() As DataColumn
      Get
        Return dcBI5AltreVarTot
      End Get
    End Property

    Public ReadOnly Property BI6AltreVarTotColumn() As DataColumn
      Get
        Return dcBI6AltreVarTot
      End Get
    End Property

    Public ReadOnly Property BI7AltreVarTotColumn() As DataColumn
      Get
        Return dcBI7AltreVarTot
      End Get
    End Property

    Public ReadOnly Property BIAltreVarTotColumn() As DataColumn
      Get
        Return dcBIAltreVarTot
      End Get
    End Property
    Public ReadOnly Property BIAltreVarTot_FlagColumn() As DataColumn
      Get
        Return dcBIAltreVarTot_Flag
      End Get
    End Property

    ''' <summary>
    ''' BII1 to BII5 and BIIAltreVarTot are likewise independent columns, and BIIAltreVarTot has its
    ''' own _Flag column next to it.
    ''' </summary>
    Public ReadOnly Property BII1AltreVarTotColumn() As DataColumn
      Get
        Return dcBII1AltreVarTot
      End Get
    End Property
    Public ReadOnly Property BII2AltreVarTotColumn() As DataColumn
      Get
        Return dcBII2AltreVarTot
      End Get
    End Property
    Public ReadOnly Property BII3AltreVarTotColumn() As DataColumn
      Get
        Return dcBII3AltreVarTot
      End Get
    End Property
    Public ReadOnly Property BII4AltreVarTotColumn() As DataColumn
      Get
        Return dcBII4AltreVarTot
      End Get
    End Property
    Public ReadOnly Property BII5AltreVarTotColumn() As DataColumn
      Get
        Return dcBII5AltreVarTot
      End Get
    End Property
    Public ReadOnly Property BIIAltreVarTotColumn() As DataColumn
      Get
        Return dcBIIAltreVarTot
      End Get
    End Property

    Public ReadOnly Property BIIAltreVarTot_FlagColumn() As DataColumn
      Get
        Return dcBIIAltreVarTot_Flag
      End Get
    End Property

    Public ReadOnly Property BAltreVarTot_FlagColumn() As DataColumn
      Get
        Return dcBAltreVarTot_Flag
      End Get
    End Property
    Public ReadOnly Property CIIEntro_FlagColumn() As DataColumn
      Get
        Return dcCIIEntro_Flag
      End Get
    End Property
    Public ReadOnly Property CIIEntroA_FlagColumn() As DataColumn
      Get
        Return dcCIIEntroA_Flag
      End Get
    End Property

    Public ReadOnly Property CIIOltre_FlagColumn() As DataColumn
      Get
        Return dcCIIOltre_Flag
      End Get
    End Property

    Public ReadOnly Property CIIOltreA_FlagColumn() As DataColumn
      Get
        Return dcCIIOltreA_Flag
      End Get
    End Property

    Public ReadOnly Property PrincRedaColumn() As DataColumn
      Get
        Return dcPrincReda
      End Get
    End Property

    Public ReadOnly Property CasiEccColumn() As DataColumn
      Get
        Return dcCasiEcc
      End Get
    End Property

    Public ReadOnly Property CambioPrincipiColumn() As DataColumn
      Get
        Return dcCambioPrincipi
      End Get
    End Property

    Public ReadOnly Property CorrezioneErroriColumn() As DataColumn
      Get
        Return dcCorrezioneErrori
      End Get
    End Property

    Public ReadOnly Property ProbComparaColumn() As DataColumn
      Get
        Return dcProbCompara
      End Get
    End Property

    Public ReadOnly Property CriValApplicatiColumn() As DataColumn
      Get
        Return dcCriValApplicati
      End Get
    End Property

    Public ReadOnly Property AltreInfoColumn() As DataColumn
      Get
        Return dcAltreInfo
      End Get
    End Property

    Public ReadOnly Property IncludiOpLocColumn() As DataColumn
      Get
        Return dcIncludiOpLoc
      End Get
    End Property

    Public ReadOnly Property CII_FlagColumn() As DataColumn
      Get
        Return dcCII_Flag
      End Get
    End Property

    ''' <summary>
    ''' FindByKey takes a value named Sys_NumArc as the third and last part of the key it passes to
    ''' Rows.Find.
    ''' </summary>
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
    ''' The EditCampi and Provenienza accessors cover the same seven suffixes: B, BI, BII, BIII134,
    ''' OneriFin, BIII2 and CII. Each of these suffixes also has a Blocca accessor above, so the
    ''' three sets line up section by section.
    ''' </summary>
    Public ReadOnly Property EditCampiBColumn() As DataColumn
      Get
        Return dcEditCampiB
      End Get
    End Property

    Public ReadOnly Property EditCampiBIColumn() As DataColumn
      Get
        Return dcEditCampiBI
      End Get
    End Property

    Public ReadOnly Property EditCampiBIIColumn() As DataColumn
      Get
        Return dcEditCampiBII
      End Get
    End Property
    Public ReadOnly Property EditCampiBIII134Column() As DataColumn
      Get
        Return dcEditCampiBIII134
      End Get
    End Property

    Public ReadOnly Property EditCampiOneriFinColumn() As DataColumn
      Get
        Return dcEditCampiOneriFin
      End Get
    End Property

    Public ReadOnly Property EditCampiBIII2Column() As DataColumn
      Get
        Return dcEditCampiBIII2
      End Get
    End Property
    Public ReadOnly Property EditCampiCIIColumn() As DataColumn
      Get
        Return dcEditCampiCII
      End Get
    End Property

    Public ReadOnly Property ProvenienzaBColumn() As DataColumn
      Get
        Return dcProvenienzaB
      End Get
    End Property

    Public ReadOnly Property ProvenienzaBIColumn() As DataColumn
      Get
        Return dcProvenienzaBI
      End Get
    End Property

    Public ReadOnly Property ProvenienzaBIIColumn() As DataColumn
      Get
        Return dcProvenienzaBII
      End Get
    End Property

    Public ReadOnly Property ProvenienzaBIII134Column() As DataColumn
      Get
        Return dcProvenienzaBIII134
      End Get
    End Property

    Public ReadOnly Property ProvenienzaOneriFinColumn() As DataColumn
      Get
        Return dcProvenienzaOneriFin
      End Get
    End Property
    Public ReadOnly Property ProvenienzaBIII2Column() As DataColumn
      Get
        Return dcProvenienzaBIII2
      End Get
    End Property
    Public ReadOnly Property ProvenienzaCIIColumn() As DataColumn
      Get
        Return dcProvenienzaCII
      End Get
    End Property


    ''' <summary>
    ''' Rows.Count includes rows marked Deleted until AcceptChanges runs. For example, with three
    ''' rows, calling Delete on one still leaves Count at 3.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Rows is indexed by position, so an index outside 0 to Count - 1 raises
    ''' IndexOutOfRangeException. The cast holds because NewRowFromBuilder builds every row of this
    ''' table as a _BIL_005Row.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _BIL_005Row
      Get
        Return CType(Rows(index), _BIL_005Row)
      End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the table's schema but none of bridator rows, and returns an instance of
    ''' this type. InitVars then binds the copy's cached column fields, which the column accessors
    ''' and the row properties rely on, to the copy's own columns.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataTable
      Dim cln As _BIL_005DataTable = CType(MyBase.Clone, _BIL_005DataTable)
      cln.InitVars()
      Return cln
    End Function

    Public Function New_BIL_005Row() As _BIL_005Row
      ' The new row is detached: it carries the schema's defaults but is not in Rows, so Count,
      ' Item and FindByKey do not see it until Add_BIL_005Row is called.
      Return CType(NewRow(), _BIL_005Row)
    End Function

    Public Sub Remove_BIL_005Row(ByVal row As _BIL_005Row)
      ' Rows.Remove drops the row outright instead of marking it Deleted, so no pending deletion
      ' remains for a later update to send. Where the deletion must be tracked, call Delete on the
      ' row instead.
      Rows.Remove(row)
    End Sub

    Public Sub Add_BIL_005Row(ByVal row As _BIL_005Row)
      ' Rows.Add attaches a detached row such as one from New_BIL_005Row. It raises an exception
      ' if the row already belongs to a table, or if a primary key is set and the row's key values
      ' repeat those of a row already present.
      Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      ' Enumeration yields the DataRow objects in Rows order. A For Each with its variable typed
      ' as _BIL_005Row works because every row here comes from NewRowFromBuilder.
      Return Me.Rows.GetEnumerator()
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
      ' The DataTable calls this whenever it builds a row, both for NewRow and for rows it loads
      ' or imports. That is what makes the casts in Item, New_BIL_005Row and FindByKey hold.
      Return New _BIL_005Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      ' Reports the typed row class to the DataTable, which uses it wherever it needs the row
      ' type, such as for typed row arrays. It must name the same class that NewRowFromBuilder
      ' creates.
      Return GetType(_BIL_005Row)
    End Function

    ''' <summary>
    ''' Rows.Find needs a primary key on the table, and the three values must come in the order of
    ''' bridator key columns. A table without a primary key raises MissingPrimaryKeyException. A key
    ''' with no match returns Nothing, so callers must test the result before using it.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _BIL_005Row
      Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _BIL_005Row)
    End Function


#End Region

  End Class
#End Region

#Region " Regione Riga "
  <System.Diagnostics.DebuggerStepThrough()> _
  Partial Public Class _BIL_005Row
    Inherits DataRowBase

#Region " Variabili "
#End Region

#Region " Costruttore "
    ''' <summary>
    ''' Only code in this assembly can call this constructor. Other callers get rows through
    ''' New_BIL_005Row, which reaches this constructor through NewRowFromBuilder.
    ''' </summary>
    Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
      MyBase.New(rb)
      ' The base constructor sets Me.Table from the builder, so the cast succeeds for rows built
      ' by a _BIL_005DataTable. Every property below reads its column through this cached
      ' reference instead of casting Table on each access.
      Me.dtBIL_005 = CType(Me.Table, _BIL_005DataTable)
    End Sub
#End Region

#Region " Interfaccia verso l'esterno "
    ''' <summary>
    ''' Both the getter and the setter first index the row with the column object, and the DataRow
    ''' indexer raises DeletedRowInaccessibleException on a row in the Deleted state. The setter
    ''' hands SetField the cell's present value, the new value and the column name, rather than the
    ''' column object itself.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_005.FLAGColumn), Me.dtBIL_005.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_005.FLAGColumn), Value, Me.dtBIL_005.FLAGColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' DataVar and OraVar are read and written as plain strings, and no date or time parsing
    ''' happens in these properties.
    ''' </summary>
    Public Property DataVar() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_005.DataVarColumn), Me.dtBIL_005.DataVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_005.DataVarColumn), Value, Me.dtBIL_005.DataVarColumn.ColumnName)
      End Set
    End Property
    Public Property OraVar() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_005.OraVarColumn), Me.dtBIL_005.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_005.OraVarColumn), Value, Me.dtBIL_005.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_005.FlagEditColumn), Me.dtBIL_005.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_005.FlagEditColumn), Value, Me.dtBIL_005.FlagEditColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' FindByKey takes values named ChiavePadre and ChiaveCustom as the first two parts of its key.
    ''' A row's values here should match what callers later pass to FindByKey, or the lookup returns
    ''' Nothing.
    ''' </summary>
    Public Property ChiavePadre() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_005.ChiavePadreColumn), Me.dtBIL_005.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_005.ChiavePadreColumn), Value, Me.dtBIL_005.ChiavePadreColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_005.ChiaveCustomColumn), Me.dtBIL_005.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_005.ChiaveCustomColumn), Value, Me.dtBIL_005.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The parameterless getter forwards False as bolNegative, so CostoBI1 reads the same as
    ''' CostoBI1(False). Only the read-only overload below lets the caller pass True.
    ''' </summary>
    Public Property CostoBI1() As Long
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.CostoBI1Column), Me.dtBIL_005.CostoBI1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' The setter takes no bolNegative flag. Whatever that flag does on read has no counterpart
        ' on write in these properties.
        SetField(Me(Me.dtBIL_005.CostoBI1Column), Value, Me.dtBIL_005.CostoBI1Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This read-only overload differs from the property above only by its Boolean parameter. VB
    ''' picks it when an argument is supplied, as in CostoBI1(True), and picks the parameterless
    ''' property when none is.
    ''' </summary>
    Public ReadOnly Property CostoBI1(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.CostoBI1Column), Me.dtBIL_005.CostoBI1Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Same pattern as CostoBI1: the plain getter passes False, the overload below passes the
    ''' caller's flag, and both read FAmmoBI1Column through the cached table.
    ''' </summary>
    Public Property FAmmoBI1() As Long
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.FAmmoBI1Column), Me.dtBIL_005.FAmmoBI1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(Me.dtBIL_005.FAmmoBI1Column), Value, Me.dtBIL_005.FAmmoBI1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property FAmmoBI1(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.FAmmoBI1Column), Me.dtBIL_005.FAmmoBI1Column.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Follows the CostoBI1 pattern on FSvalBI1Column. When adding a cell of this kind, the
    ''' property and its read-only overload must name the same column, or the two reads disagree.
    ''' </summary>
    Public Property FSvalBI1() As Long
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.FSvalBI1Column), Me.dtBIL_005.FSvalBI1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(Me.dtBIL_005.FSvalBI1Column), Value, Me.dtBIL_005.FSvalBI1Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property FSvalBI1(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.FSvalBI1Column), Me.dtBIL_005.FSvalBI1Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The BI2 group repeats the BI1 group on the BI2 columns. Code comparing the two groups should
    ''' pass the same bolNegative to each, so both values are read alike.
    ''' </summary>
    Public Property CostoBI2() As Long
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.CostoBI2Column), Me.dtBIL_005.CostoBI2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(Me.dtBIL_005.CostoBI2Column), Value, Me.dtBIL_005.CostoBI2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CostoBI2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.CostoBI2Column), Me.dtBIL_005.CostoBI2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property FAmmoBI2() As Long
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.FAmmoBI2Column), Me.dtBIL_005.FAmmoBI2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(Me.dtBIL_005.FAmmoBI2Column), Value, Me.dtBIL_005.FAmmoBI2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property FAmmoBI2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.FAmmoBI2Column), Me.dtBIL_005.FAmmoBI2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property FSvalBI2() As Long
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.FSvalBI2Column), Me.dtBIL_005.FSvalBI2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(Me.dtBIL_005.FSvalBI2Column), Value, Me.dtBIL_005.FSvalBI2Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Like every numeric overload here, this one has no setter, so writes go through the
    ''' parameterless FSvalBI2.
    ''' </summary>
    Public ReadOnly Property FSvalBI2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.FSvalBI2Column), Me.dtBIL_005.FSvalBI2Column.ColumnName, bolNegative)
      End Get
    End Property

#End Region

  End Class
#End Region

End Class
