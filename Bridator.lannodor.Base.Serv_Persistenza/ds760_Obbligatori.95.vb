' Maps decimal amounts stored in one table's columns onto typed properties of the nested row
' class, so callers handle Decimal values rather than raw cells. Each amount has a read-write
' property that reads through GetFieldDec with False and writes through SetField, plus a read-only
' overload that hands its Boolean to GetFieldDec unchanged. The cell and the name passed with it
' come from the same column object on dt760_032, so they cannot drift apart. No state is kept
' here: every access goes to the row's cell at that moment, and each property passes only its own
' column, so the order of reads and writes does not matter in this code.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_032Row
        Inherits DataRowBase

        '''<summary>
        ''' Snc_IaSos23_1a
        '''</summary>
        Public Property ImpSos23_Q09_5() As Decimal
            Get
                ' Me(column) is the DataRow indexer by column object, which yields an Object that
                ' can be DBNull.Value for an empty cell. Turning that into a Decimal, and deciding
                ' what an empty cell becomes, is left to GetFieldDec, which also receives the
                ' column name and False.
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q09_5Column), dt760_032.ImpSos23_Q09_5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The property does not assign the cell itself. SetField receives the cell's
                ' current value first, then the new Value, then the column name, and whatever
                ' change reaches the row happens there.
                SetField(Me(dt760_032.ImpSos23_Q09_5Column), Value, dt760_032.ImpSos23_Q09_5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload shares bridator name with the read-write property above and differs only by the
        ''' Boolean argument. Calling it with False gives the same result as the plain getter. It
        ''' has no setter, so writes always use the parameterless form.
        ''' </summary>
        Public ReadOnly Property ImpSos23_Q09_5(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Because Visual Basic lets both forms share the name, row.ImpSos23_Q09_5 with no
                ' argument binds to the read-write property. By contrast, row.ImpSos23_Q09_5(True)
                ' or row.ImpSos23_Q09_5(False) binds here and can only be read.
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q09_5Column), dt760_032.ImpSos23_Q09_5Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Snc_IaSos23_1b
        '''</summary>
        Public Property ImpSos23_Q14_2() As Decimal
            Get
                ' The name passed along is whatever ColumnName the column object carries at the
                ' time of the call, not the label in the summary above. Renaming the column at run
                ' time therefore changes what GetFieldDec receives.
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q14_2Column), dt760_032.ImpSos23_Q14_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Value reaches SetField exactly as the caller gave it. A Decimal such as 1234.565
                ' keeps all its digits, since nothing here rounds, scales or changes its sign.
                SetField(Me(dt760_032.ImpSos23_Q14_2Column), Value, dt760_032.ImpSos23_Q14_2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' An assignment such as row.ImpSos23_Q14_2(True) = 5D does not compile against this
        ''' overload, because it has no Set block.
        ''' </summary>
        Public ReadOnly Property ImpSos23_Q14_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q14_2Column), dt760_032.ImpSos23_Q14_2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Snc_IaSos23_1c
        '''</summary>
        Public Property ImpSos23_Q14_3() As Decimal
            Get
                ' While the row is inside BeginEdit, the indexer returns the proposed version of
                ' the cell, so a read made during an open edit sees values not yet committed with
                ' EndEdit.
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q14_3Column), dt760_032.ImpSos23_Q14_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Me(column) is evaluated before SetField runs. On a row in the Deleted state the
                ' indexer raises DeletedRowInaccessibleException, and SetField is never reached.
                SetField(Me(dt760_032.ImpSos23_Q14_3Column), Value, dt760_032.ImpSos23_Q14_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q14_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q14_3Column), dt760_032.ImpSos23_Q14_3Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Snc_IaSos23_1d
        '''</summary>
        Public Property ImpSos23_Q14_4() As Decimal
            Get
                ' Indexing by a DataColumn object requires that column to belong to this row's
                ' table. If the column object comes from another table, the indexer throws
                ' ArgumentException before GetFieldDec is called.
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q14_4Column), dt760_032.ImpSos23_Q14_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos23_Q14_4Column), Value, dt760_032.ImpSos23_Q14_4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q14_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q14_4Column), dt760_032.ImpSos23_Q14_4Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Snc_IaSos23_1e
        '''</summary>
        Public Property ImpSos23_Q14_5() As Decimal
            Get
                ' Q14_2 through Q14_5 are four separate columns read side by side. Nothing in
                ' these properties totals or cross-checks them, so any sum over them has to be
                ' computed by the caller.
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q14_5Column), dt760_032.ImpSos23_Q14_5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos23_Q14_5Column), Value, dt760_032.ImpSos23_Q14_5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q14_5(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Calls on different amounts share no arguments, so the Boolean chosen for one
                ' overload affects only that one read.
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q14_5Column), dt760_032.ImpSos23_Q14_5Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Snc_IaSos23_2a
        '''</summary>
        Public Property ImpSos23_Q19_2() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q19_2Column), dt760_032.ImpSos23_Q19_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos23_Q19_2Column), Value, dt760_032.ImpSos23_Q19_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q19_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q19_2Column), dt760_032.ImpSos23_Q19_2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Snc_IaSos23_2a_Ires
        '''</summary>
        Public Property ImpSos23_Q19_2Ires() As Decimal
            Get
                ' The Ires amount lives in bridator own column, separate from ImpSos23_Q19_2. Reading
                ' or writing one never touches the other, so both have to be set when both apply.
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q19_2IresColumn), dt760_032.ImpSos23_Q19_2IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Writing the Ires amount uses the same SetField call shape as the other amounts,
                ' with the Ires column supplying both the current cell value and the name.
                SetField(Me(dt760_032.ImpSos23_Q19_2IresColumn), Value, dt760_032.ImpSos23_Q19_2IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q19_2Ires(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q19_2IresColumn), dt760_032.ImpSos23_Q19_2IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Snc_IaSos23_2b
        '''</summary>
        Public Property ImpSos23_Q19_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q19_3Column), dt760_032.ImpSos23_Q19_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos23_Q19_3Column), Value, dt760_032.ImpSos23_Q19_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q19_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q19_3Column), dt760_032.ImpSos23_Q19_3Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Snc_IaSos23_2b_Ires
        '''</summary>
        Public Property ImpSos23_Q19_3Ires() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q19_3IresColumn), dt760_032.ImpSos23_Q19_3IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos23_Q19_3IresColumn), Value, dt760_032.ImpSos23_Q19_3IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Boolean reaches GetFieldDec untouched. This overload adds no logic of its own beyond
        ''' supplying that argument in place of the fixed False.
        ''' </summary>
        Public ReadOnly Property ImpSos23_Q19_3Ires(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q19_3IresColumn), dt760_032.ImpSos23_Q19_3IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Snc_IaSos23_3a
        '''</summary>
        Public Property ImpSos23_Q24_2() As Decimal
            Get
                ' The getter reads the cell on every call rather than caching it. A value put
                ' there by another path, such as writing the DataRow indexer directly or merging
                ' data into the dataset, is therefore seen by the next read.
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q24_2Column), dt760_032.ImpSos23_Q24_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos23_Q24_2Column), Value, dt760_032.ImpSos23_Q24_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q24_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q24_2Column), dt760_032.ImpSos23_Q24_2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Snc_IaSos23_3b
        '''</summary>
        Public Property ImpSos23_Q24_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q24_3Column), dt760_032.ImpSos23_Q24_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos23_Q24_3Column), Value, dt760_032.ImpSos23_Q24_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q24_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q24_3Column), dt760_032.ImpSos23_Q24_3Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Snc_IaSos23_7a
        '''</summary>
        Public Property ImpSos23_Q52_2() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q52_2Column), dt760_032.ImpSos23_Q52_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos23_Q52_2Column), Value, dt760_032.ImpSos23_Q52_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q52_2(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Calling this overload repeatedly re-reads the cell each time, and nothing from a
                ' previous call, neither the Boolean nor the result, is kept.
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q52_2Column), dt760_032.ImpSos23_Q52_2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Snc_IaSos23_7b
        '''</summary>
        Public Property ImpSos23_Q52_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q52_3Column), dt760_032.ImpSos23_Q52_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos23_Q52_3Column), Value, dt760_032.ImpSos23_Q52_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q52_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q52_3Column), dt760_032.ImpSos23_Q52_3Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Snc_IaSos23_8a
        '''</summary>
        Public Property ImpSos23_Q58_2() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q58_2Column), dt760_032.ImpSos23_Q58_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos23_Q58_2Column), Value, dt760_032.ImpSos23_Q58_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q58_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q58_2Column), dt760_032.ImpSos23_Q58_2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Snc_IaSos23_8a_quadro2
        '''</summary>
        Public Property ImpSos23_Q58_2_2() As Decimal
            Get
                ' ImpSos23_Q58_2_2 is a different column from ImpSos23_Q58_2 despite the shared
                ' prefix. Each holds bridator own value, and setting one leaves the other as it was.
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q58_2_2Column), dt760_032.ImpSos23_Q58_2_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos23_Q58_2_2Column), Value, dt760_032.ImpSos23_Q58_2_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q58_2_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q58_2_2Column), dt760_032.ImpSos23_Q58_2_2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Snc_IaSos23_8b
        '''</summary>
        Public Property ImpSos23_Q58_3() As Decimal
            Get
                ' Q58_3 sits between Q58_2_2 and Q60_2, but its position carries no meaning to the
                ' code. Properties can be reordered freely as long as each keeps its own column
                ' for both the cell and the name.
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q58_3Column), dt760_032.ImpSos23_Q58_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos23_Q58_3Column), Value, dt760_032.ImpSos23_Q58_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q58_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q58_3Column), dt760_032.ImpSos23_Q58_3Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Snc_IaSos23_8c
        '''</summary>
        Public Property ImpSos23_Q60_2() As Decimal
            Get
                ' Adding another amount to this row means repeating the whole pattern: a
                ' read-write property passing False, a read-only overload forwarding bolNegative,
                ' and the same column object used for both the cell and bridator name.
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q60_2Column), dt760_032.ImpSos23_Q60_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField receives Me(dt760_032.ImpSos23_Q60_2Column) and that same column's
                ' name. When this block is copied for a new amount, both references must be
                ' changed together, or one column's cell ends up paired with another column's
                ' name.
                SetField(Me(dt760_032.ImpSos23_Q60_2Column), Value, dt760_032.ImpSos23_Q60_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q60_2(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Like the other overloads, this one only reads, forwarding bolNegative so that
                ' the choice of that argument is made per call and never stored on the row.
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q60_2Column), dt760_032.ImpSos23_Q60_2Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
