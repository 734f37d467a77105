' Typed access to one row of the 760_049 table in the ds760_049 data set. Each property reads or
' writes a single column through the DataRowBase helpers GetFieldShort, GetFieldString,
' GetFieldlong and SetField, passing the column object taken from dt760_049 together with its
' ColumnName. The row class holds no state of its own, so a getter returns whatever was last
' stored in that column by a setter or by loading the table. Every Long column has two properties:
' a read-write one that calls GetFieldlong with False, and a read-only overload that forwards the
' caller's bolNegative flag instead. Only Calc_Q checks a value before writing it.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_049
    Inherits DataSetBase

    Partial Public Class _760_049Row
        Inherits DataRowBase

        '**************************************************
        'colonna Calc_Q
        Public Property Calc_Q() As Short
            Get
                ' The column is read through the base-class helper with both the column object
                ' and bridator name, so any message the helper raises can name the column.
                Return Me.GetFieldShort(Me(dt760_049.Calc_QColumn), dt760_049.Calc_QColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring search on the text "0|1|2", not a list lookup. A
                ' Short's text never contains a pipe, and the only one-character results are
                ' single digits, so only 0, 1 and 2 pass. For value 2 the text "2" is found and
                ' the write goes ahead. For 3, for -1 (text "-1") and for multi-digit values such
                ' as 12 or 10, the text does not appear in "0|1|2", so the message is shown.
                If Not "0|1|2".Contains(value.ToString()) Then
                    ' MsgBox is modal, so the setter pauses here until the user closes the box.
                    ' The Italian message names the rejected value, the column Calc_Q and the
                    ' table 760_049.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_Q della tabella 760_049", value.ToString()))
                    ' On a rejected value the property returns without writing, so the column
                    ' keeps bridator previous value. The caller gets no indication that the
                    ' assignment was ignored.
                    Exit Property
                End If
                ' This line is reached only for 0, 1 or 2. It uses the same column object and name
                ' pair as the getter, so a following read of Calc_Q goes back through
                ' GetFieldShort on the value just written.
                Me.SetField(Of Short)(Me(dt760_049.Calc_QColumn), value, dt760_049.Calc_QColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' BarRiep is a plain string column with no filtering. Whatever the caller assigns,
        ''' including an empty string, is handed to SetField unchanged, and any conversion is left
        ''' to the base-class helpers.
        ''' </summary>
        Public Property BarRiep() As String
            Get
                Return Me.GetFieldString(Me(dt760_049.BarRiepColumn), dt760_049.BarRiepColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_049.BarRiepColumn), value, dt760_049.BarRiepColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodFisFunz follows the same unvalidated string pattern as BarRiep. It reads through
        ''' GetFieldString and writes through SetField(Of String) on its own column.
        ''' </summary>
        Public Property CodFisFunz() As String
            Get
                Return Me.GetFieldString(Me(dt760_049.CodFisFunzColumn), dt760_049.CodFisFunzColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_049.CodFisFunzColumn), value, dt760_049.CodFisFunzColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter always passes False as the third argument of GetFieldlong. The
        ''' read-only overload below is the only way to read IK1 with that argument set to True.
        ''' </summary>
        Public Property IK1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK1Column), dt760_049.IK1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The write takes no flag. Whatever bolNegative does when reading, the value is
                ' stored as given through SetField(Of Long).
                Me.SetField(Of Long)(Me(dt760_049.IK1Column), value, dt760_049.IK1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic overloads properties by their parameter list, so IK1 with no arguments
        ''' binds to the read-write property above and IK1(True) binds to this one. Because this
        ''' overload has no setter, every write to the column goes through the parameterless form.
        ''' </summary>
        Public ReadOnly Property IK1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK1Column), dt760_049.IK1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IK2 and IK3 repeat the IK1 pattern exactly, each on its own column object from
        ''' dt760_049.
        ''' </summary>
        Public Property IK2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK2Column), dt760_049.IK2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_049.IK2Column), value, dt760_049.IK2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK2Column), dt760_049.IK2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK3() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK3Column), dt760_049.IK3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_049.IK3Column), value, dt760_049.IK3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK3Column), dt760_049.IK3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IK4Ric, IK4Appr, IK4Contr and IK4 are four separate columns, each with its own column
        ''' object. Writing one of them leaves the others untouched in this code.
        ''' </summary>
        Public Property IK4Ric() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK4RicColumn), dt760_049.IK4RicColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_049.IK4RicColumn), value, dt760_049.IK4RicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload, like every other flag overload here, only changes the third argument to
        ''' GetFieldlong. The column and name passed are the same ones the read-write IK4Ric
        ''' property uses.
        ''' </summary>
        Public ReadOnly Property IK4Ric(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK4RicColumn), dt760_049.IK4RicColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK4Appr() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK4ApprColumn), dt760_049.IK4ApprColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_049.IK4ApprColumn), value, dt760_049.IK4ApprColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK4Appr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK4ApprColumn), dt760_049.IK4ApprColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK4Contr() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK4ContrColumn), dt760_049.IK4ContrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_049.IK4ContrColumn), value, dt760_049.IK4ContrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK4Contr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK4ContrColumn), dt760_049.IK4ContrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IK4 is declared after its three suffixed relatives but is an independent column. Nothing
        ''' in this class derives it from IK4Ric, IK4Appr or IK4Contr.
        ''' </summary>
        Public Property IK4() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK4Column), dt760_049.IK4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_049.IK4Column), value, dt760_049.IK4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK4Column), dt760_049.IK4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IK5 through IK10 continue the same pair pattern with no extra logic, so a change to how
        ''' Long columns are read belongs in GetFieldlong rather than in these properties.
        ''' </summary>
        Public Property IK5() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK5Column), dt760_049.IK5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_049.IK5Column), value, dt760_049.IK5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK5Column), dt760_049.IK5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK6() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK6Column), dt760_049.IK6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_049.IK6Column), value, dt760_049.IK6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK6Column), dt760_049.IK6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK7() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK7Column), dt760_049.IK7Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_049.IK7Column), value, dt760_049.IK7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK7Column), dt760_049.IK7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK8() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK8Column), dt760_049.IK8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_049.IK8Column), value, dt760_049.IK8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK8Column), dt760_049.IK8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK9() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK9Column), dt760_049.IK9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_049.IK9Column), value, dt760_049.IK9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK9Column), dt760_049.IK9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK10() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK10Column), dt760_049.IK10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_049.IK10Column), value, dt760_049.IK10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK10Column), dt760_049.IK10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CalcIK11 is a Short column like Calc_Q, but its setter at the next step writes any Short
        ''' directly. No allowed-value check or message happens for this column.
        ''' </summary>
        Public Property CalcIK11() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_049.CalcIK11Column), dt760_049.CalcIK11Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Any Short value, negative ones included, reaches SetField here unchanged.
                Me.SetField(Of Short)(Me(dt760_049.CalcIK11Column), value, dt760_049.CalcIK11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' IK11 is a separate Long column from CalcIK11. Setting one does not change the other
        ''' within this class.
        ''' </summary>
        Public Property IK11() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK11Column), dt760_049.IK11Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_049.IK11Column), value, dt760_049.IK11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the other flag overloads, this property is read-only, so IK11 can be written
        ''' only through the parameterless property above.
        ''' </summary>
        Public ReadOnly Property IK11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK11Column), dt760_049.IK11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK12() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK12Column), dt760_049.IK12Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_049.IK12Column), value, dt760_049.IK12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK12Column), dt760_049.IK12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK13() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK13Column), dt760_049.IK13Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_049.IK13Column), value, dt760_049.IK13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK13Column), dt760_049.IK13Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IK14 is the last Long column. A new column added to the table would need both a
        ''' read-write property and a read-only bolNegative overload to match the rest of the class.
        ''' </summary>
        Public Property IK14() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK14Column), dt760_049.IK14Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_049.IK14Column), value, dt760_049.IK14Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last flag overload. It forwards bolNegative to GetFieldlong together with
        ''' the IK14 column object and name.
        ''' </summary>
        Public ReadOnly Property IK14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_049.IK14Column), dt760_049.IK14Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
