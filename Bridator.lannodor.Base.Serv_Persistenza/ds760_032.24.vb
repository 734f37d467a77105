' Exposes the decimal amounts stored in one row of the ds760_032 data set as typed properties,
' each bound to a single column of dt760_032. Apart from ImpSos23_Q14_4, every amount has two
' members: a parameterless read/write property whose getter calls GetFieldDec with bolNegative
' fixed to False and whose setter passes the value to SetField, and a read-only overload that
' forwards the caller's bolNegative instead. Every read and write goes through the row's own
' column indexer, so the row is the only state these members share, and they need no call order.
Imports System.Data.SqlClient
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_032
    Inherits DataSetBase


    Partial Public Class _760_032Row
        Inherits DataRowBase

#Region "Get/Set fields"

        ' _______________ dichContr.quadro23.importi.importoSos23_Q14_4
        Public ReadOnly Property ImpSos23_Q14_4(ByVal bolNegative As Boolean) As Decimal
            Get
                ' ImpSos23_Q14_4 has only this flagged read-only form. Every read must therefore
                ' state bolNegative explicitly, because no parameterless property of that name is
                ' declared here for a call without an argument to resolve to.
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q14_4Column), dt760_032.ImpSos23_Q14_4Column.ColumnName, bolNegative)
            End Get
        End Property

        ' _______________ dichContr.quadro23.importi.importoSos23_Q14_5
        Public Property ImpSos23_Q14_5() As Decimal
            Get
                ' The getter hands GetFieldDec the raw cell value from the row indexer, the column
                ' name and False. That makes ImpSos23_Q14_5 and ImpSos23_Q14_5(False) identical
                ' calls that return the same amount.
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q14_5Column), dt760_032.ImpSos23_Q14_5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The name passed to SetField is read from the same column object used for the
                ' indexer lookup, so the two always agree. They can only disagree if one
                ' expression is edited to point at another column.
                Me.SetField(Me(dt760_032.ImpSos23_Q14_5Column), value, dt760_032.ImpSos23_Q14_5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload shares bridator name with the read/write property above. Visual Basic picks it
        ''' by argument count, so leaving out the argument selects the writable form.
        ''' </summary>
        Public ReadOnly Property ImpSos23_Q14_5(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This differs from the parameterless getter only in the third argument.
                ' ImpSos23_Q14_5(True) sends True to GetFieldDec for the same cell, and any
                ' difference from the plain read comes from GetFieldDec alone.
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q14_5Column), dt760_032.ImpSos23_Q14_5Column.ColumnName, bolNegative)
            End Get
        End Property

        ' _______________ dichContr.quadro23.importi.importoSos23_Q19_2
        Public Property ImpSos23_Q19_2() As Decimal
            Get
                ' This follows the same read pattern as the Q14_5 pair: one column, looked up
                ' once, with bolNegative fixed to False.
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q19_2Column), dt760_032.ImpSos23_Q19_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The value goes to SetField unchanged; any conversion or validation of the
                ' decimal is left to SetField.
                Me.SetField(Me(dt760_032.ImpSos23_Q19_2Column), value, dt760_032.ImpSos23_Q19_2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The read-only overload has the same column lookup as the property above. When copying a
        ''' pair for a new amount, all four column references must be changed together, or a read
        ''' would fetch one column while reporting another column's name.
        ''' </summary>
        Public ReadOnly Property ImpSos23_Q19_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q19_2Column), dt760_032.ImpSos23_Q19_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Ires amount sits under the same header as ImpSos23_Q19_2 but maps to bridator own column,
        ''' ImpSos23_Q19_2IresColumn. Writing one never changes the other.
        ''' </summary>
        Public Property ImpSos23_Q19_2Ires() As Decimal
            Get
                ' Because the Ires amount has its own column, a row can hold, for example, 100
                ' under ImpSos23_Q19_2 and 40 under ImpSos23_Q19_2Ires. Each getter then returns
                ' its own figure.
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q19_2IresColumn), dt760_032.ImpSos23_Q19_2IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.ImpSos23_Q19_2IresColumn), value, dt760_032.ImpSos23_Q19_2IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Calling ImpSos23_Q19_2Ires(False) gives the same result as the parameterless getter
        ''' above, since both send False and the same column to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property ImpSos23_Q19_2Ires(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q19_2IresColumn), dt760_032.ImpSos23_Q19_2IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' _______________ dichContr.quadro23.importi.importoSos23_Q19_3
        Public Property ImpSos23_Q19_3() As Decimal
            Get
                ' This is the first amount under the Q19_3 header. It uses the standard pair of
                ' the plain read with False and the flagged overload, bound to
                ' ImpSos23_Q19_3Column.
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q19_3Column), dt760_032.ImpSos23_Q19_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.ImpSos23_Q19_3Column), value, dt760_032.ImpSos23_Q19_3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is passed through unchanged, so ImpSos23_Q19_3(True) calls GetFieldDec(cell,
        ''' name, True) and ImpSos23_Q19_3 calls GetFieldDec(cell, name, False).
        ''' </summary>
        Public ReadOnly Property ImpSos23_Q19_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q19_3Column), dt760_032.ImpSos23_Q19_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the Ires companion of ImpSos23_Q19_3, built like the Q19_2 Ires pair. It stores
        ''' into ImpSos23_Q19_3IresColumn, so it is independent of ImpSos23_Q19_3.
        ''' </summary>
        Public Property ImpSos23_Q19_3Ires() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q19_3IresColumn), dt760_032.ImpSos23_Q19_3IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Writing here changes only the Ires column of the current row; the non-Ires Q19_3
                ' cell keeps whatever value it had.
                Me.SetField(Me(dt760_032.ImpSos23_Q19_3IresColumn), value, dt760_032.ImpSos23_Q19_3IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q19_3Ires(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q19_3IresColumn), dt760_032.ImpSos23_Q19_3IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' _______________ dichContr.quadro23.importi.importoSos23_Q24_2
        Public Property ImpSos23_Q24_2() As Decimal
            Get
                ' The Q24 amounts, numbered 2 and 3, follow the uniform pattern with one column
                ' each and no Ires companion.
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q24_2Column), dt760_032.ImpSos23_Q24_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.ImpSos23_Q24_2Column), value, dt760_032.ImpSos23_Q24_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q24_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q24_2Column), dt760_032.ImpSos23_Q24_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ' _______________ dichContr.quadro23.importi.importoSos23_Q24_3
        Public Property ImpSos23_Q24_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q24_3Column), dt760_032.ImpSos23_Q24_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The setter of ImpSos23_Q24_3 writes only ImpSos23_Q24_3Column, so setting it
                ' never alters ImpSos23_Q24_2.
                Me.SetField(Me(dt760_032.ImpSos23_Q24_3Column), value, dt760_032.ImpSos23_Q24_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q24_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q24_3Column), dt760_032.ImpSos23_Q24_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ' _______________ dichContr.quadro23.importi.importoSos23_Q52_2
        Public Property ImpSos23_Q52_2() As Decimal
            Get
                ' The Q52 amounts, numbered 2 and 3, use the same getter, setter and flagged
                ' reader, each bound to its own column.
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q52_2Column), dt760_032.ImpSos23_Q52_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.ImpSos23_Q52_2Column), value, dt760_032.ImpSos23_Q52_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q52_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q52_2Column), dt760_032.ImpSos23_Q52_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ' _______________ dichContr.quadro23.importi.importoSos23_Q52_3
        Public Property ImpSos23_Q52_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q52_3Column), dt760_032.ImpSos23_Q52_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.ImpSos23_Q52_3Column), value, dt760_032.ImpSos23_Q52_3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A caller choosing between ImpSos23_Q52_3 and ImpSos23_Q52_3(flag) picks only the
        ''' bolNegative value that reaches GetFieldDec; the cell read is the same.
        ''' </summary>
        Public ReadOnly Property ImpSos23_Q52_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q52_3Column), dt760_032.ImpSos23_Q52_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ' _______________ dichContr.quadro23.importi.importoSos23_Q58_2
        Public Property ImpSos23_Q58_2() As Decimal
            Get
                ' ImpSos23_Q58_2 is read from ImpSos23_Q58_2Column. The similarly named
                ' ImpSos23_Q58_2_2 below reads a different column.
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q58_2Column), dt760_032.ImpSos23_Q58_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.ImpSos23_Q58_2Column), value, dt760_032.ImpSos23_Q58_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q58_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q58_2Column), dt760_032.ImpSos23_Q58_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ' _______________ dichContr.quadro23.importi.importoSos23_Q58_2_2
        Public Property ImpSos23_Q58_2_2() As Decimal
            Get
                ' The _2_2 amount is bridator own column, not a second view of ImpSos23_Q58_2. Both
                ' getters and the setter must reference ImpSos23_Q58_2_2Column.
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q58_2_2Column), dt760_032.ImpSos23_Q58_2_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The write lands in ImpSos23_Q58_2_2Column only, so setting this amount leaves
                ' ImpSos23_Q58_2 as it was.
                Me.SetField(Me(dt760_032.ImpSos23_Q58_2_2Column), value, dt760_032.ImpSos23_Q58_2_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q58_2_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q58_2_2Column), dt760_032.ImpSos23_Q58_2_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ' _______________ dichContr.quadro23.importi.importoSos23_Q58_3
        Public Property ImpSos23_Q58_3() As Decimal
            Get
                ' The Q58_3 amount closes the Q58 group and follows the standard pattern on
                ' ImpSos23_Q58_3Column.
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q58_3Column), dt760_032.ImpSos23_Q58_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.ImpSos23_Q58_3Column), value, dt760_032.ImpSos23_Q58_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q58_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q58_3Column), dt760_032.ImpSos23_Q58_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ' _______________ dichContr.quadro23.importi.importoSos23_Q60_2
        Public Property ImpSos23_Q60_2() As Decimal
            Get
                ' The Q60 group mirrors Q58, with amounts numbered 2, 2_2 and 3, each in its own
                ' column.
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q60_2Column), dt760_032.ImpSos23_Q60_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.ImpSos23_Q60_2Column), value, dt760_032.ImpSos23_Q60_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q60_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q60_2Column), dt760_032.ImpSos23_Q60_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ' _______________ dichContr.quadro23.importi.importoSos23_Q60_2_2
        Public Property ImpSos23_Q60_2_2() As Decimal
            Get
                ' Like its Q58 counterpart, the _2_2 amount reads ImpSos23_Q60_2_2Column, so a row
                ' may hold, for example, 250 here and 0 under ImpSos23_Q60_2.
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q60_2_2Column), dt760_032.ImpSos23_Q60_2_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.ImpSos23_Q60_2_2Column), value, dt760_032.ImpSos23_Q60_2_2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged overload must reference the same _2_2 column as the read/write property, so
        ''' that ImpSos23_Q60_2_2(False) keeps matching ImpSos23_Q60_2_2.
        ''' </summary>
        Public ReadOnly Property ImpSos23_Q60_2_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q60_2_2Column), dt760_032.ImpSos23_Q60_2_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ' _______________ dichContr.quadro23.importi.importoSos23_Q60_3
        Public Property ImpSos23_Q60_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q60_3Column), dt760_032.ImpSos23_Q60_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Setting ImpSos23_Q60_3 touches only its own column; the other two Q60 amounts
                ' are unaffected.
                Me.SetField(Me(dt760_032.ImpSos23_Q60_3Column), value, dt760_032.ImpSos23_Q60_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q60_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q60_3Column), dt760_032.ImpSos23_Q60_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ' _______________ dichContr.quadro23.importi.importoSos23_Q92Sup_2
        Public Property ImpSos23_Q92Sup_2() As Decimal
            Get
                ' The Q92Sup amounts, numbered 2 and 3, are the last of the group and use the same
                ' three accessors, bound to the ImpSos23_Q92Sup_2 and ImpSos23_Q92Sup_3 columns.
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q92Sup_2Column), dt760_032.ImpSos23_Q92Sup_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.ImpSos23_Q92Sup_2Column), value, dt760_032.ImpSos23_Q92Sup_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q92Sup_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q92Sup_2Column), dt760_032.ImpSos23_Q92Sup_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ' _______________ dichContr.quadro23.importi.importoSos23_Q92Sup_3
        Public Property ImpSos23_Q92Sup_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q92Sup_3Column), dt760_032.ImpSos23_Q92Sup_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' As with every setter here, the column name passed to SetField comes from the
                ' column object itself, so no string literal needs to be kept in step.
                Me.SetField(Me(dt760_032.ImpSos23_Q92Sup_3Column), value, dt760_032.ImpSos23_Q92Sup_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q92Sup_3(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The last flagged reader forwards bolNegative unchanged to GetFieldDec. With
                ' False it returns the same amount as the ImpSos23_Q92Sup_3 getter.
                Return Me.GetFieldDec(Me(dt760_032.ImpSos23_Q92Sup_3Column), dt760_032.ImpSos23_Q92Sup_3Column.ColumnName, bolNegative)
            End Get
        End Property


#End Region

    End Class

End Class
