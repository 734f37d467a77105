' Exposes each Long total of a typed data row twice: once as a read/write property and once as a
' read-only overload of the same name that takes a Boolean. Every getter hands three things to the
' base row's GetFieldlong: the cell's current value, the column's name and a flag. Every setter
' hands the current value, the new Long and the column name to SetField. How values are read and
' stored is therefore decided by those two helpers, not here. Columns are fetched from the row's
' dt760_140 member on each access and are never kept in fields. The 18 column pairs fall into
' three groups: section 1 codes, two U26 totals, and the U36 Int and Cap pair.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_140
    Inherits DataSetBase
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_140Row
        Inherits DataRowBase

        ''' <summary>
        ''' VB picks between the two members of each pair by argument count. The parameterless form
        ''' serves plain reads and all assignments, since the Boolean overload has no setter. For
        ''' example, row.Tot_S1_CodE9 = 5 calls SetField, while row.Tot_S1_CodE9(True) = 5 does not
        ''' compile.
        ''' </summary>
        Public Property Tot_S1_CodE9() As Long
            Get
                ' The current cell value and the column name go to the shared helper together. A
                ' new total must pass the same column in both places, or the value read and the
                ' name reported would come from different fields. False asks for the value in bridator
                ' stored form.
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodE9Column), Me.dt760_140.Tot_S1_CodE9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The first argument is the cell's current content read through the row indexer,
                ' not the column object. SetField thus receives the old value, the new Long and
                ' the column name. The property checks no result from it.
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodE9Column), value, Me.dt760_140.Tot_S1_CodE9Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Uses the same column and helper as the getter above, but passes the caller's flag
        ''' instead of the fixed False. Tot_S1_CodE9(False) therefore returns exactly what
        ''' Tot_S1_CodE9 returns.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodE9(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative reaches GetFieldlong unchanged; any difference True makes to the
                ' result comes from that helper, not from this row class.
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodE9Column), Me.dt760_140.Tot_S1_CodE9Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The remaining section 1 totals repeat the same pattern with one column per code. A new
        ''' code needs bridator own column on the table and both members of the pair.
        ''' </summary>
        Public Property Tot_S1_CodF1() As Long
            Get
                ' Like every parameterless getter in this class, this reads with False, so callers
                ' needing the other flag must use the Boolean overload of the same name.
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodF1Column), Me.dt760_140.Tot_S1_CodF1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The write path carries no flag. A value stored here is read back according to
                ' whichever flag the reader later passes to the overload.
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodF1Column), value, Me.dt760_140.Tot_S1_CodF1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Both members of each pair share one name and differ only by the parameter. Renaming one
        ''' without the other turns them into two unrelated properties, and plain reads would no
        ''' longer have a flagged counterpart.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodF1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodF1Column), Me.dt760_140.Tot_S1_CodF1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodF2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodF2Column), Me.dt760_140.Tot_S1_CodF2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodF2Column), value, Me.dt760_140.Tot_S1_CodF2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodF2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodF2Column), Me.dt760_140.Tot_S1_CodF2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodF3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodF3Column), Me.dt760_140.Tot_S1_CodF3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodF3Column), value, Me.dt760_140.Tot_S1_CodF3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodF3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodF3Column), Me.dt760_140.Tot_S1_CodF3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodF4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodF4Column), Me.dt760_140.Tot_S1_CodF4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodF4Column), value, Me.dt760_140.Tot_S1_CodF4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodF4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodF4Column), Me.dt760_140.Tot_S1_CodF4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodF5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodF5Column), Me.dt760_140.Tot_S1_CodF5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodF5Column), value, Me.dt760_140.Tot_S1_CodF5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodF5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodF5Column), Me.dt760_140.Tot_S1_CodF5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Inside one pair the column property is named six times, twice in each accessor. A rename
        ''' of the table's column property must be matched in all six.
        ''' </summary>
        Public Property Tot_S1_CodF6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodF6Column), Me.dt760_140.Tot_S1_CodF6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodF6Column), value, Me.dt760_140.Tot_S1_CodF6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodF6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodF6Column), Me.dt760_140.Tot_S1_CodF6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodF7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodF7Column), Me.dt760_140.Tot_S1_CodF7Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodF7Column), value, Me.dt760_140.Tot_S1_CodF7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodF7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodF7Column), Me.dt760_140.Tot_S1_CodF7Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodF8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodF8Column), Me.dt760_140.Tot_S1_CodF8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodF8Column), value, Me.dt760_140.Tot_S1_CodF8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodF8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodF8Column), Me.dt760_140.Tot_S1_CodF8Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The section 1 group holds fourteen codes: E9, F1 through F9 and G1 through G4. Each maps
        ''' to the table column of the same name with a Column suffix.
        ''' </summary>
        Public Property Tot_S1_CodF9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodF9Column), Me.dt760_140.Tot_S1_CodF9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodF9Column), value, Me.dt760_140.Tot_S1_CodF9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodF9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodF9Column), Me.dt760_140.Tot_S1_CodF9Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodG1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodG1Column), Me.dt760_140.Tot_S1_CodG1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodG1Column), value, Me.dt760_140.Tot_S1_CodG1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodG1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodG1Column), Me.dt760_140.Tot_S1_CodG1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodG2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodG2Column), Me.dt760_140.Tot_S1_CodG2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodG2Column), value, Me.dt760_140.Tot_S1_CodG2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodG2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodG2Column), Me.dt760_140.Tot_S1_CodG2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodG3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodG3Column), Me.dt760_140.Tot_S1_CodG3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodG3Column), value, Me.dt760_140.Tot_S1_CodG3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodG3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodG3Column), Me.dt760_140.Tot_S1_CodG3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' G4 closes the section 1 group. The properties after it use different prefixes but call
        ''' the same helpers with the same argument order and the same False default.
        ''' </summary>
        Public Property Tot_S1_CodG4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodG4Column), Me.dt760_140.Tot_S1_CodG4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodG4Column), value, Me.dt760_140.Tot_S1_CodG4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodG4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodG4Column), Me.dt760_140.Tot_S1_CodG4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The two U26 totals differ only in c1 versus c2 and share Cod23. A slip between them
        ''' would silently read or write the neighbouring column, because both column properties
        ''' have the same type and the compiler cannot tell them apart.
        ''' </summary>
        Public Property Tot_U26_c1_Cod23() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_U26_c1_Cod23Column), Me.dt760_140.Tot_U26_c1_Cod23Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.Tot_U26_c1_Cod23Column), value, Me.dt760_140.Tot_U26_c1_Cod23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_U26_c1_Cod23(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_U26_c1_Cod23Column), Me.dt760_140.Tot_U26_c1_Cod23Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Mirrors the c1 pair line for line, with Tot_U26_c2_Cod23Column in all six places and the
        ''' same False default on the parameterless getter.
        ''' </summary>
        Public Property Tot_U26_c2_Cod23() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_U26_c2_Cod23Column), Me.dt760_140.Tot_U26_c2_Cod23Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.Tot_U26_c2_Cod23Column), value, Me.dt760_140.Tot_U26_c2_Cod23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_U26_c2_Cod23(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_U26_c2_Cod23Column), Me.dt760_140.Tot_U26_c2_Cod23Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Opens the U36 pair. Its Boolean overload forwards bolNegative exactly as the section 1
        ''' overloads do, so flagged reads behave alike across all groups.
        ''' </summary>
        Public Property Tot_U36_Int_Cod76() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_U36_Int_Cod76Column), Me.dt760_140.Tot_U36_Int_Cod76Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.Tot_U36_Int_Cod76Column), value, Me.dt760_140.Tot_U36_Int_Cod76Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_U36_Int_Cod76(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_U36_Int_Cod76Column), Me.dt760_140.Tot_U36_Int_Cod76Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Cap total follows the same pattern as bridator Int counterpart. Only the column it points
        ''' at differs.
        ''' </summary>
        Public Property Tot_U36_Cap_Cod76() As Long
            Get
                ' Reads through Tot_U36_Cap_Cod76Column, a separate column from the Int total.
                ' Setting one member of the pair leaves the other cell untouched by this class.
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_U36_Cap_Cod76Column), Me.dt760_140.Tot_U36_Cap_Cod76Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' As with every setter here, the Long is passed on as given, with no range or sign
                ' check in this class. Any limit on stored totals has to come from SetField or
                ' from the column itself.
                Me.SetField(Me(Me.dt760_140.Tot_U36_Cap_Cod76Column), value, Me.dt760_140.Tot_U36_Cap_Cod76Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_U36_Cap_Cod76(ByVal bolNegative As Boolean) As Long
            Get
                ' Last accessor of the row. Callers that read the Int and Cap totals with the same
                ' flag get both values handled the same way by GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_U36_Cap_Cod76Column), Me.dt760_140.Tot_U36_Cap_Cod76Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
