' Extends the typed data set's _BIL_001 table and row classes with column accessors, row
' collection helpers and typed row properties. The table exposes each column through a read-only
' property that returns a DataColumn field held on the table instance. Rows the table builds are
' _BIL_001Row objects because NewRowFromBuilder constructs them, and each row keeps a reference to
' its owning table so its properties can reach those column objects. Row properties read and write
' cells by column object through the DataRowBase helpers GetFieldString, GetFieldShort and
' SetField, passing the column name alongside. The column fields must be assigned, as Clone does
' through InitVars, before any column or row property is used.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

	Partial Public Class _BIL_001DataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable

#Region " Columns "
        ''' <summary>
        ''' Each column property returns the field held on this table instance, so every row
        ''' property that indexes a row with it uses the same DataColumn object. If the field has
        ''' not been assigned yet the property returns Nothing, and indexing a row with a Nothing
        ''' column throws ArgumentNullException.
        ''' </summary>
        Public ReadOnly Property PrResAmmColumn() As DataColumn
            Get
                Return Me.dcPrResAmm
            End Get
        End Property
        Public ReadOnly Property CapResAmmColumn() As DataColumn
            Get
                Return Me.dcCapResAmm
            End Get
        End Property
        Public ReadOnly Property IndResAmmColumn() As DataColumn
            Get
                Return Me.dcIndResAmm
            End Get
        End Property
        Public ReadOnly Property TelefonoAmmColumn() As DataColumn
            Get
                Return Me.dcTelefonoAmm
            End Get
        End Property
        Public ReadOnly Property EMailAmmColumn() As DataColumn
            Get
                Return Me.dcEMailAmm
            End Get
        End Property
        ''' <summary>
        ''' The Liq set uses the same eight-column layout as the other suffixed sets: CodFis,
        ''' CodComRes, ComRes, PrRes, CapRes, IndRes, Telefono and EMail, each with the Liq suffix
        ''' appended.
        ''' </summary>
        Public ReadOnly Property CodFisLiqColumn() As DataColumn
            Get
                Return Me.dcCodFisLiq
            End Get
        End Property
        Public ReadOnly Property CodComResLiqColumn() As DataColumn
            Get
                Return Me.dcCodComResLiq
            End Get
        End Property
        Public ReadOnly Property ComResLiqColumn() As DataColumn
            Get
                Return Me.dcComResLiq
            End Get
        End Property
        Public ReadOnly Property PrResLiqColumn() As DataColumn
            Get
                Return Me.dcPrResLiq
            End Get
        End Property
        Public ReadOnly Property CapResLiqColumn() As DataColumn
            Get
                Return Me.dcCapResLiq
            End Get
        End Property
        Public ReadOnly Property IndResLiqColumn() As DataColumn
            Get
                Return Me.dcIndResLiq
            End Get
        End Property
        Public ReadOnly Property TelefonoLiqColumn() As DataColumn
            Get
                Return Me.dcTelefonoLiq
            End Get
        End Property
        Public ReadOnly Property EMailLiqColumn() As DataColumn
            Get
                Return Me.dcEMailLiq
            End Get
        End Property
        ''' <summary>
        ''' ColleLiqui1 through ColleLiqui5 are five separate numbered sets of eight columns each.
        ''' No array or loop groups them, so a sixth set would need eight new fields and eight new
        ''' properties written out in the same way.
        ''' </summary>
        Public ReadOnly Property CodFisColleLiqui1Column() As DataColumn
            Get
                Return Me.dcCodFisColleLiqui1
            End Get
        End Property
        Public ReadOnly Property CodComResColleLiqui1Column() As DataColumn
            Get
                Return Me.dcCodComResColleLiqui1
            End Get
        End Property
        Public ReadOnly Property ComResColleLiqui1Column() As DataColumn
            Get
                Return Me.dcComResColleLiqui1
            End Get
        End Property
        Public ReadOnly Property PrResColleLiqui1Column() As DataColumn
            Get
                Return Me.dcPrResColleLiqui1
            End Get
        End Property
        Public ReadOnly Property CapResColleLiqui1Column() As DataColumn
            Get
                Return Me.dcCapResColleLiqui1
            End Get
        End Property
        Public ReadOnly Property IndResColleLiqui1Column() As DataColumn
            Get
                Return Me.dcIndResColleLiqui1
            End Get
        End Property
        Public ReadOnly Property TelefonoColleLiqui1Column() As DataColumn
            Get
                Return Me.dcTelefonoColleLiqui1
            End Get
        End Property
        Public ReadOnly Property EMailColleLiqui1Column() As DataColumn
            Get
                Return Me.dcEMailColleLiqui1
            End Get
        End Property
        ''' <summary>
        ''' The second numbered ColleLiqui set has the same eight-column order as set 1, so code
        ''' that walks the sets by name can rely on matching suffixes.
        ''' </summary>
        Public ReadOnly Property CodFisColleLiqui2Column() As DataColumn
            Get
                Return Me.dcCodFisColleLiqui2
            End Get
        End Property
        Public ReadOnly Property CodComResColleLiqui2Column() As DataColumn
            Get
                Return Me.dcCodComResColleLiqui2
            End Get
        End Property
        Public ReadOnly Property ComResColleLiqui2Column() As DataColumn
            Get
                Return Me.dcComResColleLiqui2
            End Get
        End Property
        Public ReadOnly Property PrResColleLiqui2Column() As DataColumn
            Get
                Return Me.dcPrResColleLiqui2
            End Get
        End Property
        Public ReadOnly Property CapResColleLiqui2Column() As DataColumn
            Get
                Return Me.dcCapResColleLiqui2
            End Get
        End Property
        Public ReadOnly Property IndResColleLiqui2Column() As DataColumn
            Get
                Return Me.dcIndResColleLiqui2
            End Get
        End Property
        Public ReadOnly Property TelefonoColleLiqui2Column() As DataColumn
            Get
                Return Me.dcTelefonoColleLiqui2
            End Get
        End Property
        Public ReadOnly Property EMailColleLiqui2Column() As DataColumn
            Get
                Return Me.dcEMailColleLiqui2
            End Get
        End Property
        ''' <summary>
        ''' The third numbered ColleLiqui set follows the same layout as sets 1 and 2.
        ''' </summary>
        Public ReadOnly Property CodFisColleLiqui3Column() As DataColumn
            Get
                Return Me.dcCodFisColleLiqui3
            End Get
        End Property
        Public ReadOnly Property CodComResColleLiqui3Column() As DataColumn
            Get
                Return Me.dcCodComResColleLiqui3
            End Get
        End Property
        Public ReadOnly Property ComResColleLiqui3Column() As DataColumn
            Get
                Return Me.dcComResColleLiqui3
            End Get
        End Property
        Public ReadOnly Property PrResColleLiqui3Column() As DataColumn
            Get
                Return Me.dcPrResColleLiqui3
            End Get
        End Property
        Public ReadOnly Property CapResColleLiqui3Column() As DataColumn
            Get
                Return Me.dcCapResColleLiqui3
            End Get
        End Property
        Public ReadOnly Property IndResColleLiqui3Column() As DataColumn
            Get
                Return Me.dcIndResColleLiqui3
            End Get
        End Property
        Public ReadOnly Property TelefonoColleLiqui3Column() As DataColumn
            Get
                Return Me.dcTelefonoColleLiqui3
            End Get
        End Property
        Public ReadOnly Property EMailColleLiqui3Column() As DataColumn
            Get
                Return Me.dcEMailColleLiqui3
            End Get
        End Property
        ''' <summary>
        ''' The fourth numbered ColleLiqui set follows the same layout as the earlier sets.
        ''' </summary>
        Public ReadOnly Property CodFisColleLiqui4Column() As DataColumn
            Get
                Return Me.dcCodFisColleLiqui4
            End Get
        End Property
        Public ReadOnly Property CodComResColleLiqui4Column() As DataColumn
            Get
                Return Me.dcCodComResColleLiqui4
            End Get
        End Property
        Public ReadOnly Property ComResColleLiqui4Column() As DataColumn
            Get
                Return Me.dcComResColleLiqui4
            End Get
        End Property
        Public ReadOnly Property PrResColleLiqui4Column() As DataColumn
            Get
                Return Me.dcPrResColleLiqui4
            End Get
        End Property
        Public ReadOnly Property CapResColleLiqui4Column() As DataColumn
            Get
                Return Me.dcCapResColleLiqui4
            End Get
        End Property
        Public ReadOnly Property IndResColleLiqui4Column() As DataColumn
            Get
                Return Me.dcIndResColleLiqui4
            End Get
        End Property
        Public ReadOnly Property TelefonoColleLiqui4Column() As DataColumn
            Get
                Return Me.dcTelefonoColleLiqui4
            End Get
        End Property
        Public ReadOnly Property EMailColleLiqui4Column() As DataColumn
            Get
                Return Me.dcEMailColleLiqui4
            End Get
        End Property
        ''' <summary>
        ''' Set 5 is the highest-numbered ColleLiqui set exposed here. Callers that loop over the
        ''' sets by building names stop at 5.
        ''' </summary>
        Public ReadOnly Property CodFisColleLiqui5Column() As DataColumn
            Get
                Return Me.dcCodFisColleLiqui5
            End Get
        End Property
        Public ReadOnly Property CodComResColleLiqui5Column() As DataColumn
            Get
                Return Me.dcCodComResColleLiqui5
            End Get
        End Property
        Public ReadOnly Property ComResColleLiqui5Column() As DataColumn
            Get
                Return Me.dcComResColleLiqui5
            End Get
        End Property
        Public ReadOnly Property PrResColleLiqui5Column() As DataColumn
            Get
                Return Me.dcPrResColleLiqui5
            End Get
        End Property
        Public ReadOnly Property CapResColleLiqui5Column() As DataColumn
            Get
                Return Me.dcCapResColleLiqui5
            End Get
        End Property
        Public ReadOnly Property IndResColleLiqui5Column() As DataColumn
            Get
                Return Me.dcIndResColleLiqui5
            End Get
        End Property
        Public ReadOnly Property TelefonoColleLiqui5Column() As DataColumn
            Get
                Return Me.dcTelefonoColleLiqui5
            End Get
        End Property
        Public ReadOnly Property EMailColleLiqui5Column() As DataColumn
            Get
                Return Me.dcEMailColleLiqui5
            End Get
        End Property
        ''' <summary>
        ''' The Pres set repeats the eight-column layout with the Pres suffix. It is distinct from
        ''' the PresDir and PresDel sets further down, whose names start with the same letters.
        ''' </summary>
        Public ReadOnly Property CodFisPresColumn() As DataColumn
            Get
                Return Me.dcCodFisPres
            End Get
        End Property
        Public ReadOnly Property CodComResPresColumn() As DataColumn
            Get
                Return Me.dcCodComResPres
            End Get
        End Property
        Public ReadOnly Property ComResPresColumn() As DataColumn
            Get
                Return Me.dcComResPres
            End Get
        End Property
        Public ReadOnly Property PrResPresColumn() As DataColumn
            Get
                Return Me.dcPrResPres
            End Get
        End Property
        Public ReadOnly Property CapResPresColumn() As DataColumn
            Get
                Return Me.dcCapResPres
            End Get
        End Property
        Public ReadOnly Property IndResPresColumn() As DataColumn
            Get
                Return Me.dcIndResPres
            End Get
        End Property
        Public ReadOnly Property TelefonoPresColumn() As DataColumn
            Get
                Return Me.dcTelefonoPres
            End Get
        End Property
        Public ReadOnly Property EMailPresColumn() As DataColumn
            Get
                Return Me.dcEMailPres
            End Get
        End Property
        ''' <summary>
        ''' The AmmiDel set repeats the eight-column layout. Its prefix differs from the Amm set
        ''' near the top, so the two sets point to separate columns.
        ''' </summary>
        Public ReadOnly Property CodFisAmmiDelColumn() As DataColumn
            Get
                Return Me.dcCodFisAmmiDel
            End Get
        End Property
        Public ReadOnly Property CodComResAmmiDelColumn() As DataColumn
            Get
                Return Me.dcCodComResAmmiDel
            End Get
        End Property
        Public ReadOnly Property ComResAmmiDelColumn() As DataColumn
            Get
                Return Me.dcComResAmmiDel
            End Get
        End Property
        Public ReadOnly Property PrResAmmiDelColumn() As DataColumn
            Get
                Return Me.dcPrResAmmiDel
            End Get
        End Property
        Public ReadOnly Property CapResAmmiDelColumn() As DataColumn
            Get
                Return Me.dcCapResAmmiDel
            End Get
        End Property
        Public ReadOnly Property IndResAmmiDelColumn() As DataColumn
            Get
                Return Me.dcIndResAmmiDel
            End Get
        End Property
        Public ReadOnly Property TelefonoAmmiDelColumn() As DataColumn
            Get
                Return Me.dcTelefonoAmmiDel
            End Get
        End Property
        Public ReadOnly Property EMailAmmiDelColumn() As DataColumn
            Get
                Return Me.dcEMailAmmiDel
            End Get
        End Property
        ''' <summary>
        ''' The AmmiDis set repeats the eight-column layout with the AmmiDis suffix.
        ''' </summary>
        Public ReadOnly Property CodFisAmmiDisColumn() As DataColumn
            Get
                Return Me.dcCodFisAmmiDis
            End Get
        End Property
        Public ReadOnly Property CodComResAmmiDisColumn() As DataColumn
            Get
                Return Me.dcCodComResAmmiDis
            End Get
        End Property
        Public ReadOnly Property ComResAmmiDisColumn() As DataColumn
            Get
                Return Me.dcComResAmmiDis
            End Get
        End Property
        Public ReadOnly Property PrResAmmiDisColumn() As DataColumn
            Get
                Return Me.dcPrResAmmiDis
            End Get
        End Property
        Public ReadOnly Property CapResAmmiDisColumn() As DataColumn
            Get
                Return Me.dcCapResAmmiDis
            End Get
        End Property
        Public ReadOnly Property IndResAmmiDisColumn() As DataColumn
            Get
                Return Me.dcIndResAmmiDis
            End Get
        End Property
        Public ReadOnly Property TelefonoAmmiDisColumn() As DataColumn
            Get
                Return Me.dcTelefonoAmmiDis
            End Get
        End Property
        Public ReadOnly Property EMailAmmiDisColumn() As DataColumn
            Get
                Return Me.dcEMailAmmiDis
            End Get
        End Property
        ''' <summary>
        ''' AmmiCon1 through AmmiCon5 form a second group of five numbered sets. Like the ColleLiqui
        ''' sets, each number has its own eight columns with no shared structure.
        ''' </summary>
        Public ReadOnly Property CodFisAmmiCon1Column() As DataColumn
            Get
                Return Me.dcCodFisAmmiCon1
            End Get
        End Property
        Public ReadOnly Property CodComResAmmiCon1Column() As DataColumn
            Get
                Return Me.dcCodComResAmmiCon1
            End Get
        End Property
        Public ReadOnly Property ComResAmmiCon1Column() As DataColumn
            Get
                Return Me.dcComResAmmiCon1
            End Get
        End Property
        Public ReadOnly Property PrResAmmiCon1Column() As DataColumn
            Get
                Return Me.dcPrResAmmiCon1
            End Get
        End Property
        Public ReadOnly Property CapResAmmiCon1Column() As DataColumn
            Get
                Return Me.dcCapResAmmiCon1
            End Get
        End Property
        Public ReadOnly Property IndResAmmiCon1Column() As DataColumn
            Get
                Return Me.dcIndResAmmiCon1
            End Get
        End Property
        Public ReadOnly Property TelefonoAmmiCon1Column() As DataColumn
            Get
                Return Me.dcTelefonoAmmiCon1
            End Get
        End Property
        Public ReadOnly Property EMailAmmiCon1Column() As DataColumn
            Get
                Return Me.dcEMailAmmiCon1
            End Get
        End Property
        ''' <summary>
        ''' The second numbered AmmiCon set follows the same layout as AmmiCon1.
        ''' </summary>
        Public ReadOnly Property CodFisAmmiCon2Column() As DataColumn
            Get
                Return Me.dcCodFisAmmiCon2
            End Get
        End Property
        Public ReadOnly Property CodComResAmmiCon2Column() As DataColumn
            Get
                Return Me.dcCodComResAmmiCon2
            End Get
        End Property
        Public ReadOnly Property ComResAmmiCon2Column() As DataColumn
            Get
                Return Me.dcComResAmmiCon2
            End Get
        End Property
        Public ReadOnly Property PrResAmmiCon2Column() As DataColumn
            Get
                Return Me.dcPrResAmmiCon2
            End Get
        End Property
        Public ReadOnly Property CapResAmmiCon2Column() As DataColumn
            Get
                Return Me.dcCapResAmmiCon2
            End Get
        End Property
        Public ReadOnly Property IndResAmmiCon2Column() As DataColumn
            Get
                Return Me.dcIndResAmmiCon2
            End Get
        End Property
        Public ReadOnly Property TelefonoAmmiCon2Column() As DataColumn
            Get
                Return Me.dcTelefonoAmmiCon2
            End Get
        End Property
        Public ReadOnly Property EMailAmmiCon2Column() As DataColumn
            Get
                Return Me.dcEMailAmmiCon2
            End Get
        End Property
        ''' <summary>
        ''' The third numbered AmmiCon set follows the same layout as the earlier AmmiCon sets.
        ''' </summary>
        Public ReadOnly Property CodFisAmmiCon3Column() As DataColumn
            Get
                Return Me.dcCodFisAmmiCon3
            End Get
        End Property
        Public ReadOnly Property CodComResAmmiCon3Column() As DataColumn
            Get
                Return Me.dcCodComResAmmiCon3
            End Get
        End Property
        Public ReadOnly Property ComResAmmiCon3Column() As DataColumn
            Get
                Return Me.dcComResAmmiCon3
            End Get
        End Property
        Public ReadOnly Property PrResAmmiCon3Column() As DataColumn
            Get
                Return Me.dcPrResAmmiCon3
            End Get
        End Property
        Public ReadOnly Property CapResAmmiCon3Column() As DataColumn
            Get
                Return Me.dcCapResAmmiCon3
            End Get
        End Property
        Public ReadOnly Property IndResAmmiCon3Column() As DataColumn
            Get
                Return Me.dcIndResAmmiCon3
            End Get
        End Property
        Public ReadOnly Property TelefonoAmmiCon3Column() As DataColumn
            Get
                Return Me.dcTelefonoAmmiCon3
            End Get
        End Property
        Public ReadOnly Property EMailAmmiCon3Column() As DataColumn
            Get
                Return Me.dcEMailAmmiCon3
            End Get
        End Property
        ''' <summary>
        ''' The fourth numbered AmmiCon set follows the same layout as the earlier AmmiCon sets.
        ''' </summary>
        Public ReadOnly Property CodFisAmmiCon4Column() As DataColumn
            Get
                Return Me.dcCodFisAmmiCon4
            End Get
        End Property
        Public ReadOnly Property CodComResAmmiCon4Column() As DataColumn
            Get
                Return Me.dcCodComResAmmiCon4
            End Get
        End Property
        Public ReadOnly Property ComResAmmiCon4Column() As DataColumn
            Get
                Return Me.dcComResAmmiCon4
            End Get
        End Property
        Public ReadOnly Property PrResAmmiCon4Column() As DataColumn
            Get
                Return Me.dcPrResAmmiCon4
            End Get
        End Property
        Public ReadOnly Property CapResAmmiCon4Column() As DataColumn
            Get
                Return Me.dcCapResAmmiCon4
            End Get
        End Property
        Public ReadOnly Property IndResAmmiCon4Column() As DataColumn
            Get
                Return Me.dcIndResAmmiCon4
            End Get
        End Property
        Public ReadOnly Property TelefonoAmmiCon4Column() As DataColumn
            Get
                Return Me.dcTelefonoAmmiCon4
            End Get
        End Property
        Public ReadOnly Property EMailAmmiCon4Column() As DataColumn
            Get
                Return Me.dcEMailAmmiCon4
            End Get
        End Property
        ''' <summary>
        ''' AmmiCon5 is the highest-numbered AmmiCon set exposed here.
        ''' </summary>
        Public ReadOnly Property CodFisAmmiCon5Column() As DataColumn
            Get
                Return Me.dcCodFisAmmiCon5
            End Get
        End Property
        Public ReadOnly Property CodComResAmmiCon5Column() As DataColumn
            Get
                Return Me.dcCodComResAmmiCon5
            End Get
        End Property
        Public ReadOnly Property ComResAmmiCon5Column() As DataColumn
            Get
                Return Me.dcComResAmmiCon5
            End Get
        End Property
        Public ReadOnly Property PrResAmmiCon5Column() As DataColumn
            Get
                Return Me.dcPrResAmmiCon5
            End Get
        End Property
        Public ReadOnly Property CapResAmmiCon5Column() As DataColumn
            Get
                Return Me.dcCapResAmmiCon5
            End Get
        End Property
        Public ReadOnly Property IndResAmmiCon5Column() As DataColumn
            Get
                Return Me.dcIndResAmmiCon5
            End Get
        End Property
        Public ReadOnly Property TelefonoAmmiCon5Column() As DataColumn
            Get
                Return Me.dcTelefonoAmmiCon5
            End Get
        End Property
        Public ReadOnly Property EMailAmmiCon5Column() As DataColumn
            Get
                Return Me.dcEMailAmmiCon5
            End Get
        End Property
        ''' <summary>
        ''' The PresDir set repeats the eight-column layout. It is separate from Pres and PresDel
        ''' even though all three share the same leading letters.
        ''' </summary>
        Public ReadOnly Property CodFisPresDirColumn() As DataColumn
            Get
                Return Me.dcCodFisPresDir
            End Get
        End Property
        Public ReadOnly Property CodComResPresDirColumn() As DataColumn
            Get
                Return Me.dcCodComResPresDir
            End Get
        End Property
        Public ReadOnly Property ComResPresDirColumn() As DataColumn
            Get
                Return Me.dcComResPresDir
            End Get
        End Property
        Public ReadOnly Property PrResPresDirColumn() As DataColumn
            Get
                Return Me.dcPrResPresDir
            End Get
        End Property
        Public ReadOnly Property CapResPresDirColumn() As DataColumn
            Get
                Return Me.dcCapResPresDir
            End Get
        End Property
        Public ReadOnly Property IndResPresDirColumn() As DataColumn
            Get
                Return Me.dcIndResPresDir
            End Get
        End Property
        Public ReadOnly Property TelefonoPresDirColumn() As DataColumn
            Get
                Return Me.dcTelefonoPresDir
            End Get
        End Property
        Public ReadOnly Property EMailPresDirColumn() As DataColumn
            Get
                Return Me.dcEMailPresDir
            End Get
        End Property
        ''' <summary>
        ''' The PresDel set repeats the eight-column layout with the PresDel suffix.
        ''' </summary>
        Public ReadOnly Property CodFisPresDelColumn() As DataColumn
            Get
                Return Me.dcCodFisPresDel
            End Get
        End Property
        Public ReadOnly Property CodComResPresDelColumn() As DataColumn
            Get
                Return Me.dcCodComResPresDel
            End Get
        End Property
        Public ReadOnly Property ComResPresDelColumn() As DataColumn
            Get
                Return Me.dcComResPresDel
            End Get
        End Property
        Public ReadOnly Property PrResPresDelColumn() As DataColumn
            Get
                Return Me.dcPrResPresDel
            End Get
        End Property
        Public ReadOnly Property CapResPresDelColumn() As DataColumn
            Get
                Return Me.dcCapResPresDel
            End Get
        End Property
        Public ReadOnly Property IndResPresDelColumn() As DataColumn
            Get
                Return Me.dcIndResPresDel
            End Get
        End Property
        Public ReadOnly Property TelefonoPresDelColumn() As DataColumn
            Get
                Return Me.dcTelefonoPresDel
            End Get
        End Property
        Public ReadOnly Property EMailPresDelColumn() As DataColumn
            Get
                Return Me.dcEMailPresDel
            End Get
        End Property
        ''' <summary>
        ''' InsManProf stands alone and is not part of any eight-column set.
        ''' </summary>
        Public ReadOnly Property InsManProfColumn() As DataColumn
            Get
                Return Me.dcInsManProf
            End Get
        End Property
        ''' <summary>
        ''' DataUltimoPeriodo is exposed only as a DataColumn here. Its data type is whatever the
        ''' column was created with, not something implied by this property.
        ''' </summary>
        Public ReadOnly Property DataUltimoPeriodoColumn() As DataColumn
            Get
                Return Me.dcDataUltimoPeriodo
            End Get
        End Property

#End Region

        ''' <summary>
        ''' Rows.Count counts rows that are marked Deleted but not yet accepted, because they still
        ''' sit in the collection. Detached rows from New_BIL_001Row are not counted until they are
        ''' added.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Valid indexes run from 0 to Count - 1. Any other index throws IndexOutOfRangeException.
        ''' The row returned may be in the Deleted state, and reading bridator current field values then
        ''' throws DeletedRowInaccessibleException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _BIL_001Row
            Get
                ' The cast succeeds for any row in this table, because NewRowFromBuilder creates
                ' every row as a _BIL_001Row.
                Return CType(Me.Rows(index), _BIL_001Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone copies the schema and constraints but no rows. The CType throws
            ' InvalidCastException if the base ever returns a table of another type.
            Dim tmp As _BIL_001DataTable = CType(MyBase.Clone(), _BIL_001DataTable)
            ' The column properties return the dc fields rather than looking columns up by name.
            ' InitVars is therefore called on the copy before it is handed out, so bridator fields are
            ' set against bridator own columns. Dropping this call would leave the clone reading bridator
            ' fields unset.
            tmp.InitVars()
            Return tmp
        End Function

        Public Function New_BIL_001Row() As _BIL_001Row
            ' NewRow goes through NewRowFromBuilder and returns a Detached row filled with column
            ' defaults. The row does not appear in Rows or Count until Add_BIL_001Row is called.
            Return CType(Me.NewRow(), _BIL_001Row)
        End Function

        Public Sub Remove_BIL_001Row(ByVal row As _BIL_001Row)
            ' Rows.Remove takes the row out at once, which has the same effect as Delete followed
            ' by AcceptChanges on that row. No pending deletion remains for a later update to send
            ' to the store; a deletion that must reach the store goes through the row's Delete
            ' instead.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_BIL_001Row(ByVal row As _BIL_001Row)
            ' The row must be Detached and created by this table. A row already in a table, or one
            ' built by another table, throws ArgumentException. A duplicate primary key or another
            ' constraint violation throws ConstraintException, and the row stays out of the table.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumeration yields the DataRow objects as Object, including rows marked Deleted.
            ' Adding or removing rows while a For Each is running over them throws
            ' InvalidOperationException.
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this for NewRow and when it creates rows during loading, which is
            ' why every row in the table is a _BIL_001Row and the casts elsewhere hold.
            Return New _BIL_001Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            ' DataTable uses this type when it allocates row arrays, so arrays such as those from
            ' Select have _BIL_001Row elements at run time.
            Return GetType(_BIL_001Row)
        End Function

        Public Function FindByKey(ByVal KeyDic As String) As _BIL_001Row
            ' Rows.Find needs a primary key of exactly one column, matching the one-element array.
            ' With no primary key it throws MissingPrimaryKeyException, and with a multi-column
            ' key it throws ArgumentException. When no row matches it returns Nothing, and the
            ' CType of Nothing also gives Nothing.
            Return CType(Me.Rows.Find(New Object() {KeyDic}), _BIL_001Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
	Partial Public Class _BIL_001Row
		Inherits DataRowBase

		''' <summary>
		''' Friend scope keeps construction inside this assembly, so rows reach callers through
		''' NewRow or the table's loading rather than direct New.
		''' </summary>
		Friend Sub New(ByVal rb As DataRowBuilder)
			' The base constructor takes the owning table from the builder. Me.Table is therefore
			' already set on the next line.
			MyBase.New(rb)
			' Keeping the table typed once lets each property reach its column object without
			' casting Me.Table on every access. The reference stays on the table the row was built
			' for.
			Me.dtBIL_001 = CType(Me.Table, _BIL_001DataTable)
		End Sub


		Public Property FLAG() As String
			Get
				' Me(column) reads the Current version of the cell, so on a Deleted row it throws
				' DeletedRowInaccessibleException before the helper is reached. A null cell
				' arrives as DBNull, and GetFieldString receives both the raw value and the column
				' name to produce the returned string.
				Return GetFieldString(Me(Me.dtBIL_001.FLAGColumn), Me.dtBIL_001.FLAGColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				' The cell's present content, the new value and the column name all go to
				' SetField. Every setter in this class passes these same three arguments in this
				' order.
				SetField(Me(Me.dtBIL_001.FLAGColumn), Value, Me.dtBIL_001.FLAGColumn.ColumnName)
			End Set
		End Property

		Public Property DatVar() As String
			Get
				' DatVar and OraVar are both typed String here, so any date or time format is
				' whatever the stored strings contain; this property does no parsing.
				Return GetFieldString(Me(Me.dtBIL_001.DatVarColumn), Me.dtBIL_001.DatVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(Me.dtBIL_001.DatVarColumn), Value, Me.dtBIL_001.DatVarColumn.ColumnName)
			End Set
		End Property

		Public Property OraVar() As String
			Get
				Return GetFieldString(Me(Me.dtBIL_001.OraVarColumn), Me.dtBIL_001.OraVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				' Like every setter here, writing to a Deleted or Detached row follows DataRow
				' rules for that state once SetField touches the cell.
				SetField(Me(Me.dtBIL_001.OraVarColumn), Value, Me.dtBIL_001.OraVarColumn.ColumnName)
			End Set
		End Property

		Public Property FlagEdit() As String
			Get
				' FlagEdit and FLAG are separate columns with separate properties, even though
				' their names are similar.
				Return GetFieldString(Me(Me.dtBIL_001.FlagEditColumn), Me.dtBIL_001.FlagEditColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(Me.dtBIL_001.FlagEditColumn), Value, Me.dtBIL_001.FlagEditColumn.ColumnName)
			End Set
		End Property

		Public Property KeyDic() As String
			Get
				' FindByKey takes a string parameter with this same name. If this column is the
				' table's single-column primary key, a value set here that matches another row's
				' raises ConstraintException for a row already in the table.
				Return GetFieldString(Me(Me.dtBIL_001.KeyDicColumn), Me.dtBIL_001.KeyDicColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(Me.dtBIL_001.KeyDicColumn), Value, Me.dtBIL_001.KeyDicColumn.ColumnName)
			End Set
		End Property

		Public Property KeyRagSoc() As String
			Get
				' Like KeyDic and KeyCodFis, this key-prefixed property is a plain String
				' accessor; nothing in this class enforces uniqueness on it.
				Return GetFieldString(Me(Me.dtBIL_001.KeyRagSocColumn), Me.dtBIL_001.KeyRagSocColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(Me.dtBIL_001.KeyRagSocColumn), Value, Me.dtBIL_001.KeyRagSocColumn.ColumnName)
			End Set
		End Property

		Public Property KeyCodFis() As String
			Get
				' KeyCodFis is a different column from CodFis below, so writing one does not
				' change the other.
				Return GetFieldString(Me(Me.dtBIL_001.KeyCodFisColumn), Me.dtBIL_001.KeyCodFisColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(Me.dtBIL_001.KeyCodFisColumn), Value, Me.dtBIL_001.KeyCodFisColumn.ColumnName)
			End Set
		End Property

		Public Property TipoSoc() As Short
			Get
				' TipoSoc is the only non-string property in this class and goes through
				' GetFieldShort instead of GetFieldString.
				Return GetFieldShort(Me(Me.dtBIL_001.TipoSocColumn), Me.dtBIL_001.TipoSocColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				' With Option Strict Off, a caller may assign an Integer here. The implicit
				' narrowing happens at the call site, so a value such as 40000 throws
				' OverflowException before SetField runs.
				SetField(Me(Me.dtBIL_001.TipoSocColumn), Value, Me.dtBIL_001.TipoSocColumn.ColumnName)
			End Set
		End Property

		Public Property ParIva() As String
			Get
				' ParIva is kept as a String, so values such as leading zeros are preserved
				' exactly as stored.
				Return GetFieldString(Me(Me.dtBIL_001.ParIvaColumn), Me.dtBIL_001.ParIvaColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(Me.dtBIL_001.ParIvaColumn), Value, Me.dtBIL_001.ParIvaColumn.ColumnName)
			End Set
		End Property

		Public Property CodFis() As String
			Get
				' CodFis is separate from the CodFis columns of each suffixed set, such as
				' CodFisLiq or CodFisPres, which this class exposes only as DataColumn properties.
				Return GetFieldString(Me(Me.dtBIL_001.CodFisColumn), Me.dtBIL_001.CodFisColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(Me.dtBIL_001.CodFisColumn), Value, Me.dtBIL_001.CodFisColumn.ColumnName)
			End Set
		End Property

		Public Property SubIns() As String
			Get
				' SubIns follows the same String read path as the other properties, so a null cell
				' reaches GetFieldString as DBNull.
				Return GetFieldString(Me(Me.dtBIL_001.SubInsColumn), Me.dtBIL_001.SubInsColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				' This is the last row setter in this class and passes the same three arguments to
				' SetField as the others.
				SetField(Me(Me.dtBIL_001.SubInsColumn), Value, Me.dtBIL_001.SubInsColumn.ColumnName)
			End Set
		End Property

	End Class

End Class
