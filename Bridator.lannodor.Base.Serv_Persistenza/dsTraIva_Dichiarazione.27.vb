' Extends the dataset class with its typed row class, in which each column of the table reached
' through dtIVA_017 is read and written as a Long. Reads pass the raw cell value from the row's
' column indexer, plus that column's name, to the inherited GetFieldlong helper. Writes pass the
' current cell value, the new Long and the name to the inherited SetField. Each column has a
' read/write property that fixes the sign flag at False. Every column but F22 also has a read-only
' overload that passes the caller's bolNegative through unchanged.
Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _IVA_017Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The getter makes the same call as F12Imp(False), so code that reads with the flag False
        ''' can use either form and gets the same Long for the same cell.
        ''' </summary>
        Public Property F12Imp() As Long
            Get
                ' Me(...) returns the cell as an Object (DBNull when the cell is empty) and throws
                ' for a deleted row before GetFieldlong runs. The name is read from the same
                ' column object, so it always matches the cell being read.
                Return GetFieldlong(Me(Me.dtIVA_017.F12ImpColumn), Me.dtIVA_017.F12ImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The write is left to SetField, which gets the cell's current value, the new Long
                ' and the column name. Any comparison, conversion or change tracking happens
                ' inside that inherited helper, not here.
                SetField(Me(Me.dtIVA_017.F12ImpColumn), value, Me.dtIVA_017.F12ImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload with no setter. The flag is forwarded as is, so F12Imp(True) differs
        ''' from F12Imp() only in the third argument handed to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property F12Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F12ImpColumn), Me.dtIVA_017.F12ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as F12Imp, but bound to the F12Iva column, so writing one of the pair never
        ''' changes the other.
        ''' </summary>
        Public Property F12Iva() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F12IvaColumn), Me.dtIVA_017.F12IvaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_017.F12IvaColumn), value, Me.dtIVA_017.F12IvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing False here gives exactly the result of the parameterless F12Iva getter.
        ''' </summary>
        Public ReadOnly Property F12Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F12IvaColumn), Me.dtIVA_017.F12IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F13Imp and F13Iva repeat the F12 pair's shape, each with its own column object from
        ''' dtIVA_017.
        ''' </summary>
        Public Property F13Imp() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F13ImpColumn), Me.dtIVA_017.F13ImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_017.F13ImpColumn), value, Me.dtIVA_017.F13ImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Any handling of bolNegative is decided inside GetFieldlong; this overload only selects
        ''' the column and forwards the flag.
        ''' </summary>
        Public ReadOnly Property F13Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F13ImpColumn), Me.dtIVA_017.F13ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' If a column is renamed in the table, this property still works, because the name is
        ''' always taken from F13IvaColumn.ColumnName rather than written as a literal.
        ''' </summary>
        Public Property F13Iva() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F13IvaColumn), Me.dtIVA_017.F13IvaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_017.F13IvaColumn), value, Me.dtIVA_017.F13IvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F13Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F13IvaColumn), Me.dtIVA_017.F13IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F17 is a single column with no Imp/Iva split, but it uses the same getter, setter and
        ''' overload triple.
        ''' </summary>
        Public Property F17() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F17Column), Me.dtIVA_017.F17Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_017.F17Column), value, Me.dtIVA_017.F17Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F17Column), Me.dtIVA_017.F17Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Setting F18Ins writes just this cell; the F18 columns that follow stay as they were.
        ''' </summary>
        Public Property F18Ins() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F18InsColumn), Me.dtIVA_017.F18InsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_017.F18InsColumn), value, Me.dtIVA_017.F18InsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F18Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F18InsColumn), Me.dtIVA_017.F18InsColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter returns the Long that GetFieldlong produces from whatever the F18BeniUsati
        ''' cell holds, DBNull included, with the flag False.
        ''' </summary>
        Public Property F18BeniUsati() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F18BeniUsatiColumn), Me.dtIVA_017.F18BeniUsatiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_017.F18BeniUsatiColumn), value, Me.dtIVA_017.F18BeniUsatiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F18BeniUsati(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F18BeniUsatiColumn), Me.dtIVA_017.F18BeniUsatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F18c1 and F18c2 are bound to two distinct column objects, so a value written to one is
        ''' not visible through the other.
        ''' </summary>
        Public Property F18c1() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F18c1Column), Me.dtIVA_017.F18c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_017.F18c1Column), value, Me.dtIVA_017.F18c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F18c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F18c1Column), Me.dtIVA_017.F18c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like every setter here, this one does no range or sign check of its own before calling
        ''' SetField.
        ''' </summary>
        Public Property F18c2() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F18c2Column), Me.dtIVA_017.F18c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_017.F18c2Column), value, Me.dtIVA_017.F18c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F18c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F18c2Column), Me.dtIVA_017.F18c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F19c1Man reads and writes only its own column through the shared GetFieldlong and
        ''' SetField helpers.
        ''' </summary>
        Public Property F19c1Man() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F19c1ManColumn), Me.dtIVA_017.F19c1ManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_017.F19c1ManColumn), value, Me.dtIVA_017.F19c1ManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F19c1Man(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F19c1ManColumn), Me.dtIVA_017.F19c1ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Writing here does not touch F19c1, which has its own column and must be set separately.
        ''' </summary>
        Public Property F19c1BeniUsati() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F19c1BeniUsatiColumn), Me.dtIVA_017.F19c1BeniUsatiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_017.F19c1BeniUsatiColumn), value, Me.dtIVA_017.F19c1BeniUsatiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F19c1BeniUsati(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F19c1BeniUsatiColumn), Me.dtIVA_017.F19c1BeniUsatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same triple as F19c1Man, bound to F19c2ManColumn.
        ''' </summary>
        Public Property F19c2Man() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F19c2ManColumn), Me.dtIVA_017.F19c2ManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_017.F19c2ManColumn), value, Me.dtIVA_017.F19c2ManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F19c2Man(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F19c2ManColumn), Me.dtIVA_017.F19c2ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reading F19c2BeniUsati() and F19c2BeniUsati(False) gives the same Long, since both pass
        ''' False.
        ''' </summary>
        Public Property F19c2BeniUsati() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F19c2BeniUsatiColumn), Me.dtIVA_017.F19c2BeniUsatiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_017.F19c2BeniUsatiColumn), value, Me.dtIVA_017.F19c2BeniUsatiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F19c2BeniUsati(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F19c2BeniUsatiColumn), Me.dtIVA_017.F19c2BeniUsatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' These accessors do not derive F19c1 from F19c1Man or F19c1BeniUsati. Each is stored in
        ''' bridator own column and must be set on bridator own, so changing one leaves the others as they
        ''' were.
        ''' </summary>
        Public Property F19c1() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F19c1Column), Me.dtIVA_017.F19c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_017.F19c1Column), value, Me.dtIVA_017.F19c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload reads the F19c1 column directly, with the caller's flag.
        ''' </summary>
        Public ReadOnly Property F19c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F19c1Column), Me.dtIVA_017.F19c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The same holds for F19c2 and the F19c2Man and F19c2BeniUsati columns: each keeps bridator own
        ''' value, and no accessor here copies or sums between them.
        ''' </summary>
        Public Property F19c2() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F19c2Column), Me.dtIVA_017.F19c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_017.F19c2Column), value, Me.dtIVA_017.F19c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same forwarding as the other overloads; True or False goes to GetFieldlong untouched.
        ''' </summary>
        Public ReadOnly Property F19c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F19c2Column), Me.dtIVA_017.F19c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F20 follows the common shape: read with False, write through SetField, plus a flagged
        ''' read-only overload.
        ''' </summary>
        Public Property F20() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F20Column), Me.dtIVA_017.F20Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_017.F20Column), value, Me.dtIVA_017.F20Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The caller chooses the flag here instead of getting the fixed False of the parameterless
        ''' getter.
        ''' </summary>
        Public ReadOnly Property F20(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F20Column), Me.dtIVA_017.F20Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F21 is handled exactly like F20, against its own column.
        ''' </summary>
        Public Property F21() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F21Column), Me.dtIVA_017.F21Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_017.F21Column), value, Me.dtIVA_017.F21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F21(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F21Column), Me.dtIVA_017.F21Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F22 has only the read/write form; its getter passes False like every other parameterless
        ''' getter in this row class.
        ''' </summary>
        Public Property F22() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F22Column), Me.dtIVA_017.F22Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the F22 cell's current value along with the new Long, so
                ' whatever it does with the old value happens inside that inherited helper.
                SetField(Me(Me.dtIVA_017.F22Column), value, Me.dtIVA_017.F22Column.ColumnName)
            End Set
        End Property



    End Class


End Class
