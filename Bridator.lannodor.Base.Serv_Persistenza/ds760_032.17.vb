' Extends the _760_032Row row of ds760_032 with typed accessors over columns of table dt760_032,
' grouped as T2S, T2SB, T7, T8 and SezII, plus one Short column with a value check. Each getter
' reads the cell through the row indexer Me(column) and hands it, with the column name, to
' GetFieldlong or GetFieldShort on DataRowBase. Each setter hands the new value and the column
' name to SetField. Most columns come as a pair: a read/write property whose getter passes False
' as the flag, and a read-only overload taking bolNegative that passes the caller's flag through.
Option Strict Off
Option Explicit On
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_032
	Inherits DataSetBase
	
	Partial Public Class _760_032Row
		Inherits DataRowBase
		
		''' <summary>
		''' T2S_ImpDebito is declared here only in its flagged read-only form, with no setter or
		''' flag-free getter in this class.
		''' </summary>
		Public ReadOnly Property T2S_ImpDebito(ByVal bolNegative As Boolean) As Long
			Get
				' The column object is fetched twice from dt760_032, once to index the row and
				' once for its ColumnName, so both arguments always refer to the same column.
				Return GetFieldlong(Me(dt760_032.T2S_ImpDebitoColumn), dt760_032.T2S_ImpDebitoColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' This is the read/write form of T2SB_Deb, and its getter fixes the flag at False, so
		''' T2SB_Deb and T2SB_Deb(False) go through the same GetFieldlong call.
		''' </summary>
		Public Property T2SB_Deb() As Long
			Get
				Return GetFieldlong(Me(dt760_032.T2SB_DebColumn), dt760_032.T2SB_DebColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				' The setter passes the cell, the new Long value and the column name, the same
				' column-and-name shape the getter uses.
				SetField(Me(dt760_032.T2SB_DebColumn), Value, dt760_032.T2SB_DebColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' The two forms are told apart by parameter list: T2SB_Deb with no argument resolves to
		''' the read/write property above, and T2SB_Deb(flag) resolves to this read-only one, so the
		''' flagged form can't be assigned to.
		''' </summary>
		Public ReadOnly Property T2SB_Deb(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_032.T2SB_DebColumn), dt760_032.T2SB_DebColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' Rimb, Comp, Ecc and CredTra follow the same two-member shape as Deb, and only the column
		''' object changes between them.
		''' </summary>
		Public Property T2SB_Rimb() As Long
			Get
				Return GetFieldlong(Me(dt760_032.T2SB_RimbColumn), dt760_032.T2SB_RimbColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_032.T2SB_RimbColumn), Value, dt760_032.T2SB_RimbColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T2SB_Rimb(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_032.T2SB_RimbColumn), dt760_032.T2SB_RimbColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property T2SB_Comp() As Long
			Get
				Return GetFieldlong(Me(dt760_032.T2SB_CompColumn), dt760_032.T2SB_CompColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_032.T2SB_CompColumn), Value, dt760_032.T2SB_CompColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T2SB_Comp(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_032.T2SB_CompColumn), dt760_032.T2SB_CompColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property T2SB_Ecc() As Long
			Get
				Return GetFieldlong(Me(dt760_032.T2SB_EccColumn), dt760_032.T2SB_EccColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_032.T2SB_EccColumn), Value, dt760_032.T2SB_EccColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T2SB_Ecc(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_032.T2SB_EccColumn), dt760_032.T2SB_EccColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property T2SB_CredTra() As Long
			Get
				Return GetFieldlong(Me(dt760_032.T2SB_CredTraColumn), dt760_032.T2SB_CredTraColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_032.T2SB_CredTraColumn), Value, dt760_032.T2SB_CredTraColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T2SB_CredTra(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_032.T2SB_CredTraColumn), dt760_032.T2SB_CredTraColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' Only the T2SB group has a Cred column in this class, while the T7 and T8 groups stop at
		''' CredTra.
		''' </summary>
		Public Property T2SB_Cred() As Long
			Get
				Return GetFieldlong(Me(dt760_032.T2SB_CredColumn), dt760_032.T2SB_CredColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_032.T2SB_CredColumn), Value, dt760_032.T2SB_CredColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T2SB_Cred(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_032.T2SB_CredColumn), dt760_032.T2SB_CredColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' The T7 group repeats the T2SB layout for Deb, Rimb, Comp, Ecc and CredTra, each with its
		''' flag-free read/write property and its flagged read-only overload.
		''' </summary>
		Public Property T7_Deb() As Long
			Get
				Return GetFieldlong(Me(dt760_032.T7_DebColumn), dt760_032.T7_DebColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_032.T7_DebColumn), Value, dt760_032.T7_DebColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T7_Deb(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_032.T7_DebColumn), dt760_032.T7_DebColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property T7_Rimb() As Long
			Get
				Return GetFieldlong(Me(dt760_032.T7_RimbColumn), dt760_032.T7_RimbColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_032.T7_RimbColumn), Value, dt760_032.T7_RimbColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T7_Rimb(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_032.T7_RimbColumn), dt760_032.T7_RimbColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property T7_Comp() As Long
			Get
				Return GetFieldlong(Me(dt760_032.T7_CompColumn), dt760_032.T7_CompColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_032.T7_CompColumn), Value, dt760_032.T7_CompColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T7_Comp(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_032.T7_CompColumn), dt760_032.T7_CompColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property T7_Ecc() As Long
			Get
				Return GetFieldlong(Me(dt760_032.T7_EccColumn), dt760_032.T7_EccColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_032.T7_EccColumn), Value, dt760_032.T7_EccColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T7_Ecc(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_032.T7_EccColumn), dt760_032.T7_EccColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property T7_CredTra() As Long
			Get
				Return GetFieldlong(Me(dt760_032.T7_CredTraColumn), dt760_032.T7_CredTraColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_032.T7_CredTraColumn), Value, dt760_032.T7_CredTraColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T7_CredTra(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_032.T7_CredTraColumn), dt760_032.T7_CredTraColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' The T8 group mirrors T7 column for column, with the same five columns and the same pair
		''' of members for each.
		''' </summary>
		Public Property T8_Deb() As Long
			Get
				Return GetFieldlong(Me(dt760_032.T8_DebColumn), dt760_032.T8_DebColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_032.T8_DebColumn), Value, dt760_032.T8_DebColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T8_Deb(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_032.T8_DebColumn), dt760_032.T8_DebColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property T8_Rimb() As Long
			Get
				Return GetFieldlong(Me(dt760_032.T8_RimbColumn), dt760_032.T8_RimbColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_032.T8_RimbColumn), Value, dt760_032.T8_RimbColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T8_Rimb(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_032.T8_RimbColumn), dt760_032.T8_RimbColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property T8_Comp() As Long
			Get
				Return GetFieldlong(Me(dt760_032.T8_CompColumn), dt760_032.T8_CompColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_032.T8_CompColumn), Value, dt760_032.T8_CompColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T8_Comp(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_032.T8_CompColumn), dt760_032.T8_CompColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property T8_Ecc() As Long
			Get
				Return GetFieldlong(Me(dt760_032.T8_EccColumn), dt760_032.T8_EccColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_032.T8_EccColumn), Value, dt760_032.T8_EccColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T8_Ecc(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_032.T8_EccColumn), dt760_032.T8_EccColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property T8_CredTra() As Long
			Get
				Return GetFieldlong(Me(dt760_032.T8_CredTraColumn), dt760_032.T8_CredTraColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_032.T8_CredTraColumn), Value, dt760_032.T8_CredTraColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T8_CredTra(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_032.T8_CredTraColumn), dt760_032.T8_CredTraColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' The SezII fields use the same get, set and flagged-read pattern as the T2SB, T7 and
		''' T8 groups. Each writes through SetField with bridator own column name.
		''' </summary>
		Public Property SezII_EccCre() As Long
			Get
				Return GetFieldlong(Me(dt760_032.SezII_EccCreColumn), dt760_032.SezII_EccCreColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_032.SezII_EccCreColumn), Value, dt760_032.SezII_EccCreColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property SezII_EccCre(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_032.SezII_EccCreColumn), dt760_032.SezII_EccCreColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property SezII_Rimb() As Long
			Get
				Return GetFieldlong(Me(dt760_032.SezII_RimbColumn), dt760_032.SezII_RimbColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_032.SezII_RimbColumn), Value, dt760_032.SezII_RimbColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property SezII_Rimb(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_032.SezII_RimbColumn), dt760_032.SezII_RimbColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		
		''' <summary>
		''' UtiCreIrpeg differs from the Long columns in three ways: it is a Short, it is read
		''' through GetFieldShort with no flag argument, and its setter checks the value before
		''' writing.
		''' </summary>
		Public Property UtiCreIrpeg() As Short
			Get
				Return GetFieldShort(Me(dt760_032.UtiCreIrpegColumn), dt760_032.UtiCreIrpegColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				' The check is a substring search of Value.ToString within "0|1|2|3|4|5|6". Each
				' allowed entry is a single digit between pipes, so only 0 through 6 match. For
				' example, 3 gives "3", which is found, so it is written. 7 gives "7", which is
				' not found. 12 gives "12", which does not occur because a pipe separates 1 and 2.
				' -1 gives "-1", which is also not found.
				If Not "0|1|2|3|4|5|6".Contains(Value.ToString) Then
					' The message is built with String.Format, with the rejected number placed at
					' {0}. MsgBox shows a modal dialog, so the calling thread waits until the user
					' closes it.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna UtiCreIrpeg della tabella 760_032", Value.ToString))
					' On a rejected value the property returns without writing. The column
					' keeps bridator previous value, and the caller gets no exception or return
					' code, only the message box.
					Exit Property
				End If
				' This line is reached only for values 0 to 6, and the Short is stored through the
				' same SetField path as the Long columns.
				SetField(Me(dt760_032.UtiCreIrpegColumn), Value, dt760_032.UtiCreIrpegColumn.ColumnName)
			End Set
		End Property
		
		
	End Class
	
End Class
