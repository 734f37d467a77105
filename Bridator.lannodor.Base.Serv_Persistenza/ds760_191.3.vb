' Typed access to the columns of the table reached through dt760_191, inside a dataset class
' derived from DataSetBase. Each property of the row class reads its cell through one of the base
' helpers GetFieldlong, GetFieldShort or GetFieldString, and writes it through SetField. Every
' call passes both the cell value, taken from the row indexer, and the column name. Each Long
' column also has a read-only overload that takes bolNegative and passes it on to GetFieldlong.
' The four Periodo and Perc setters check the new value against a fixed list of digits before
' calling SetField, and every other setter writes without a check.
Partial Public Class ds760_191
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "DataRow"
	Partial Public Class _760_191Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

		''' <summary>
		''' The getter and setter use the base-row helpers instead of returning or assigning
		''' Me(column) directly, so GetFieldlong and SetField decide how a null or empty cell is
		''' handled.
		''' </summary>
		Public Property S500Detraz() As Long
			Get
                Return GetFieldlong(Me(dt760_191.S500DetrazColumn), dt760_191.S500DetrazColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me(dt760_191.S500DetrazColumn), Value, dt760_191.S500DetrazColumn.ColumnName)
			End Set
        End Property
        'Tipizzata 3N con segno'
        Public ReadOnly Property S500Detraz(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload reads the same column as the parameterless S500Detraz and passes
                ' bolNegative to GetFieldlong as a third argument. It has no setter, so writes to
                ' this column go through the parameterless property.
                Return GetFieldlong(Me(dt760_191.S500DetrazColumn), dt760_191.S500DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

		''' <summary>
		''' Short columns use GetFieldShort. Their setter has no value check, so zero, negatives and
		''' any other Short go to SetField unchanged.
		''' </summary>
		Public Property S500RateAnn() As Short
			Get
                Return GetFieldShort(Me(dt760_191.S500RateAnnColumn), dt760_191.S500RateAnnColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
                Me.SetField(Me(dt760_191.S500RateAnnColumn), Value, dt760_191.S500RateAnnColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Same unchecked Short pattern as S500RateAnn, on its own column.
		''' </summary>
		Public Property S500RataN() As Short
			Get
                Return GetFieldShort(Me(dt760_191.S500RataNColumn), dt760_191.S500RataNColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
                Me.SetField(Me(dt760_191.S500RataNColumn), Value, dt760_191.S500RataNColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Long column written without a check; the bolNegative overload below is the only other
		''' way this file reads it.
		''' </summary>
		Public Property S500ImpRata() As Long
			Get
                Return GetFieldlong(Me(dt760_191.S500ImpRataColumn), dt760_191.S500ImpRataColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me(dt760_191.S500ImpRataColumn), Value, dt760_191.S500ImpRataColumn.ColumnName)
			End Set
        End Property
        'Tipizzata 3N con segno'
        Public ReadOnly Property S500ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_191.S500ImpRataColumn), dt760_191.S500ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

		''' <summary>
		''' The Anno columns are typed String and read through GetFieldString. The setter checks
		''' neither length nor content before SetField.
		''' </summary>
		Public Property S501Anno() As String
			Get
                Return GetFieldString(Me(dt760_191.S501AnnoColumn), dt760_191.S501AnnoColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
                Me.SetField(Me(dt760_191.S501AnnoColumn), Value, dt760_191.S501AnnoColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Only the setter is guarded. The getter returns whatever the cell already holds,
		''' including a value written to the row by some other route that skips this property.
		''' </summary>
		Public Property S501Periodo() As Short
			Get
                Return GetFieldShort(Me(dt760_191.S501PeriodoColumn), dt760_191.S501PeriodoColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)

                'check della tabella 760_191 relativamente alla colonna S501Periodo, associata al combo B1
                If Not "0|2|3|5|6|7".Contains(Value.ToString) Then
                    ' This branch runs when Value.ToString is not a substring of "0|2|3|5|6|7".
                    ' The bars keep the digits apart, so only the single digits listed can match.
                    ' For example, 5 gives "5" and is stored, 4 gives "4" and lands here, 23 gives
                    ' "23", which the text does not contain, and -2 gives "-2", which is also
                    ' rejected.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S501Periodo della tabella 760_191", Value.ToString))
                Else
                    ' Only an accepted value reaches SetField. A rejected one shows a modal
                    ' message box, raises no exception and leaves the column with bridator previous
                    ' value.
                    Me.SetField(Me(dt760_191.S501PeriodoColumn), Value, dt760_191.S501PeriodoColumn.ColumnName)
                End If

			End Set
		End Property

		''' <summary>
		''' Long column with a plain getter and setter, plus a read-only bolNegative overload.
		''' S501SpesaMan and S501Detraz follow the same shape.
		''' </summary>
		Public Property S501TotSpesa() As Long
			Get
                Return GetFieldlong(Me(dt760_191.S501TotSpesaColumn), dt760_191.S501TotSpesaColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me(dt760_191.S501TotSpesaColumn), Value, dt760_191.S501TotSpesaColumn.ColumnName)
			End Set
        End Property
        'Tipizzata 3N con segno'
        Public ReadOnly Property S501TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_191.S501TotSpesaColumn), dt760_191.S501TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as S501TotSpesa, on the SpesaMan column.
        ''' </summary>
        Public Property S501SpesaMan() As Long
            Get
                Return GetFieldlong(Me(dt760_191.S501SpesaManColumn), dt760_191.S501SpesaManColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_191.S501SpesaManColumn), Value, dt760_191.S501SpesaManColumn.ColumnName)
            End Set
        End Property
        'Tipizzata 3N con segno'
        Public ReadOnly Property S501SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                ' Passes bolNegative to GetFieldlong for the same column the parameterless
                ' property reads.
                Return GetFieldlong(Me(dt760_191.S501SpesaManColumn), dt760_191.S501SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property

		''' <summary>
		''' Like S501Periodo, the getter does not check the value, and only the setter tests it
		''' against the list.
		''' </summary>
		Public Property S501Perc() As Short
			Get
                Return GetFieldShort(Me(dt760_191.S501PercColumn), dt760_191.S501PercColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)

                'check della tabella 760_191 relativamente alla colonna S501Perc, associata al combo B2
                If Not "0|2|3|4|5".Contains(Value.ToString) Then
                    ' S501Perc accepts 0, 2, 3, 4 and 5, a list separate from the one for
                    ' S501Periodo. Each column keeps bridator own list, so a change to one list does
                    ' not reach the others.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S501Perc della tabella 760_191", Value.ToString))
                Else
                    ' This line runs only for 0, 2, 3, 4 or 5. For example, 4 is stored here but
                    ' would be rejected by S501Periodo, while 6 and 7 pass S501Periodo but are
                    ' rejected here.
                    Me.SetField(Me(dt760_191.S501PercColumn), Value, dt760_191.S501PercColumn.ColumnName)
                End If

			End Set
		End Property

		''' <summary>
		''' Same Long pattern as S500Detraz, applied to the S501 column.
		''' </summary>
		Public Property S501Detraz() As Long
			Get
                Return GetFieldlong(Me(dt760_191.S501DetrazColumn), dt760_191.S501DetrazColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me(dt760_191.S501DetrazColumn), Value, dt760_191.S501DetrazColumn.ColumnName)
			End Set
        End Property
        'Tipizzata 3N con segno
        Public ReadOnly Property S501Detraz(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload has no setter, so a value read with bolNegative can only be written
                ' back through the parameterless property.
                Return GetFieldlong(Me(dt760_191.S501DetrazColumn), dt760_191.S501DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

		''' <summary>
		''' Unchecked Short column, like S500RateAnn.
		''' </summary>
		Public Property S501RateAnn() As Short
			Get
                Return GetFieldShort(Me(dt760_191.S501RateAnnColumn), dt760_191.S501RateAnnColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
                Me.SetField(Me(dt760_191.S501RateAnnColumn), Value, dt760_191.S501RateAnnColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Unchecked Short column, like S500RataN.
		''' </summary>
		Public Property S501RataN() As Short
			Get
                Return GetFieldShort(Me(dt760_191.S501RataNColumn), dt760_191.S501RataNColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
                Me.SetField(Me(dt760_191.S501RataNColumn), Value, dt760_191.S501RataNColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Long column with the usual bolNegative read-only overload below.
		''' </summary>
		Public Property S501ImpRata() As Long
			Get
                Return GetFieldlong(Me(dt760_191.S501ImpRataColumn), dt760_191.S501ImpRataColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me(dt760_191.S501ImpRataColumn), Value, dt760_191.S501ImpRataColumn.ColumnName)
			End Set
        End Property
        'Tipizzata 3N con segno'
        Public ReadOnly Property S501ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_191.S501ImpRataColumn), dt760_191.S501ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

		''' <summary>
		''' String column read through GetFieldString, with no check before SetField.
		''' </summary>
		Public Property S502Anno() As String
			Get
                Return GetFieldString(Me(dt760_191.S502AnnoColumn), dt760_191.S502AnnoColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
                Me.SetField(Me(dt760_191.S502AnnoColumn), Value, dt760_191.S502AnnoColumn.ColumnName)
			End Set
		End Property

		Public Property S502Periodo() As Short
			Get
                Return GetFieldShort(Me(dt760_191.S502PeriodoColumn), dt760_191.S502PeriodoColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)

                'check della tabella 760_191 relativamente alla colonna S502Periodo, associata al combo B3
                If Not "0|1|2|3|4|5|6|7".Contains(Value.ToString) Then
                    ' The list for S502Periodo holds every digit from 0 to 7, so this branch
                    ' catches 8, 9, negatives and any value of two or more digits. For example, 8
                    ' gives "8", which the text does not contain.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S502Periodo della tabella 760_191", Value.ToString))
                Else
                    ' The value is written only after it passes the list check. This list is wider
                    ' than the one for S501Periodo, so 1 and 4 are accepted here and rejected
                    ' there.
                    Me.SetField(Me(dt760_191.S502PeriodoColumn), Value, dt760_191.S502PeriodoColumn.ColumnName)
                End If

			End Set
		End Property

		Public Property S502TotSpesa() As Long
			Get
                Return GetFieldlong(Me(dt760_191.S502TotSpesaColumn), dt760_191.S502TotSpesaColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me(dt760_191.S502TotSpesaColumn), Value, dt760_191.S502TotSpesaColumn.ColumnName)
			End Set
        End Property
        'Tipizzata 3N con segno'
        Public ReadOnly Property S502TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_191.S502TotSpesaColumn), dt760_191.S502TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S502SpesaMan() As Long
            Get
                Return GetFieldlong(Me(dt760_191.S502SpesaManColumn), dt760_191.S502SpesaManColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_191.S502SpesaManColumn), Value, dt760_191.S502SpesaManColumn.ColumnName)
            End Set
        End Property
        'Tipizzata 3N con segno'
        Public ReadOnly Property S502SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_191.S502SpesaManColumn), dt760_191.S502SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property

		Public Property S502Perc() As Short
			Get
                Return GetFieldShort(Me(dt760_191.S502PercColumn), dt760_191.S502PercColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)

                'check della tabella 760_191 relativamente alla colonna S502Perc, associata al combo B4
                If Not "0|1|2|3|4|5|6".Contains(Value.ToString) Then
                    ' This branch runs for anything outside 0 to 6. For example, 7 is rejected
                    ' here even though S502Periodo accepts it, and 1 is accepted here but rejected
                    ' by S501Perc.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S502Perc della tabella 760_191", Value.ToString))
                Else
                    ' SetField receives the Short unchanged once it has passed the check.
                    Me.SetField(Me(dt760_191.S502PercColumn), Value, dt760_191.S502PercColumn.ColumnName)
                End If

			End Set
		End Property

		''' <summary>
		''' Same Long pattern as the S500 and S501 Detraz columns.
		''' </summary>
		Public Property S502Detraz() As Long
			Get
                Return GetFieldlong(Me(dt760_191.S502DetrazColumn), dt760_191.S502DetrazColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me(dt760_191.S502DetrazColumn), Value, dt760_191.S502DetrazColumn.ColumnName)
			End Set
        End Property
        'Tipizzata 3N con segno'
        Public ReadOnly Property S502Detraz(ByVal bolNegative As Boolean) As Long
            Get
                ' Passes bolNegative to GetFieldlong; it is read-only like the other overloads.
                Return GetFieldlong(Me(dt760_191.S502DetrazColumn), dt760_191.S502DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unchecked Short column.
        ''' </summary>
        Public Property S502RateAnn() As Short
			Get
                Return GetFieldShort(Me(dt760_191.S502RateAnnColumn), dt760_191.S502RateAnnColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
                Me.SetField(Me(dt760_191.S502RateAnnColumn), Value, dt760_191.S502RateAnnColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Unchecked Short column.
		''' </summary>
		Public Property S502RataN() As Short
			Get
                Return GetFieldShort(Me(dt760_191.S502RataNColumn), dt760_191.S502RataNColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
                Me.SetField(Me(dt760_191.S502RataNColumn), Value, dt760_191.S502RataNColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Long column written without a check.
		''' </summary>
		Public Property S502ImpRata() As Long
			Get
                Return GetFieldlong(Me(dt760_191.S502ImpRataColumn), dt760_191.S502ImpRataColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
                Me.SetField(Me(dt760_191.S502ImpRataColumn), Value, dt760_191.S502ImpRataColumn.ColumnName)
			End Set
        End Property
        'Tipizzata 3N con segno'
        Public ReadOnly Property S502ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only bolNegative read of the S502ImpRata column.
                Return GetFieldlong(Me(dt760_191.S502ImpRataColumn), dt760_191.S502ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unchecked String column, following the same pattern as S501Anno and S502Anno.
        ''' </summary>
        Public Property S503Anno() As String
            Get
                Return GetFieldString(Me(dt760_191.S503AnnoColumn), dt760_191.S503AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_191.S503AnnoColumn), Value, dt760_191.S503AnnoColumn.ColumnName)
            End Set
        End Property

	End Class
#End Region

End Class
