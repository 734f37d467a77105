Option Strict Off
Option Explicit On

Partial Public Class ds760_031
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_031Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each amount is exposed twice: this read-write property, and a read-only overload of the
        ''' same name that takes bolNegative. Visual Basic picks between them by the argument list,
        ''' so EC5_ValCiv and EC5_ValCiv(True) are different calls.
        ''' </summary>
        Public Property EC5_ValCiv() As Long
            Get
                ' Passes False for bolNegative, so this getter always returns the same as
                ' EC5_ValCiv(False). Code that needs the other negative-value handling must call
                ' the overload.
                Return Me.GetFieldlong(Me(Me.dt760_031.EC5_ValCivColumn), Me.dt760_031.EC5_ValCivColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The current cell value, the new value and the column name go to SetField
                ' together. The name is taken from the column object rather than written out, so
                ' renaming the column in the table keeps this setter in step.
                Me.SetField(Me(Me.dt760_031.EC5_ValCivColumn), Value, Me.dt760_031.EC5_ValCivColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is read-only, with no setter taking bolNegative. Every write goes through
        ''' the parameterless property, whichever way the value is later read.
        ''' </summary>
        Public ReadOnly Property EC5_ValCiv(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag is passed through unchanged. This and the other parameterised
                ' getters are the only places where a value other than False reaches GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_031.EC5_ValCivColumn), Me.dt760_031.EC5_ValCivColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EC5_ValFis() As Long
            Get
                ' Me(column) uses the DataRow indexer that takes a DataColumn and returns the raw
                ' cell as an Object. GetFieldlong receives that cell, the column name and a fixed
                ' False, and whatever it returns becomes this property's Long.
                Return Me.GetFieldlong(Me(Me.dt760_031.EC5_ValFisColumn), Me.dt760_031.EC5_ValFisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' With Option Strict Off, callers may assign non-Long values, and Visual Basic
                ' converts them before this setter runs. Fractions use banker's rounding, so a
                ' Double of 12.5 arrives as 12 and 13.5 arrives as 14.
                Me.SetField(Me(Me.dt760_031.EC5_ValFisColumn), Value, Me.dt760_031.EC5_ValFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' No value is cached between calls. EC5_ValFis(True) and EC5_ValFis(False) each read the
        ''' cell afresh, so both forms can be used on the same row in any order.
        ''' </summary>
        Public ReadOnly Property EC5_ValFis(ByVal bolNegative As Boolean) As Long
            Get
                ' This reads the same column as the parameterless getter; bolNegative is the only
                ' difference. A value written through EC5_ValFis is therefore read back here too.
                Return Me.GetFieldlong(Me(Me.dt760_031.EC5_ValFisColumn), Me.dt760_031.EC5_ValFisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The residual-excess column uses the same pair of accessors. Bridator parameterless getter
        ''' also fixes bolNegative at False.
        ''' </summary>
        Public Property EC5_EccResidua() As Long
            Get
                ' The column object appears twice in this call: once to index the row and once for
                ' its name. When copying this block for a new column, both references here and the
                ' two in the setter must name the same column, or the cell and the name passed on
                ' will disagree.
                Return Me.GetFieldlong(Me(Me.dt760_031.EC5_EccResiduaColumn), Me.dt760_031.EC5_EccResiduaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Visual Basic evaluates arguments left to right, so the cell's current content is
                ' taken before the new value. SetField thus sees what the row held at the moment
                ' of the assignment.
                Me.SetField(Me(Me.dt760_031.EC5_EccResiduaColumn), Value, Me.dt760_031.EC5_EccResiduaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only the flag separates this from EC5_EccResidua without arguments. Both resolve the
        ''' column through dt760_031 on each call, and nothing is stored on the row object.
        ''' </summary>
        Public ReadOnly Property EC5_EccResidua(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC5_EccResiduaColumn), Me.dt760_031.EC5_EccResiduaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EC6, EC7 and EC8 each group prior excess, deduction, civil value, fiscal value and
        ''' residual excess, in that order. All of them are read and written through the same
        ''' GetFieldlong and SetField calls as the EC5 columns.
        ''' </summary>
        Public Property EC6_EccPreg() As Long
            Get
                ' EC6_EccPreg opens the EC6 group. Like every accessor here, it looks up its
                ' column through dt760_031 on each call rather than keeping it in a field of the
                ' row.
                Return Me.GetFieldlong(Me(Me.dt760_031.EC6_EccPregColumn), Me.dt760_031.EC6_EccPregColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The value goes to SetField exactly as given. This setter makes no range or sign
                ' check of its own, so negative Long values pass through unchanged.
                Me.SetField(Me(Me.dt760_031.EC6_EccPregColumn), Value, Me.dt760_031.EC6_EccPregColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every parameterised overload in the row, this one has only a Get. An assignment
        ''' such as EC6_EccPreg(True) = 5 does not compile, so writes must use EC6_EccPreg without
        ''' arguments.
        ''' </summary>
        Public ReadOnly Property EC6_EccPreg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC6_EccPregColumn), Me.dt760_031.EC6_EccPregColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EC6_Dec() As Long
            Get
                ' After EC6_Dec = 500, reading EC6_Dec returns the result of GetFieldlong on that
                ' cell with False, the same value EC6_Dec(False) gives.
                Return Me.GetFieldlong(Me(Me.dt760_031.EC6_DecColumn), Me.dt760_031.EC6_DecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_031.EC6_DecColumn), Value, Me.dt760_031.EC6_DecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC6_Dec(ByVal bolNegative As Boolean) As Long
            Get
                ' This passes the caller's flag, so EC6_Dec(True) and EC6_Dec can return different
                ' results for the same stored cell, depending on GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_031.EC6_DecColumn), Me.dt760_031.EC6_DecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EC6_ValCiv and EC6_ValFis stand side by side in each group from EC5 to EC8, each bound
        ''' to its own column. Changing how one of them is read leaves its partner and the other
        ''' groups as they are unless each is edited.
        ''' </summary>
        Public Property EC6_ValCiv() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC6_ValCivColumn), Me.dt760_031.EC6_ValCivColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The column name comes from the column object, not from this property's name.
                ' Renaming the property therefore does not change which cell is written.
                Me.SetField(Me(Me.dt760_031.EC6_ValCivColumn), Value, Me.dt760_031.EC6_ValCivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC6_ValCiv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC6_ValCivColumn), Me.dt760_031.EC6_ValCivColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EC6_ValFis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC6_ValFisColumn), Me.dt760_031.EC6_ValFisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_031.EC6_ValFisColumn), Value, Me.dt760_031.EC6_ValFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The read-only form for the EC6 fiscal value uses EC6_ValFisColumn, the same column as
        ''' the setter above. A value written there is the one read here.
        ''' </summary>
        Public ReadOnly Property EC6_ValFis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC6_ValFisColumn), Me.dt760_031.EC6_ValFisColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EC6_EccResidua() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC6_EccResiduaColumn), Me.dt760_031.EC6_EccResiduaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes to the residual amount are independent of the other EC6 columns. Setting
                ' EC6_EccResidua changes no other cell in the row.
                Me.SetField(Me(Me.dt760_031.EC6_EccResiduaColumn), Value, Me.dt760_031.EC6_EccResiduaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC6_EccResidua(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC6_EccResiduaColumn), Me.dt760_031.EC6_EccResiduaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EC7_EccPreg starts the EC7 group, which repeats the EC6 layout column for column, each
        ''' accessor bound to the EC7-prefixed column of the same suffix.
        ''' </summary>
        Public Property EC7_EccPreg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC7_EccPregColumn), Me.dt760_031.EC7_EccPregColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_031.EC7_EccPregColumn), Value, Me.dt760_031.EC7_EccPregColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC7_EccPreg(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload resolves by argument count, so EC7_EccPreg(True) comes here and
                ' EC7_EccPreg with no arguments goes to the read-write property above.
                Return Me.GetFieldlong(Me(Me.dt760_031.EC7_EccPregColumn), Me.dt760_031.EC7_EccPregColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EC7_Dec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC7_DecColumn), Me.dt760_031.EC7_DecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Each group keeps its own deduction cell, so assigning EC7_Dec leaves EC6_Dec and
                ' EC8_Dec unchanged.
                Me.SetField(Me(Me.dt760_031.EC7_DecColumn), Value, Me.dt760_031.EC7_DecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC7_Dec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC7_DecColumn), Me.dt760_031.EC7_DecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EC7_ValCiv() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC7_ValCivColumn), Me.dt760_031.EC7_ValCivColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_031.EC7_ValCivColumn), Value, Me.dt760_031.EC7_ValCivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC7_ValCiv(ByVal bolNegative As Boolean) As Long
            Get
                ' For EC7_ValCiv, only bolNegative separates the two reads; the column and its
                ' name are the same in both.
                Return Me.GetFieldlong(Me(Me.dt760_031.EC7_ValCivColumn), Me.dt760_031.EC7_ValCivColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EC7_ValFis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC7_ValFisColumn), Me.dt760_031.EC7_ValFisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_031.EC7_ValFisColumn), Value, Me.dt760_031.EC7_ValFisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC7_ValFis(ByVal bolNegative As Boolean) As Long
            Get
                ' For EC7_ValFis, the flag is passed on as given, with no default or conversion
                ' applied here.
                Return Me.GetFieldlong(Me(Me.dt760_031.EC7_ValFisColumn), Me.dt760_031.EC7_ValFisColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EC7_EccResidua() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC7_EccResiduaColumn), Me.dt760_031.EC7_EccResiduaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_031.EC7_EccResiduaColumn), Value, Me.dt760_031.EC7_EccResiduaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC7_EccResidua(ByVal bolNegative As Boolean) As Long
            Get
                ' EC7_EccResidua(False) yields the same result as the parameterless
                ' EC7_EccResidua, since both make the same call with the same arguments.
                Return Me.GetFieldlong(Me(Me.dt760_031.EC7_EccResiduaColumn), Me.dt760_031.EC7_EccResiduaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EC8 is the last group that has both the read-write and the flagged read-only form for
        ''' each of its five columns.
        ''' </summary>
        Public Property EC8_EccPreg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC8_EccPregColumn), Me.dt760_031.EC8_EccPregColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_031.EC8_EccPregColumn), Value, Me.dt760_031.EC8_EccPregColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC8_EccPreg(ByVal bolNegative As Boolean) As Long
            Get
                ' This reads EC8_EccPregColumn, not an EC7 column. In these copied blocks the
                ' prefix in the column reference is what selects the cell.
                Return Me.GetFieldlong(Me(Me.dt760_031.EC8_EccPregColumn), Me.dt760_031.EC8_EccPregColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EC8_Dec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC8_DecColumn), Me.dt760_031.EC8_DecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The new value is stored through SetField with the deduction column's own name,
                ' keeping the EC8 deduction apart from the EC6 and EC7 ones.
                Me.SetField(Me(Me.dt760_031.EC8_DecColumn), Value, Me.dt760_031.EC8_DecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC8_Dec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC8_DecColumn), Me.dt760_031.EC8_DecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EC8_ValCiv() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC8_ValCivColumn), Me.dt760_031.EC8_ValCivColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_031.EC8_ValCivColumn), Value, Me.dt760_031.EC8_ValCivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC8_ValCiv(ByVal bolNegative As Boolean) As Long
            Get
                ' The civil value of EC8 is read with the caller's flag. Passing True or False
                ' here selects only between GetFieldlong's two handlings and does not touch the
                ' stored cell.
                Return Me.GetFieldlong(Me(Me.dt760_031.EC8_ValCivColumn), Me.dt760_031.EC8_ValCivColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EC8_ValFis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC8_ValFisColumn), Me.dt760_031.EC8_ValFisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_031.EC8_ValFisColumn), Value, Me.dt760_031.EC8_ValFisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC8_ValFis(ByVal bolNegative As Boolean) As Long
            Get
                ' Reading never writes. Calling EC8_ValFis(True) leaves the row's content and
                ' state as they were before the call.
                Return Me.GetFieldlong(Me(Me.dt760_031.EC8_ValFisColumn), Me.dt760_031.EC8_ValFisColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EC8_EccResidua() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC8_EccResiduaColumn), Me.dt760_031.EC8_EccResiduaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This setter, like the others, writes only through SetField, so any handling
                ' SetField applies to a changed value covers the EC8 residual amount too.
                Me.SetField(Me(Me.dt760_031.EC8_EccResiduaColumn), Value, Me.dt760_031.EC8_EccResiduaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC8_EccResidua(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the last read-only overload in the row. Past this point, reads can no
                ' longer choose the flag.
                Return Me.GetFieldlong(Me(Me.dt760_031.EC8_EccResiduaColumn), Me.dt760_031.EC8_EccResiduaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads through this getter always pass False for bolNegative. Writes go through SetField
        ''' in the same way as every other column in the row.
        ''' </summary>
        Public Property EC9_EccPreg() As Long
            Get
                ' No overload taking bolNegative is declared beside EC9_EccPreg. Through this
                ' property, a reader gets only the result GetFieldlong gives for False.
                Return Me.GetFieldlong(Me(Me.dt760_031.EC9_EccPregColumn), Me.dt760_031.EC9_EccPregColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This is the only write path for EC9_EccPreg. It passes the cell, the value and
                ' the column name to SetField in the same order as every other setter in the row.
                Me.SetField(Me(Me.dt760_031.EC9_EccPregColumn), Value, Me.dt760_031.EC9_EccPregColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
