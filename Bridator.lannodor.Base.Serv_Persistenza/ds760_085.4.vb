' Exposes the columns of table 760_085 as typed properties on the row class _760_085Row. Each
' getter passes the row's cell for a column held by dt760_085, plus that column's name, to a
' DataRowBase read helper picked by the property type (GetFieldString, GetFieldShort, GetFieldDec
' or GetFieldlong). Each setter passes the new value to SetField the same way. Decimal and Long
' columns also get a read-only overload taking bolNegative, which forwards that flag where the
' plain getter passes False, and the Int16 setters V13_TipoOp and V17_Partec check the value
' against a fixed list before writing.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_085
    Inherits DataSetBase

#Region " _760_085Row "

    ''' <summary>
    ''' Represents strongly named DataRow class.
    ''' </summary>
    Partial Public Class _760_085Row
        Inherits DataRowBase

#Region " Tabella "

#End Region

#Region " Campi "

        ''' <summary>
        ''' The value keeps its String type in both directions, and this property adds no check of
        ''' its own, so any handling of an empty or null cell rests with GetFieldString and
        ''' SetField.
        ''' </summary>
        Public Property V12_Anno() As String
            Get
                Return GetFieldString(Me(dt760_085.V12_AnnoColumn), dt760_085.V12_AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_085.V12_AnnoColumn), Value, dt760_085.V12_AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only 0, 1 and 2 can be stored through this setter. The getter returns whatever the cell
        ''' holds, so a value put into the column by other means comes back without any check.
        ''' </summary>
        Public Property V13_TipoOp() As Int16
            Get
                Return GetFieldShort(Me(dt760_085.V13_TipoOpColumn), dt760_085.V13_TipoOpColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The value's decimal text is looked up as a substring of "0|1|2". An Int16
                ' renders as digits with an optional leading minus, so only 0, 1 and 2 match. For
                ' example, 3 gives "3", and -1 or 12 give "-1" or "12"; none of these appears in
                ' the list, so each ends in the message and an early exit.
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna V13_TipoOp della tabella 760_085", Value.ToString))
                    ' A rejected value leaves the column at bridator previous value and raises no
                    ' exception, so the caller cannot tell from the call alone that nothing was
                    ' written; the message box is the only signal.
                    Exit Property
                End If
                ' This line runs only after the allowed-value test passes, so SetField never
                ' receives a rejected value here.
                SetField(Me(dt760_085.V13_TipoOpColumn), Value, dt760_085.V13_TipoOpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Unlike V13_TipoOp, this Int16 setter has no allowed-value test, so any Int16 value,
        ''' including zero and negatives, goes straight to SetField.
        ''' </summary>
        Public Property V13_NumSogg() As Int16
            Get
                Return GetFieldShort(Me(dt760_085.V13_NumSoggColumn), dt760_085.V13_NumSoggColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_085.V13_NumSoggColumn), Value, dt760_085.V13_NumSoggColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The value is kept as a String, and this property does no date parsing or format check,
        ''' so the text is stored exactly as given.
        ''' </summary>
        Public Property V13_Data() As String
            Get
                Return GetFieldString(Me(dt760_085.V13_DataColumn), dt760_085.V13_DataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_085.V13_DataColumn), Value, dt760_085.V13_DataColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The parameterless getter passes False as the third argument to GetFieldDec, so reading
        ''' V14 gives the same result as reading V14(False).
        ''' </summary>
        Public Property V14() As Decimal
            Get
                Return GetFieldDec(Me(dt760_085.V14Column), dt760_085.V14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_085.V14Column), Value, dt760_085.V14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload can sit beside the read-write V14 because its parameter list differs. It
        ''' is read-only, so every write goes through the parameterless form; only reads can choose
        ''' the bolNegative flag.
        ''' </summary>
        Public ReadOnly Property V14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_085.V14Column), dt760_085.V14Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the V14 pattern: the parameterless getter fixes the flag at False, and the
        ''' setter writes the Decimal through SetField.
        ''' </summary>
        Public Property V15() As Decimal
            Get
                Return GetFieldDec(Me(dt760_085.V15Column), dt760_085.V15Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_085.V15Column), Value, dt760_085.V15Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The read-only twin of V15, which forwards the caller's bolNegative to GetFieldDec
        ''' instead of False.
        ''' </summary>
        Public ReadOnly Property V15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_085.V15Column), dt760_085.V15Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The three V16 columns are separate String columns with identical accessors, and none is
        ''' checked against the others.
        ''' </summary>
        Public Property V16_c1() As String
            Get
                Return GetFieldString(Me(dt760_085.V16_c1Column), dt760_085.V16_c1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_085.V16_c1Column), Value, dt760_085.V16_c1Column.ColumnName)
            End Set
        End Property
        Public Property V16_c2() As String
            Get
                Return GetFieldString(Me(dt760_085.V16_c2Column), dt760_085.V16_c2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_085.V16_c2Column), Value, dt760_085.V16_c2Column.ColumnName)
            End Set
        End Property
        Public Property V16_c3() As String
            Get
                Return GetFieldString(Me(dt760_085.V16_c3Column), dt760_085.V16_c3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_085.V16_c3Column), Value, dt760_085.V16_c3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Uses the same guard as V13_TipoOp. Only 0, 1 and 2 are written; any other value shows a
        ''' message naming V17_Partec and leaves the column unchanged, with no exception.
        ''' </summary>
        Public Property V17_Partec() As Int16
            Get
                Return GetFieldShort(Me(dt760_085.V17_PartecColumn), dt760_085.V17_PartecColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' For example, 5 gives the text "5", which "0|1|2" does not contain, so the
                ' message box is shown.
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna V17_Partec della tabella 760_085", Value.ToString))
                    ' Leaving here skips SetField, so the row keeps its earlier value and the
                    ' caller gets no error.
                    Exit Property
                End If
                SetField(Me(dt760_085.V17_PartecColumn), Value, dt760_085.V17_PartecColumn.ColumnName)
            End Set
        End Property

        Public Property V18_c1() As String
            Get
                Return GetFieldString(Me(dt760_085.V18_c1Column), dt760_085.V18_c1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_085.V18_c1Column), Value, dt760_085.V18_c1Column.ColumnName)
            End Set
        End Property
        Public Property V18_c2() As String
            Get
                Return GetFieldString(Me(dt760_085.V18_c2Column), dt760_085.V18_c2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_085.V18_c2Column), Value, dt760_085.V18_c2Column.ColumnName)
            End Set
        End Property
        Public Property V18_c3() As String
            Get
                Return GetFieldString(Me(dt760_085.V18_c3Column), dt760_085.V18_c3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_085.V18_c3Column), Value, dt760_085.V18_c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This Long column is read through GetFieldlong. The parameterless form passes False as
        ''' the flag, so it matches V19_c1(False).
        ''' </summary>
        Public Property V19_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_085.V19_c1Column), dt760_085.V19_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_085.V19_c1Column), Value, dt760_085.V19_c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload is the only way to pass a flag other than False, and it cannot
        ''' be assigned to.
        ''' </summary>
        Public ReadOnly Property V19_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_085.V19_c1Column), dt760_085.V19_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property V19_c2() As Long
            Get
                Return GetFieldlong(Me(dt760_085.V19_c2Column), dt760_085.V19_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_085.V19_c2Column), Value, dt760_085.V19_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property V19_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_085.V19_c2Column), dt760_085.V19_c2Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property V19_c3() As Long
            Get
                Return GetFieldlong(Me(dt760_085.V19_c3Column), dt760_085.V19_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_085.V19_c3Column), Value, dt760_085.V19_c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property V19_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_085.V19_c3Column), dt760_085.V19_c3Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Uses the same pairing as the V19 columns: V20 and V20(False) read the cell identically.
        ''' </summary>
        Public Property V20() As Long
            Get
                Return GetFieldlong(Me(dt760_085.V20Column), dt760_085.V20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_085.V20Column), Value, dt760_085.V20Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property V20(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_085.V20Column), dt760_085.V20Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter adds no range check beyond the Int64 type itself.
        ''' </summary>
        Public Property V21() As Long
            Get
                Return GetFieldlong(Me(dt760_085.V21Column), dt760_085.V21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_085.V21Column), Value, dt760_085.V21Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property V21(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_085.V21Column), dt760_085.V21Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A Decimal column like V14 and V15, whose parameterless getter calls GetFieldDec with the
        ''' flag False.
        ''' </summary>
        Public Property V22() As Decimal
            Get
                Return GetFieldDec(Me(dt760_085.V22Column), dt760_085.V22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_085.V22Column), Value, dt760_085.V22Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards bolNegative to GetFieldDec, whereas the read-write V22 always uses False.
        ''' </summary>
        Public ReadOnly Property V22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_085.V22Column), dt760_085.V22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The V27 and V28 columns follow the V19 pattern: each Long column has a read-write
        ''' property and a read-only overload carrying bolNegative.
        ''' </summary>
        Public Property V27_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_085.V27_c1Column), dt760_085.V27_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_085.V27_c1Column), Value, dt760_085.V27_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property V27_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_085.V27_c1Column), dt760_085.V27_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property V27_c2() As Long
            Get
                Return GetFieldlong(Me(dt760_085.V27_c2Column), dt760_085.V27_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_085.V27_c2Column), Value, dt760_085.V27_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property V27_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_085.V27_c2Column), dt760_085.V27_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property V28_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_085.V28_c1Column), dt760_085.V28_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_085.V28_c1Column), Value, dt760_085.V28_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property V28_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_085.V28_c1Column), dt760_085.V28_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property V28_c2() As Long
            Get
                Return GetFieldlong(Me(dt760_085.V28_c2Column), dt760_085.V28_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_085.V28_c2Column), Value, dt760_085.V28_c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads the same cell as V28_c2 and differs only in the flag it passes to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property V28_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_085.V28_c2Column), dt760_085.V28_c2Column.ColumnName, bolNegative)
            End Get
        End Property


#End Region


    End Class

#End Region


End Class
