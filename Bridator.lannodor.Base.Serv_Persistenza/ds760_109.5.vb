' Exposes the columns of a 760_109 row as typed properties, so callers read and write cells by
' name instead of through the untyped row indexer. Every getter fetches the cell with Me(column)
' and hands it, with the column name, to a typed reader from the base row class: GetFieldlong for
' Int64 columns, GetFieldShort for the two Calc_ Int16 columns and GetFieldString for the cost
' text. Every setter goes through SetField(Of T) with the same cell and name. Int64 columns also
' get a read-only overload taking a flag, and Calc_T_Minus is the one setter that filters its
' input.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_109
    Inherits DataSetBase
    Partial Public Class _760_109Row
        Inherits DataRowBase

        ''' <summary>
        ''' Pairs with the read-only overload below. Reading T82DiCui gives the same result as
        ''' T82DiCui(False), since both pass the same cell and column name to GetFieldlong and
        ''' differ only in the flag.
        ''' </summary>
        Public Property T82DiCui() As System.Int64
            Get
                ' The cell value comes from the row indexer Me(column), so any null or DBNull
                ' handling is left to GetFieldlong. The column name is passed along with it and is
                ' not used here.
                Return Me.GetFieldlong(Me(dt760_109.T82DiCuiColumn), dt760_109.T82DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                ' Writes go through the generic SetField of the base row rather than the indexer,
                ' which receives the current cell, the new value and the column name, so whatever
                ' that method does on a write applies alike to every setter here.
                Me.SetField(Of System.Int64)(Me(dt760_109.T82DiCuiColumn), value, dt760_109.T82DiCuiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' bolNegative is only forwarded to GetFieldlong; this overload adds no logic of bridator own.
        ''' It is read-only, so writes always go through the plain property.
        ''' </summary>
        Public ReadOnly Property T82DiCui(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T82DiCuiColumn), dt760_109.T82DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T82 follows the same pattern as T82DiCui but on its own column; the two are separate
        ''' cells and neither property reads or updates the other.
        ''' </summary>
        Public Property T82() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T82Column), dt760_109.T82Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Of System.Int64)(Me(dt760_109.T82Column), value, dt760_109.T82Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload resolution picks this version only when an argument is given; T82 with no
        ''' argument binds to the read-write property above.
        ''' </summary>
        Public ReadOnly Property T82(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T82Column), dt760_109.T82Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike bridator neighbours, this cost line is stored and returned as text through
        ''' GetFieldString. It has no bolNegative overload and no numeric conversion happens here.
        ''' </summary>
        Public Property T83_Costo() As System.String
            Get
                Return Me.GetFieldString(Me(dt760_109.T83_CostoColumn), dt760_109.T83_CostoColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                ' The string is handed to SetField(Of String) unchanged, so no trimming, parsing
                ' or format check happens on write; a value such as "12,5" is passed on exactly as
                ' given.
                Me.SetField(Of System.String)(Me(dt760_109.T83_CostoColumn), value, dt760_109.T83_CostoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' T83DiCui, T83 and the later Int64 pairs repeat the T82 pattern line for line; only the
        ''' column object and its name change, so a new column of this kind is added by copying a
        ''' pair and swapping both references to the same column.
        ''' </summary>
        Public Property T83DiCui() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T83DiCuiColumn), dt760_109.T83DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Of System.Int64)(Me(dt760_109.T83DiCuiColumn), value, dt760_109.T83DiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T83DiCui(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T83DiCuiColumn), dt760_109.T83DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T83() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T83Column), dt760_109.T83Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Of System.Int64)(Me(dt760_109.T83Column), value, dt760_109.T83Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T83(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T83Column), dt760_109.T83Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Both references in each accessor, the cell lookup and the ColumnName argument, must name
        ''' the same column; mixing T84DiCuiColumn with T84Column would read one cell while
        ''' reporting the other's name.
        ''' </summary>
        Public Property T84DiCui() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T84DiCuiColumn), dt760_109.T84DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Of System.Int64)(Me(dt760_109.T84DiCuiColumn), value, dt760_109.T84DiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T84DiCui(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T84DiCuiColumn), dt760_109.T84DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T84() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T84Column), dt760_109.T84Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Of System.Int64)(Me(dt760_109.T84Column), value, dt760_109.T84Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T84(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T84Column), dt760_109.T84Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read the same way as the other Int64 columns: the plain getter passes False and applies
        ''' no adjustment of its own to the stored number.
        ''' </summary>
        Public Property T85Minusv() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T85MinusvColumn), dt760_109.T85MinusvColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Of System.Int64)(Me(dt760_109.T85MinusvColumn), value, dt760_109.T85MinusvColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T85Minusv(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T85MinusvColumn), dt760_109.T85MinusvColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T85() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T85Column), dt760_109.T85Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Of System.Int64)(Me(dt760_109.T85Column), value, dt760_109.T85Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T85(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T85Column), dt760_109.T85Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Calc_T86 is an Int16 column read through GetFieldShort, which takes only the cell and
        ''' name; unlike the Int64 columns it has no flag overload, and its setter accepts any Int16
        ''' without the range check used for Calc_T_Minus.
        ''' </summary>
        Public Property Calc_T86() As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt760_109.Calc_T86Column), dt760_109.Calc_T86Column.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Of System.Int16)(Me(dt760_109.Calc_T86Column), value, dt760_109.Calc_T86Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' T86 is a separate Int64 column from Calc_T86; setting one leaves the other untouched, so
        ''' any link between them has to be kept by the caller.
        ''' </summary>
        Public Property T86() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T86Column), dt760_109.T86Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Of System.Int64)(Me(dt760_109.T86Column), value, dt760_109.T86Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T86(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T86Column), dt760_109.T86Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T87() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T87Column), dt760_109.T87Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Of System.Int64)(Me(dt760_109.T87Column), value, dt760_109.T87Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T87(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T87Column), dt760_109.T87Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T87Trust() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T87TrustColumn), dt760_109.T87TrustColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Of System.Int64)(Me(dt760_109.T87TrustColumn), value, dt760_109.T87TrustColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T87Trust(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T87TrustColumn), dt760_109.T87TrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T88() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T88Column), dt760_109.T88Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Of System.Int64)(Me(dt760_109.T88Column), value, dt760_109.T88Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T88(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T88Column), dt760_109.T88Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int16 column whose setter admits only 0 or 1, the values allowed in the combo box named
        ''' in the rejection message; the getter applies no check, so a value stored by another
        ''' route is returned as is.
        ''' </summary>
        Public Property Calc_T_Minus() As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt760_109.Calc_T_MinusColumn), dt760_109.Calc_T_MinusColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' The test is a substring search on the text "0|1", not a list lookup. Tracing it:
                ' 0 gives "0" and 1 gives "1", both found, so they are stored; 2 gives "2" and -1
                ' gives "-1", neither found, so both are rejected. No Int16 renders as "|" or
                ' "0|1", so only 0 and 1 pass.
                If Not "0|1".Contains(value.ToString()) Then
                    ' A rejected value does not throw. The user sees a modal message, the setter
                    ' returns, and the column keeps bridator previous value. Callers that need to know
                    ' whether the write happened must read the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_T_Minus della tabella 760_109", value.ToString()))
                Else
                    ' Only reached for 0 or 1, so after a successful write the cell holds one of
                    ' those two values.
                    Me.SetField(Of System.Int16)(Me(dt760_109.Calc_T_MinusColumn), value, dt760_109.Calc_T_MinusColumn.ColumnName)
                End If

            End Set
        End Property

        ''' <summary>
        ''' The four T92_Ecc..._Ins columns and T92c1 close the class with the same Int64 read-write
        ''' property plus flag overload; each accessor touches only its own column.
        ''' </summary>
        Public Property T92_Ecc18_Ins() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T92_Ecc18_InsColumn), dt760_109.T92_Ecc18_InsColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Of System.Int64)(Me(dt760_109.T92_Ecc18_InsColumn), value, dt760_109.T92_Ecc18_InsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T92_Ecc18_Ins(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T92_Ecc18_InsColumn), dt760_109.T92_Ecc18_InsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T92_Ecc19_Ins() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T92_Ecc19_InsColumn), dt760_109.T92_Ecc19_InsColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Of System.Int64)(Me(dt760_109.T92_Ecc19_InsColumn), value, dt760_109.T92_Ecc19_InsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T92_Ecc19_Ins(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T92_Ecc19_InsColumn), dt760_109.T92_Ecc19_InsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T92_Ecc20_Ins() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T92_Ecc20_InsColumn), dt760_109.T92_Ecc20_InsColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Of System.Int64)(Me(dt760_109.T92_Ecc20_InsColumn), value, dt760_109.T92_Ecc20_InsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T92_Ecc20_Ins(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T92_Ecc20_InsColumn), dt760_109.T92_Ecc20_InsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T92_Ecc21_Ins() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T92_Ecc21_InsColumn), dt760_109.T92_Ecc21_InsColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Of System.Int64)(Me(dt760_109.T92_Ecc21_InsColumn), value, dt760_109.T92_Ecc21_InsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T92_Ecc21_Ins(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T92_Ecc21_InsColumn), dt760_109.T92_Ecc21_InsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T92c1() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T92c1Column), dt760_109.T92c1Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Of System.Int64)(Me(dt760_109.T92c1Column), value, dt760_109.T92c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with every overload in this class, the flag is the only difference from the getter
        ''' above, so T92c1 equals T92c1(False).
        ''' </summary>
        Public ReadOnly Property T92c1(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_109.T92c1Column), dt760_109.T92c1Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
