' Extends the typed row for table 760_029 of the ds760_Obbligatori dataset with one strongly typed
' accessor per column. Each getter reads the row's cell through the matching column object on
' dt760_029 and hands the cell, the column name and a Boolean flag to the inherited GetFieldlong.
' Each setter passes the cell, the new value and the column name to the inherited SetField. Every
' Long column has a read-write property that always passes False as the flag, plus a read-only
' overload that forwards the caller's flag, while the Int16 column N4Con_Ires is read through
' GetFieldShort and filters values before any write.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_029Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

		Public Property N1DaRH8c1_Ires() As Long
		    Get
	            ' Me(column) looks up the cell by its DataColumn object rather than by name; the
	            ' name is passed again only as a separate argument for GetFieldlong, and the fixed
	            ' False selects the default reading.
	            Return GetFieldlong(Me(dt760_029.N1DaRH8c1_IresColumn), dt760_029.N1DaRH8c1_IresColumn.ColumnName, False)
		    End Get
		    Set(ByVal Value As Long)
	            ' The setter applies no range, sign or zero check of its own, so whatever rule
	            ' governs the stored Long is decided inside SetField, not here.
	            SetField(Me(dt760_029.N1DaRH8c1_IresColumn), Value, dt760_029.N1DaRH8c1_IresColumn.ColumnName)
		    End Set
		End Property

		''' <summary>
		''' This overload differs from the plain property only by bridator Boolean argument. Calling it
		''' with False returns the same value as the plain getter.
		''' </summary>
		Public ReadOnly Property N1DaRH8c1_Ires(ByVal bolNegative As Boolean) As Long
		    Get
		        ' The flag reaches GetFieldlong unchanged; whatever it alters in the result is
		        ' decided there, not in this row.
		        Return GetFieldlong(Me(dt760_029.N1DaRH8c1_IresColumn), dt760_029.N1DaRH8c1_IresColumn.ColumnName, bolNegative)
		    End Get
		End Property
		Public Property N1DivSuccMan_Ires() As Long
		    Get
	            Return GetFieldlong(Me(dt760_029.N1DivSuccMan_IresColumn), dt760_029.N1DivSuccMan_IresColumn.ColumnName, False)
		    End Get
		    Set(ByVal Value As Long)
	            SetField(Me(dt760_029.N1DivSuccMan_IresColumn), Value, dt760_029.N1DivSuccMan_IresColumn.ColumnName)
		    End Set
		End Property

		''' <summary>
		''' Each read-only overload shares its name with the read-write property, and Visual Basic
		''' picks between them by argument count, so N1DivSuccMan_Ires with no argument still
		''' resolves to the settable form.
		''' </summary>
		Public ReadOnly Property N1DivSuccMan_Ires(ByVal bolNegative As Boolean) As Long
		    Get
		        Return GetFieldlong(Me(dt760_029.N1DivSuccMan_IresColumn), dt760_029.N1DivSuccMan_IresColumn.ColumnName, bolNegative)
		    End Get
		End Property
		Public Property N1DivSucc_Ires() As Long
		    Get
	            Return GetFieldlong(Me(dt760_029.N1DivSucc_IresColumn), dt760_029.N1DivSucc_IresColumn.ColumnName, False)
		    End Get
		    Set(ByVal Value As Long)
	            SetField(Me(dt760_029.N1DivSucc_IresColumn), Value, dt760_029.N1DivSucc_IresColumn.ColumnName)
		    End Set
		End Property

		Public ReadOnly Property N1DivSucc_Ires(ByVal bolNegative As Boolean) As Long
		    Get
		        Return GetFieldlong(Me(dt760_029.N1DivSucc_IresColumn), dt760_029.N1DivSucc_IresColumn.ColumnName, bolNegative)
		    End Get
		End Property
		Public Property N1Legge112Man_Ires() As Long
		    Get
	            ' N1Legge112Man_Ires and N1Legge112_Ires map to two distinct columns; nothing in
	            ' this row copies or reconciles one into the other when either is set.
	            Return GetFieldlong(Me(dt760_029.N1Legge112Man_IresColumn), dt760_029.N1Legge112Man_IresColumn.ColumnName, False)
		    End Get
		    Set(ByVal Value As Long)
	            SetField(Me(dt760_029.N1Legge112Man_IresColumn), Value, dt760_029.N1Legge112Man_IresColumn.ColumnName)
		    End Set
		End Property

		Public ReadOnly Property N1Legge112Man_Ires(ByVal bolNegative As Boolean) As Long
		    Get
		        Return GetFieldlong(Me(dt760_029.N1Legge112Man_IresColumn), dt760_029.N1Legge112Man_IresColumn.ColumnName, bolNegative)
		    End Get
		End Property
		Public Property N1Legge112_Ires() As Long
		    Get
	            Return GetFieldlong(Me(dt760_029.N1Legge112_IresColumn), dt760_029.N1Legge112_IresColumn.ColumnName, False)
		    End Get
		    Set(ByVal Value As Long)
	            SetField(Me(dt760_029.N1Legge112_IresColumn), Value, dt760_029.N1Legge112_IresColumn.ColumnName)
		    End Set
		End Property

		Public ReadOnly Property N1Legge112_Ires(ByVal bolNegative As Boolean) As Long
		    Get
		        Return GetFieldlong(Me(dt760_029.N1Legge112_IresColumn), dt760_029.N1Legge112_IresColumn.ColumnName, bolNegative)
		    End Get
		End Property
		Public Property N1Lib_Ires() As Long
		    Get
	            Return GetFieldlong(Me(dt760_029.N1Lib_IresColumn), dt760_029.N1Lib_IresColumn.ColumnName, False)
		    End Get
		    Set(ByVal Value As Long)
	            SetField(Me(dt760_029.N1Lib_IresColumn), Value, dt760_029.N1Lib_IresColumn.ColumnName)
		    End Set
		End Property

		Public ReadOnly Property N1Lib_Ires(ByVal bolNegative As Boolean) As Long
		    Get
		        Return GetFieldlong(Me(dt760_029.N1Lib_IresColumn), dt760_029.N1Lib_IresColumn.ColumnName, bolNegative)
		    End Get
		End Property
		''' <summary>
		''' N1_Ires is stored and read like the detail fields above it; nothing here derives it from
		''' them or refreshes it when they change, so any agreement between them has to be kept by
		''' the code that sets them.
		''' </summary>
		Public Property N1_Ires() As Long
		    Get
	            Return GetFieldlong(Me(dt760_029.N1_IresColumn), dt760_029.N1_IresColumn.ColumnName, False)
		    End Get
		    Set(ByVal Value As Long)
	            SetField(Me(dt760_029.N1_IresColumn), Value, dt760_029.N1_IresColumn.ColumnName)
		    End Set
		End Property

		Public ReadOnly Property N1_Ires(ByVal bolNegative As Boolean) As Long
		    Get
		        Return GetFieldlong(Me(dt760_029.N1_IresColumn), dt760_029.N1_IresColumn.ColumnName, bolNegative)
		    End Get
		End Property
		Public Property N2DaRF66_Ires() As Long
		    Get
	            Return GetFieldlong(Me(dt760_029.N2DaRF66_IresColumn), dt760_029.N2DaRF66_IresColumn.ColumnName, False)
		    End Get
		    Set(ByVal Value As Long)
	            SetField(Me(dt760_029.N2DaRF66_IresColumn), Value, dt760_029.N2DaRF66_IresColumn.ColumnName)
		    End Set
		End Property

		Public ReadOnly Property N2DaRF66_Ires(ByVal bolNegative As Boolean) As Long
		    Get
		        Return GetFieldlong(Me(dt760_029.N2DaRF66_IresColumn), dt760_029.N2DaRF66_IresColumn.ColumnName, bolNegative)
		    End Get
		End Property
		Public Property N2DaRF_Ires() As Long
		    Get
	            Return GetFieldlong(Me(dt760_029.N2DaRF_IresColumn), dt760_029.N2DaRF_IresColumn.ColumnName, False)
		    End Get
		    Set(ByVal Value As Long)
	            SetField(Me(dt760_029.N2DaRF_IresColumn), Value, dt760_029.N2DaRF_IresColumn.ColumnName)
		    End Set
		End Property

		Public ReadOnly Property N2DaRF_Ires(ByVal bolNegative As Boolean) As Long
		    Get
		        Return GetFieldlong(Me(dt760_029.N2DaRF_IresColumn), dt760_029.N2DaRF_IresColumn.ColumnName, bolNegative)
		    End Get
		End Property
		Public Property N2DaRJ_Ires() As Long
		    Get
	            Return GetFieldlong(Me(dt760_029.N2DaRJ_IresColumn), dt760_029.N2DaRJ_IresColumn.ColumnName, False)
		    End Get
		    Set(ByVal Value As Long)
	            SetField(Me(dt760_029.N2DaRJ_IresColumn), Value, dt760_029.N2DaRJ_IresColumn.ColumnName)
		    End Set
		End Property

		Public ReadOnly Property N2DaRJ_Ires(ByVal bolNegative As Boolean) As Long
		    Get
		        Return GetFieldlong(Me(dt760_029.N2DaRJ_IresColumn), dt760_029.N2DaRJ_IresColumn.ColumnName, bolNegative)
		    End Get
		End Property
		''' <summary>
		''' As with N1_Ires, N2_Ires is an independent stored column with no computation from the N2
		''' fields before it.
		''' </summary>
		Public Property N2_Ires() As Long
		    Get
	            Return GetFieldlong(Me(dt760_029.N2_IresColumn), dt760_029.N2_IresColumn.ColumnName, False)
		    End Get
		    Set(ByVal Value As Long)
	            SetField(Me(dt760_029.N2_IresColumn), Value, dt760_029.N2_IresColumn.ColumnName)
		    End Set
		End Property

		Public ReadOnly Property N2_Ires(ByVal bolNegative As Boolean) As Long
		    Get
		        Return GetFieldlong(Me(dt760_029.N2_IresColumn), dt760_029.N2_IresColumn.ColumnName, bolNegative)
		    End Get
		End Property
		Public Property N3Limit_Ires() As Long
		    Get
	            Return GetFieldlong(Me(dt760_029.N3Limit_IresColumn), dt760_029.N3Limit_IresColumn.ColumnName, False)
		    End Get
		    Set(ByVal Value As Long)
	            SetField(Me(dt760_029.N3Limit_IresColumn), Value, dt760_029.N3Limit_IresColumn.ColumnName)
		    End Set
		End Property

		Public ReadOnly Property N3Limit_Ires(ByVal bolNegative As Boolean) As Long
		    Get
		        Return GetFieldlong(Me(dt760_029.N3Limit_IresColumn), dt760_029.N3Limit_IresColumn.ColumnName, bolNegative)
		    End Get
		End Property
		Public Property N3ImpEst_Ires() As Long
		    Get
	            Return GetFieldlong(Me(dt760_029.N3ImpEst_IresColumn), dt760_029.N3ImpEst_IresColumn.ColumnName, False)
		    End Get
		    Set(ByVal Value As Long)
	            SetField(Me(dt760_029.N3ImpEst_IresColumn), Value, dt760_029.N3ImpEst_IresColumn.ColumnName)
		    End Set
		End Property

		Public ReadOnly Property N3ImpEst_Ires(ByVal bolNegative As Boolean) As Long
		    Get
		        Return GetFieldlong(Me(dt760_029.N3ImpEst_IresColumn), dt760_029.N3ImpEst_IresColumn.ColumnName, bolNegative)
		    End Get
		End Property
		''' <summary>
		''' N3_Ires is likewise stored directly; N3Limit_Ires and N3ImpEst_Ires put no bound on it
		''' in this code.
		''' </summary>
		Public Property N3_Ires() As Long
		    Get
	            Return GetFieldlong(Me(dt760_029.N3_IresColumn), dt760_029.N3_IresColumn.ColumnName, False)
		    End Get
		    Set(ByVal Value As Long)
	            SetField(Me(dt760_029.N3_IresColumn), Value, dt760_029.N3_IresColumn.ColumnName)
		    End Set
		End Property

		Public ReadOnly Property N3_Ires(ByVal bolNegative As Boolean) As Long
		    Get
		        Return GetFieldlong(Me(dt760_029.N3_IresColumn), dt760_029.N3_IresColumn.ColumnName, bolNegative)
		    End Get
		End Property
		''' <summary>
		''' N4DaRF60_Ires and N4DaRF72_Ires follow the same Long pattern; only N4Con_Ires below
		''' departs from it.
		''' </summary>
		Public Property N4DaRF60_Ires() As Long
		    Get
	            Return GetFieldlong(Me(dt760_029.N4DaRF60_IresColumn), dt760_029.N4DaRF60_IresColumn.ColumnName, False)
		    End Get
		    Set(ByVal Value As Long)
	            SetField(Me(dt760_029.N4DaRF60_IresColumn), Value, dt760_029.N4DaRF60_IresColumn.ColumnName)
		    End Set
		End Property

		Public ReadOnly Property N4DaRF60_Ires(ByVal bolNegative As Boolean) As Long
		    Get
		        Return GetFieldlong(Me(dt760_029.N4DaRF60_IresColumn), dt760_029.N4DaRF60_IresColumn.ColumnName, bolNegative)
		    End Get
		End Property
		Public Property N4DaRF72_Ires() As Long
		    Get
	            Return GetFieldlong(Me(dt760_029.N4DaRF72_IresColumn), dt760_029.N4DaRF72_IresColumn.ColumnName, False)
		    End Get
		    Set(ByVal Value As Long)
	            SetField(Me(dt760_029.N4DaRF72_IresColumn), Value, dt760_029.N4DaRF72_IresColumn.ColumnName)
		    End Set
		End Property

		Public ReadOnly Property N4DaRF72_Ires(ByVal bolNegative As Boolean) As Long
		    Get
		        Return GetFieldlong(Me(dt760_029.N4DaRF72_IresColumn), dt760_029.N4DaRF72_IresColumn.ColumnName, bolNegative)
		    End Get
		End Property
		''' <summary>
		''' N4Con_Ires is Int16 and, unlike every Long column here, has no overload taking a Boolean
		''' flag, because its getter calls GetFieldShort, which takes only the cell and the column
		''' name.
		''' </summary>
		Public Property N4Con_Ires() As Int16
		    Get
	            Return GetFieldShort(Me(dt760_029.N4Con_IresColumn), dt760_029.N4Con_IresColumn.ColumnName)
		    End Get
		    Set(ByVal Value As Int16)
		        ' Membership is tested as a substring of the literal, so for example 0 gives "0"
		        ' and 1 gives "1", both found and written, while 2 gives "2", 10 gives "10" and -1
		        ' gives "-1", none of which occur in "0|1", so all three are rejected.
		        If "0|1".Contains(Value.ToString) = False Then
                    ' On rejection a modal OkOnly message box names the value and the column, then
                    ' the setter returns normally without raising an exception and without calling
                    ' SetField, so the cell keeps its previous value and the caller gets no signal
                    ' that the write was skipped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N4Con_Ires della tabella 760_029", Value.ToString), MsgBoxStyle.OkOnly, Nothing)
		        Else
                    ' Only the two accepted values reach SetField, which keeps this column limited
                    ' to what the associated combo accepts.
                    SetField(Me(dt760_029.N4Con_IresColumn), Value, dt760_029.N4Con_IresColumn.ColumnName)
		        End If
		    End Set
		End Property
		''' <summary>
		''' This amount is stored on bridator own. Nothing in this row ties it to N4Con_Ires or limits it
		''' by any other field.
		''' </summary>
		Public Property N4DiCui_Ires() As Long
		    Get
	            Return GetFieldlong(Me(dt760_029.N4DiCui_IresColumn), dt760_029.N4DiCui_IresColumn.ColumnName, False)
		    End Get
		    Set(ByVal Value As Long)
	            ' As the summary above notes, the value goes straight to SetField with no
	            ' comparison against N4Con_Ires or any other column of the row.
	            SetField(Me(dt760_029.N4DiCui_IresColumn), Value, dt760_029.N4DiCui_IresColumn.ColumnName)
		    End Set
		End Property

		Public ReadOnly Property N4DiCui_Ires(ByVal bolNegative As Boolean) As Long
		    Get
		        ' The final overload forwards the caller's flag exactly as the other Long
		        ' overloads do, so N4DiCui_Ires(False) and the plain getter make the same
		        ' GetFieldlong call.
		        Return GetFieldlong(Me(dt760_029.N4DiCui_IresColumn), dt760_029.N4DiCui_IresColumn.ColumnName, bolNegative)
		    End Get
		End Property
    End Class


End Class
