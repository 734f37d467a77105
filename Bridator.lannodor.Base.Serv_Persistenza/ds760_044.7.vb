' Gives typed access to the cells of one row of a table reached through dt760_044. Each property
' reads or writes a single column, looking the column object up on that table every time. Every
' getter hands the raw cell value to a base helper: GetFieldlong for Long columns and
' GetFieldString for String columns. Every setter hands the current cell, the new value and the
' column name to SetField. Long columns are exposed twice: a read-write property that always
' passes False as the flag, and a read-only overload that lets the caller choose it.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class ds760_044
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	Partial Public Class _760_044Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		''' <summary>
		''' The parameterless form fixes the flag passed to GetFieldlong at False. Writes go through
		''' SetField and never assign through the indexer directly, so whatever SetField does with
		''' the old cell also runs on every assignment.
		''' </summary>
		Public Property VarAumVal20() As Long
			Get 
				' Me(column) is the DataRow indexer and returns the stored Object, which may be
				' DBNull. Turning that raw value into a Long is left entirely to GetFieldlong,
				' which also receives the column name.
				Return Me.GetFieldlong(Me(Me.dt760_044.VarAumVal20Column), _
				Me.dt760_044.VarAumVal20Column.ColumnName, False)
			End Get
			Set (ByVal Value As Long)
				' The first argument is the cell's current contents read through the indexer, not
				' the new value. The new value and the column name follow it.
				Me.SetField(Me(Me.dt760_044.VarAumVal20Column), Value, Me.dt760_044.VarAumVal20Column.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' VB chooses between the two VarAumVal20 properties by argument count. row.VarAumVal20
		''' resolves to the read-write form above, and row.VarAumVal20(True) resolves here. This
		''' overload has no setter, so a write must use the parameterless form.
		''' </summary>
		Public ReadOnly Property VarAumVal20(ByVal bolNegative As Boolean) As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.VarAumVal20Column), _
				Me.dt760_044.VarAumVal20Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' This is a String column. GetFieldString takes no flag, so code columns get one
		''' read-write property and no read-only overload.
		''' </summary>
		Public Property VarAumCod21() As String
			Get 
				' The raw cell, DBNull included, is passed unchanged to GetFieldString, which
				' decides what string comes back.
				Return Me.GetFieldString(Me(Me.dt760_044.VarAumCod21Column), _
				Me.dt760_044.VarAumCod21Column.ColumnName)
			End Get
			Set (ByVal Value As String)
				Me.SetField(Me(Me.dt760_044.VarAumCod21Column), Value, Me.dt760_044.VarAumCod21Column.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' The column pair follows the same pattern as VarAumVal20. A write here never touches
		''' VarAumCod21, so a caller that updates a code together with its amount must set both.
		''' </summary>
		Public Property VarAumVal21() As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.VarAumVal21Column), _
				Me.dt760_044.VarAumVal21Column.ColumnName, False)
			End Get
			Set (ByVal Value As Long)
				Me.SetField(Me(Me.dt760_044.VarAumVal21Column), Value, Me.dt760_044.VarAumVal21Column.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Same column as the property above, read with a caller-chosen flag. With False it passes
		''' exactly what the parameterless getter passes.
		''' </summary>
		Public ReadOnly Property VarAumVal21(ByVal bolNegative As Boolean) As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.VarAumVal21Column), _
				Me.dt760_044.VarAumVal21Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' The String column is read and written through the same helpers as VarAumCod21.
		''' </summary>
		Public Property VarAumCod22() As String
			Get 
				Return Me.GetFieldString(Me(Me.dt760_044.VarAumCod22Column), _
				Me.dt760_044.VarAumCod22Column.ColumnName)
			End Get
			Set (ByVal Value As String)
				Me.SetField(Me(Me.dt760_044.VarAumCod22Column), Value, Me.dt760_044.VarAumCod22Column.ColumnName)
			End Set
		End Property
		
		Public Property VarAumVal22() As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.VarAumVal22Column), _
				Me.dt760_044.VarAumVal22Column.ColumnName, False)
			End Get
			Set (ByVal Value As Long)
				Me.SetField(Me(Me.dt760_044.VarAumVal22Column), Value, Me.dt760_044.VarAumVal22Column.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' The flag goes straight through to GetFieldlong. This property does not test or transform
		''' it.
		''' </summary>
		Public ReadOnly Property VarAumVal22(ByVal bolNegative As Boolean) As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.VarAumVal22Column), _
				Me.dt760_044.VarAumVal22Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property VarAumCod23() As String
			Get 
				Return Me.GetFieldString(Me(Me.dt760_044.VarAumCod23Column), _
				Me.dt760_044.VarAumCod23Column.ColumnName)
			End Get
			Set (ByVal Value As String)
				Me.SetField(Me(Me.dt760_044.VarAumCod23Column), Value, Me.dt760_044.VarAumCod23Column.ColumnName)
			End Set
		End Property
		
		Public Property VarAumVal23() As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.VarAumVal23Column), _
				Me.dt760_044.VarAumVal23Column.ColumnName, False)
			End Get
			Set (ByVal Value As Long)
				Me.SetField(Me(Me.dt760_044.VarAumVal23Column), Value, Me.dt760_044.VarAumVal23Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property VarAumVal23(ByVal bolNegative As Boolean) As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.VarAumVal23Column), _
				Me.dt760_044.VarAumVal23Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' The code and amount pair works the same way as the earlier pairs, each cell being read
		''' and written on its own.
		''' </summary>
		Public Property VarAumCod25() As String
			Get 
				Return Me.GetFieldString(Me(Me.dt760_044.VarAumCod25Column), _
				Me.dt760_044.VarAumCod25Column.ColumnName)
			End Get
			Set (ByVal Value As String)
				Me.SetField(Me(Me.dt760_044.VarAumCod25Column), Value, Me.dt760_044.VarAumCod25Column.ColumnName)
			End Set
		End Property
		
		Public Property VarAumVal25() As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.VarAumVal25Column), _
				Me.dt760_044.VarAumVal25Column.ColumnName, False)
			End Get
			Set (ByVal Value As Long)
				Me.SetField(Me(Me.dt760_044.VarAumVal25Column), Value, Me.dt760_044.VarAumVal25Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property VarAumVal25(ByVal bolNegative As Boolean) As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.VarAumVal25Column), _
				Me.dt760_044.VarAumVal25Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property VarAumCod26() As String
			Get 
				Return Me.GetFieldString(Me(Me.dt760_044.VarAumCod26Column), _
				Me.dt760_044.VarAumCod26Column.ColumnName)
			End Get
			Set (ByVal Value As String)
				Me.SetField(Me(Me.dt760_044.VarAumCod26Column), Value, Me.dt760_044.VarAumCod26Column.ColumnName)
			End Set
		End Property
		
		Public Property VarAumVal26() As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.VarAumVal26Column), _
				Me.dt760_044.VarAumVal26Column.ColumnName, False)
			End Get
			Set (ByVal Value As Long)
				Me.SetField(Me(Me.dt760_044.VarAumVal26Column), Value, Me.dt760_044.VarAumVal26Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property VarAumVal26(ByVal bolNegative As Boolean) As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.VarAumVal26Column), _
				Me.dt760_044.VarAumVal26Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' This String property stands alone. No Long property in this class is paired with it.
		''' </summary>
		Public Property VarAumCod99() As String
			Get 
				Return Me.GetFieldString(Me(Me.dt760_044.VarAumCod99Column), _
				Me.dt760_044.VarAumCod99Column.ColumnName)
			End Get
			Set (ByVal Value As String)
				Me.SetField(Me(Me.dt760_044.VarAumCod99Column), Value, Me.dt760_044.VarAumCod99Column.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' The Long column uses the usual pair of properties. Writing it changes nothing in
		''' TotAltriCompPos or TotCompPos.
		''' </summary>
		Public Property AltriCompPosDivSucc() As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.AltriCompPosDivSuccColumn), _
				Me.dt760_044.AltriCompPosDivSuccColumn.ColumnName, False)
			End Get
			Set (ByVal Value As Long)
				Me.SetField(Me(Me.dt760_044.AltriCompPosDivSuccColumn), Value, Me.dt760_044.AltriCompPosDivSuccColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property AltriCompPosDivSucc(ByVal bolNegative As Boolean) As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.AltriCompPosDivSuccColumn), _
				Me.dt760_044.AltriCompPosDivSuccColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' This is a stored column, not a value derived from AltriCompPosDivSucc. Its getter reads
		''' only its own cell, so it returns whatever was last written here or loaded into the row.
		''' </summary>
		Public Property TotAltriCompPos() As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.TotAltriCompPosColumn), _
				Me.dt760_044.TotAltriCompPosColumn.ColumnName, False)
			End Get
			Set (ByVal Value As Long)
				Me.SetField(Me(Me.dt760_044.TotAltriCompPosColumn), Value, Me.dt760_044.TotAltriCompPosColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property TotAltriCompPos(ByVal bolNegative As Boolean) As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.TotAltriCompPosColumn), _
				Me.dt760_044.TotAltriCompPosColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' TotCompPos is likewise a stored column with bridator own setter. Nothing in this row
		''' keeps it in step with TotAltriCompPos or the other amounts.
		''' </summary>
		Public Property TotCompPos() As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.TotCompPosColumn), _
				Me.dt760_044.TotCompPosColumn.ColumnName, False)
			End Get
			Set (ByVal Value As Long)
				Me.SetField(Me(Me.dt760_044.TotCompPosColumn), Value, Me.dt760_044.TotCompPosColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' The read-only overload reads the same stored total as TotCompPos(), with the flag set by
		''' the caller.
		''' </summary>
		Public ReadOnly Property TotCompPos(ByVal bolNegative As Boolean) As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.TotCompPosColumn), _
				Me.dt760_044.TotCompPosColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Each EsistInizialiArt column is independent storage. Their getters read only their own
		''' cell and do not consult each other or the total.
		''' </summary>
		Public Property EsistInizialiArt92() As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.EsistInizialiArt92Column), _
				Me.dt760_044.EsistInizialiArt92Column.ColumnName, False)
			End Get
			Set (ByVal Value As Long)
				Me.SetField(Me(Me.dt760_044.EsistInizialiArt92Column), Value, Me.dt760_044.EsistInizialiArt92Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property EsistInizialiArt92(ByVal bolNegative As Boolean) As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.EsistInizialiArt92Column), _
				Me.dt760_044.EsistInizialiArt92Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' The same pattern as EsistInizialiArt92, applied to its own column.
		''' </summary>
		Public Property EsistInizialiArt93() As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.EsistInizialiArt93Column), _
				Me.dt760_044.EsistInizialiArt93Column.ColumnName, False)
			End Get
			Set (ByVal Value As Long)
				Me.SetField(Me(Me.dt760_044.EsistInizialiArt93Column), Value, Me.dt760_044.EsistInizialiArt93Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property EsistInizialiArt93(ByVal bolNegative As Boolean) As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.EsistInizialiArt93Column), _
				Me.dt760_044.EsistInizialiArt93Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' This is the last of the three parts described on TotEsistIniziali. Its setter updates
		''' only this cell.
		''' </summary>
		Public Property EsistInizialiArt94() As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.EsistInizialiArt94Column), _
				Me.dt760_044.EsistInizialiArt94Column.ColumnName, False)
			End Get
			Set (ByVal Value As Long)
				Me.SetField(Me(Me.dt760_044.EsistInizialiArt94Column), Value, Me.dt760_044.EsistInizialiArt94Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property EsistInizialiArt94(ByVal bolNegative As Boolean) As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.EsistInizialiArt94Column), _
				Me.dt760_044.EsistInizialiArt94Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' TotEsistIniziali is bridator own column, not a computed sum. Setting EsistInizialiArt92,
		''' EsistInizialiArt93 or EsistInizialiArt94 never changes it. Whoever writes the parts
		''' must also write the total, or the row will hold a total that disagrees with them.
		''' </summary>
		Public Property TotEsistIniziali() As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.TotEsistInizialiColumn), _
				Me.dt760_044.TotEsistInizialiColumn.ColumnName, False)
			End Get
			Set (ByVal Value As Long)
				Me.SetField(Me(Me.dt760_044.TotEsistInizialiColumn), Value, Me.dt760_044.TotEsistInizialiColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' The read-only overload of the stored total. The flag goes to GetFieldlong exactly as for
		''' the part columns.
		''' </summary>
		Public ReadOnly Property TotEsistIniziali(ByVal bolNegative As Boolean) As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.TotEsistInizialiColumn), _
				Me.dt760_044.TotEsistInizialiColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' The Long column uses the standard pair of properties. Nothing in this class relates it
		''' to the totals above.
		''' </summary>
		Public Property CostiMatPrime() As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.CostiMatPrimeColumn), _
				Me.dt760_044.CostiMatPrimeColumn.ColumnName, False)
			End Get
			Set (ByVal Value As Long)
				Me.SetField(Me(Me.dt760_044.CostiMatPrimeColumn), Value, Me.dt760_044.CostiMatPrimeColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property CostiMatPrime(ByVal bolNegative As Boolean) As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.CostiMatPrimeColumn), _
				Me.dt760_044.CostiMatPrimeColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' The last column exposed here follows the same pattern. Its getter passes False, and the
		''' overload below forwards the caller's flag.
		''' </summary>
		Public Property CostiAggFisso() As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.CostiAggFissoColumn), _
				Me.dt760_044.CostiAggFissoColumn.ColumnName, False)
			End Get
			Set (ByVal Value As Long)
				Me.SetField(Me(Me.dt760_044.CostiAggFissoColumn), Value, Me.dt760_044.CostiAggFissoColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' The column object is looked up on dt760_044 again on each read, just as in every other
		''' accessor.
		''' </summary>
		Public ReadOnly Property CostiAggFisso(ByVal bolNegative As Boolean) As Long
			Get 
				Return Me.GetFieldlong(Me(Me.dt760_044.CostiAggFissoColumn), _
				Me.dt760_044.CostiAggFissoColumn.ColumnName, bolNegative)
			End Get
		End Property
		
	End Class
	
End Class
