Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
	Inherits DataSetBase

#Region " Type definitions for _IVA_055 "
	''' <summary>
	''' Tabella che contiene gli importi dei righi del quadro 55
	'''</summary>
	Partial Public Class _IVA_055DataTable
		Inherits DataTableBase
		Implements IEnumerable

		Public ReadOnly Property StatoMessaggiVL_VXColumn() As DataColumn
			Get
				Return dcStatoMessaggiVL_VX
			End Get
		End Property

		Public ReadOnly Property StatoMessaggiAColumn() As DataColumn
			Get
				Return dcStatoMessaggiA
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
		''' Numero di _IVA_055 inserite all'interno della collezione
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				' Counts every row in Rows, including rows marked Deleted but not yet accepted. It
				' is not a count of live rows only.
				Return Me.Rows.Count
			End Get
		End Property
		''' <summary>
		''' Elenco delle _IVA_055 eventualmente contenute nella collezione
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_055Row
			Get
				' The index is zero-based, and an index outside 0 to Count - 1 throws
				' IndexOutOfRangeException. A row marked Deleted is still returned here.
				Return CType(Me.Rows(index), _IVA_055Row)
			End Get
		End Property
		''' <summary>
		''' Crea uan copia della tabella _IVA_055DataTable
		''' </summary>
		''' <remarks>
		''' Le informazioni non vengono copiate all'interno della tabella stessa
		''' </remarks>
		Public Overrides Function Clone() As DataTable
			Dim obj As _IVA_055DataTable
			' The cast works because the base Clone builds a new instance of the same runtime type
			' as this table.
			obj = CType(MyBase.Clone(), _IVA_055DataTable)
			' Base Clone copies only the schema and leaves the rows behind. The clone's own column
			' fields must be rebound here, otherwise bridator column properties would not refer to bridator
			' own columns.
			obj.InitVars()
			Return obj
		End Function

		''' <summary>
		''' Crea una nuova _IVA_055Row
		''' </summary>
		Public Function New_IVA_055Row() As _IVA_055Row
			' The new row is detached and already carries the column defaults. It is not counted
			' or found until it is passed to Add_IVA_055Row.
			Return CType(Me.NewRow(), _IVA_055Row)
		End Function

		''' <summary>
		''' Rimuove una _IVA_055Row dalla DataTable (tabella)
		''' </summary>
		Public Sub Remove_IVA_055Row(ByVal row As _IVA_055Row)
			' Rows.Remove drops the row at once, acting like Delete followed by AcceptChanges. No
			' Deleted state is left behind, so a later update of the table will not see this
			' removal.
			Me.Rows.Remove(row)
		End Sub

		''' <summary>
		''' Aggiunge una _IVA_055 alla collezione
		''' </summary>
		Public Sub Add_IVA_055Row(ByVal row As _IVA_055Row)
			' Adding a row whose key is already present throws a ConstraintException. Adding a row
			' that already belongs to a table throws an ArgumentException.
			Me.Rows.Add(row)
		End Sub

		''' <summary>
		''' Ritorna un enumeratore che permette il recupero di ciascun 
		''' elemento all'interno della collezione
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			' Enumerates Rows, so each item is an _IVA_055Row typed as Object. Adding or removing
			' rows while enumerating invalidates the enumerator.
			Return Me.Rows.GetEnumerator
		End Function

		''' <summary>
		''' Permette la creazione di una _IVA_055Row quando viene letta dei dati
		''' dalla base di dati
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			' ADO.NET calls this for every row it builds, whether through NewRow, Fill or Load. So
			' every row of this table is an _IVA_055Row, and the casts in Item, New_IVA_055Row and
			' FindByKey rely on that.
			Return New _IVA_055Row(builder)
		End Function

		''' <summary>
		''' Ritorna il tipo di dato della _IVA_055DataTable, quindi del tipo _IVA_055Row
		''' </summary>
		Protected Overrides Function GetRowType() As System.Type
			' DataTable uses this type when it creates typed row arrays, such as the result of
			' Select. It must stay in step with NewRowFromBuilder.
			Return GetType(_IVA_055Row)
		End Function

		''' <summary>
		''' Ritorna la _IVA_055Row della collezione in base alla chiave
		''' primaria
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_055Row
			' Looks up a row through the table's primary key. The values must come in the same
			' order as the key columns: ChiavePadre, ChiaveCustom, then Sys_NumArc. The call
			' returns Nothing when no row matches and throws if the table has no primary key.
			' String matching follows the table's CaseSensitive setting.
			Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_055Row)
		End Function

	End Class
	''' <summary>
	''' Tabella che contiene gli importi dei righi del quadro 55
	'''</summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Partial Public Class _IVA_055Row
		Inherits DataRowBase

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			' The owning table is cached once, because only NewRowFromBuilder creates these rows
			' and the table is always an _IVA_055DataTable. Every property below reads bridator column
			' through this reference.
			Me.dtIVA_055 = CType(Me.Table, _IVA_055DataTable)
		End Sub

		''' <summary>
		''' Flag per il controllo di congruenza
		'''<para>Lunghezza 1. Formato alfanumerico </para>
		'''<para>Contenuti ammessi:</para>
		'''<para>0 = nessun dato alterato</para>
		'''<para>1 = dati alterati </para>
		'''<para>  </para>
		'''<para>Default: 0 per missing</para>
		'''<para>(010-FLAG)</para>
		'''</summary>
		Public Property FLAG() As String
			Get
				' Column access goes through the cached table, so the column names and types are
				' the table's own, not this row's.
				Return Me.GetFieldString(Me(dtIVA_055.FLAGColumn), dtIVA_055.FLAGColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dtIVA_055.FLAGColumn), Value, dtIVA_055.FLAGColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Data dell'ultimo aggiornamento del record
		'''<para>Lunghezza 8. Formato alfanumerico </para>
		'''<para>Contenuti ammessi:</para>
		'''<para>A = ddmmaaaa (data nel formato giorno mese anno)</para>
		'''<para>B = bbbbbbbb (lasciato in bianco) </para>
		'''<para>  </para>
		'''<para>Default: 0 (valore zero) per missing</para>
		'''<para>(010-DATVAR)</para>
		'''</summary>
		Public Property DatVar() As String
			Get
				' The date is held as an 8-character string and is never parsed here. Any caller
				' that compares dates must convert it first.
				Return Me.GetFieldString(Me(dtIVA_055.DatVarColumn), dtIVA_055.DatVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dtIVA_055.DatVarColumn), Value, dtIVA_055.DatVarColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Ora dell'ultimo aggiornamento del record
		'''<para>Lunghezza 6. Formato alfanumerico </para>
		'''<para>Contenuti ammessi:</para>
		'''<para>A = hhmmss (ora nel formato ore minuti secondi)</para>
		'''<para>  </para>
		'''<para>Default: 0 (valore zero) per missing</para>
		'''<para>(010-ORAVAR)</para>
		'''</summary>
		Public Property OraVar() As String
			Get
				' The time is held as a 6-character string in the hhmmss form given above, and is
				' not checked on set.
				Return Me.GetFieldString(Me(dtIVA_055.OraVarColumn), dtIVA_055.OraVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dtIVA_055.OraVarColumn), Value, dtIVA_055.OraVarColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Flag di variazione del record
		'''<para>Lunghezza 1. Formato alfanumerico </para>
		'''<para>Contenuti ammessi:</para>
		'''<para>0 = non variato</para>
		'''<para>1 = variato </para>
		'''<para>  </para>
		'''<para>Default: 0 per missing</para>
		'''<para>(010-VARIA)</para>
		'''</summary>
		Public Property FlagEdit() As String
			Get
				Return Me.GetFieldString(Me(dtIVA_055.FlagEditColumn), dtIVA_055.FlagEditColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dtIVA_055.FlagEditColumn), Value, dtIVA_055.FlagEditColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Chiave padre della tabella _IVA_055
		'''<para>lunghezza 45 - Alfanumerico</para>
		'''<para>Empty = stringa vuota</para>
		'''</summary>
		Public Property ChiavePadre() As String
			Get
				' ChiavePadre is the first of the three key columns used by FindByKey. Changing it
				' on a row already in the table changes that row's key.
				Return Me.GetFieldString(Me(dtIVA_055.ChiavePadreColumn), dtIVA_055.ChiavePadreColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dtIVA_055.ChiavePadreColumn), Value, dtIVA_055.ChiavePadreColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Chiave Custom della tabella _IVA_055
		'''<para>lunghezza 100 - Alfanumerico</para>
		'''<para>Empty = stringa vuota</para>
		'''</summary>
		Public Property ChiaveCustom() As String
			Get
				' ChiaveCustom is the second of the three key columns used by FindByKey. Changing
				' it on a row already in the table changes that row's key.
				Return Me.GetFieldString(Me(dtIVA_055.ChiaveCustomColumn), dtIVA_055.ChiaveCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dtIVA_055.ChiaveCustomColumn), Value, dtIVA_055.ChiaveCustomColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Interrogazione_quadro
		'''<para>Lunghezza 1. Formato n. Empty = 0.</para>
		'''<para>010-MODULO</para>
		'''</summary>
		Public Property InterQua() As System.Int16
			Get
				' Unlike the amounts, this field is Int16, so the value written must fit in Int16.
				Return Me.GetFieldShort(Me(dtIVA_055.InterQuaColumn), dtIVA_055.InterQuaColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int16)
				Me.SetField(Me(dtIVA_055.InterQuaColumn), Value, dtIVA_055.InterQuaColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Campo calcolo
		'''<para>Lunghezza 1. Formato n. Empty = 0.</para>
		'''<para>010-CALCOLO</para>
		'''</summary>
		Public Property Calcolo() As System.Int16
			Get
				Return Me.GetFieldShort(Me(dtIVA_055.CalcoloColumn), dtIVA_055.CalcoloColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int16)
				Me.SetField(Me(dtIVA_055.CalcoloColumn), Value, dtIVA_055.CalcoloColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Importo riepilogo Quadro A
		'''<para>Lunghezza 12. Formato n. Empty = 0.</para>
		'''<para>010-RICON-A</para>
		'''</summary>
		Public Property RichA() As String
			Get
				' The amount is held as a String, not as a number. Callers must convert it before
				' doing arithmetic, and must format it back as text when writing.
				Return Me.GetFieldString(Me(dtIVA_055.RichAColumn), dtIVA_055.RichAColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dtIVA_055.RichAColumn), Value, dtIVA_055.RichAColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Importo riepilogo Quadro A
		'''<para>Lunghezza 12. Formato n. Empty = 0.</para>
		'''<para>010-RICON_A-S3A</para>
		'''</summary>
		Public Property RichA_S3A() As String
			Get
				Return Me.GetFieldString(Me(dtIVA_055.RichA_S3AColumn), dtIVA_055.RichA_S3AColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dtIVA_055.RichA_S3AColumn), Value, dtIVA_055.RichA_S3AColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Importo riepilogo Quadro E
		'''<para>Lunghezza 12. Formato n. Empty = 0.</para>
		'''<para>010-RICON-E</para>
		'''</summary>
		Public Property RichE() As String
			Get
				Return Me.GetFieldString(Me(dtIVA_055.RichEColumn), dtIVA_055.RichEColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dtIVA_055.RichEColumn), Value, dtIVA_055.RichEColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Importo riepilogo Quadro F
		'''<para>Lunghezza 12. Formato n. Empty = 0.</para>
		'''<para>010-RICON-F</para>
		'''</summary>
		Public Property RichF() As String
			Get
				Return Me.GetFieldString(Me(dtIVA_055.RichFColumn), dtIVA_055.RichFColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dtIVA_055.RichFColumn), Value, dtIVA_055.RichFColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Importo riepilogo Quadro F1
		'''<para>Lunghezza 12. Formato n. Empty = 0.</para>
		'''<para>010-RICON-F-S1</para>
		'''</summary>
		Public Property RichF_S1() As String
			Get
				Return Me.GetFieldString(Me(dtIVA_055.RichF_S1Column), dtIVA_055.RichF_S1Column.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dtIVA_055.RichF_S1Column), Value, dtIVA_055.RichF_S1Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Importo riepilogo Quadro F2
		'''<para>Lunghezza 12. Formato n. Empty = 0.</para>
		'''<para>010-RICON-F-S2</para>
		'''</summary>
		Public Property RichF_S2() As String
			Get
				Return Me.GetFieldString(Me(dtIVA_055.RichF_S2Column), dtIVA_055.RichF_S2Column.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dtIVA_055.RichF_S2Column), Value, dtIVA_055.RichF_S2Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Importo riepilogo Quadro F6
		'''<para>Lunghezza 12. Formato n. Empty = 0.</para>
		'''<para>010-RICON-F-S6</para>
		'''</summary>
		Public Property RichF_S6() As String
			Get
				Return Me.GetFieldString(Me(dtIVA_055.RichF_S6Column), dtIVA_055.RichF_S6Column.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dtIVA_055.RichF_S6Column), Value, dtIVA_055.RichF_S6Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Importo riepilogo Quadro J
		'''<para>Lunghezza 12. Formato n. Empty = 0.</para>
		'''<para>010-RICON-J</para>
		'''</summary>
		Public Property RichJ() As String
			Get
				Return Me.GetFieldString(Me(dtIVA_055.RichJColumn), dtIVA_055.RichJColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dtIVA_055.RichJColumn), Value, dtIVA_055.RichJColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Importo riepilogo Quadro L
		'''<para>Lunghezza 12. Formato n. Empty = 0.</para>
		'''<para>010-RICON-L</para>
		'''</summary>
		Public Property RichL() As String
			Get
				Return Me.GetFieldString(Me(dtIVA_055.RichLColumn), dtIVA_055.RichLColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dtIVA_055.RichLColumn), Value, dtIVA_055.RichLColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Importo riepilogo Quadro A
		'''<para>Lunghezza 12. Formato n. Empty = 0.</para>
		'''<para>010-RICON-A</para>
		'''</summary>
		Public Property CompA() As String
			Get
				Return Me.GetFieldString(Me(dtIVA_055.CompAColumn), dtIVA_055.CompAColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dtIVA_055.CompAColumn), Value, dtIVA_055.CompAColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Importo riepilogo Quadro A
		'''<para>Lunghezza 12. Formato n. Empty = 0.</para>
		'''<para>010-RICON_A-S3A</para>
		'''</summary>
		Public Property CompA_S3A() As String
			Get
				Return Me.GetFieldString(Me(dtIVA_055.CompA_S3AColumn), dtIVA_055.CompA_S3AColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dtIVA_055.CompA_S3AColumn), Value, dtIVA_055.CompA_S3AColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Importo riepilogo Quadro E
		'''<para>Lunghezza 12. Formato n. Empty = 0.</para>
		'''<para>010-RICON-E</para>
		'''</summary>
		Public Property CompE() As String
			Get
				Return Me.GetFieldString(Me(dtIVA_055.CompEColumn), dtIVA_055.CompEColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dtIVA_055.CompEColumn), Value, dtIVA_055.CompEColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Importo riepilogo Quadro F
		'''<para>Lunghezza 12. Formato n. Empty = 0.</para>
		'''<para>010-RICON-F</para>
		'''</summary>
		Public Property CompF() As String
			Get
				Return Me.GetFieldString(Me(dtIVA_055.CompFColumn), dtIVA_055.CompFColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dtIVA_055.CompFColumn), Value, dtIVA_055.CompFColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Importo riepilogo Quadro F1
		'''<para>Lunghezza 12. Formato n. Empty = 0.</para>
		'''<para>010-RICON-F-S1</para>
		'''</summary>
		Public Property CompF_S1() As String
			Get
				Return Me.GetFieldString(Me(dtIVA_055.CompF_S1Column), dtIVA_055.CompF_S1Column.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dtIVA_055.CompF_S1Column), Value, dtIVA_055.CompF_S1Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Importo riepilogo Quadro F2
		'''<para>Lunghezza 12. Formato n. Empty = 0.</para>
		'''<para>010-RICON-F-S2</para>
		'''</summary>
		Public Property CompF_S2() As String
			Get
				Return Me.GetFieldString(Me(dtIVA_055.CompF_S2Column), dtIVA_055.CompF_S2Column.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dtIVA_055.CompF_S2Column), Value, dtIVA_055.CompF_S2Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Importo riepilogo Quadro F6
		'''<para>Lunghezza 12. Formato n. Empty = 0.</para>
		'''<para>010-RICON-F-S6</para>
		'''</summary>
		Public Property CompF_S6() As String
			Get
				Return Me.GetFieldString(Me(dtIVA_055.CompF_S6Column), dtIVA_055.CompF_S6Column.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dtIVA_055.CompF_S6Column), Value, dtIVA_055.CompF_S6Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Importo riepilogo Quadro J
		'''<para>Lunghezza 12. Formato n. Empty = 0.</para>
		'''<para>010-RICON-J</para>
		'''</summary>
		Public Property CompJ() As String
			Get
				Return Me.GetFieldString(Me(dtIVA_055.CompJColumn), dtIVA_055.CompJColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dtIVA_055.CompJColumn), Value, dtIVA_055.CompJColumn.ColumnName)
			End Set
		End Property

	End Class
#End Region

End Class
