' Gives each row of the dataset typed Int64 access to twenty numeric(18, 0) columns, grouped by
' the prefixes S21 to S25. Every property reads through GetFieldInt64 and writes through SetField,
' both inherited from DataRowBase. Each call receives the row's current cell for the column,
' looked up by its DataColumn, together with that column's name. Most columns appear in two forms
' under one name: a read/write property whose getter passes False as the third argument, and a
' read-only overload that passes on the caller's bolNegative flag instead.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_199
    Inherits DataSetBase

    Partial Public Class _760_199Row
        Inherits DataRowBase

#Region "S21_c1 (numeric(18, 0))"
        ''' <summary>
        ''' Comparto: durata breve
        ''' </summary>
        Public Property S21_c1() As Int64
            Get
                ' The cell is found through the DataColumn object, while the column name travels
                ' separately as the second argument. That name is read from ColumnName at run
                ' time, so it follows the table definition rather than any literal here. Passing
                ' the constant False means the plain property never asks GetFieldInt64 for its
                ' flagged behaviour; callers who need it must use the overload below.
                Return GetFieldInt64(Me(dt760_199.S21_c1Column), dt760_199.S21_c1Column.ColumnName, False)
            End Get
            Set(value As Int64)
                ' SetField gets the current cell, the new value and the column name. A numeric(18,
                ' 0) column holds at most 18 digits, so 999,999,999,999,999,999 is the largest
                ' value it describes. That fits inside Int64, whose maximum is
                ' 9,223,372,036,854,775,807. Int64 values above 18 digits can still be passed
                ' here, but they are outside what the column type describes.
                SetField(Me(dt760_199.S21_c1Column), value, dt760_199.S21_c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic tells this overload apart from the property above only by its Boolean
        ''' parameter. row.S21_c1 reaches the read/write form and row.S21_c1(True) reaches this one.
        ''' Because it is ReadOnly, it cannot be assigned, so every write goes through the
        ''' parameterless form.
        ''' </summary>
        Public ReadOnly Property S21_c1(bolNegative As Boolean) As Int64
            Get
                ' The only difference from the parameterless getter is that bolNegative comes from
                ' the caller. S21_c1(False) therefore makes exactly the same GetFieldInt64 call as
                ' S21_c1.
                Return GetFieldInt64(Me(dt760_199.S21_c1Column), dt760_199.S21_c1Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "S21_c2 (numeric(18, 0))"
        ''' <summary>
        ''' Comparto: durata media
        ''' </summary>
        Public Property S21_c2() As Int64
            Get
                ' The pattern of S21_c1 repeats here, bound to S21_c2Column. Each region must use
                ' one column in every reference: the cell lookup and the ColumnName in the getter,
                ' the setter and the overload. Otherwise a getter and setter under one name would
                ' touch different cells.
                Return GetFieldInt64(Me(dt760_199.S21_c2Column), dt760_199.S21_c2Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_199.S21_c2Column), value, dt760_199.S21_c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag overload mirrors the getter above, changing only the third argument, so both
        ''' read the same cell of S21_c2Column.
        ''' </summary>
        Public ReadOnly Property S21_c2(bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64(Me(dt760_199.S21_c2Column), dt760_199.S21_c2Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "S21_c3 (numeric(18, 0))"
        ''' <summary>
        '''  Comparto: durata lunga
        ''' </summary>
        Public Property S21_c3() As Int64
            Get
                ' Suffixes restart in each prefix group, so a suffix alone does not identify a
                ' column. S21_c3 and S22_c3 are separate cells bound to separate DataColumn
                ' objects.
                Return GetFieldInt64(Me(dt760_199.S21_c3Column), dt760_199.S21_c3Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_199.S21_c3Column), value, dt760_199.S21_c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S21_c3(bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64(Me(dt760_199.S21_c3Column), dt760_199.S21_c3Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "S21_c4 (numeric(18, 0))"
        ''' <summary>
        '''  Comparto: mista (solo azioni)
        ''' </summary>
        Public Property S21_c4() As Int64
            Get
                ' S21_c4 and S22_c4 share a suffix but carry different summaries, so code that
                ' matches columns by suffix across groups would pair different meanings.
                Return GetFieldInt64(Me(dt760_199.S21_c4Column), dt760_199.S21_c4Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_199.S21_c4Column), value, dt760_199.S21_c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S21_c4(bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64(Me(dt760_199.S21_c4Column), dt760_199.S21_c4Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "S21_c5 (numeric(18, 0))"
        ''' <summary>
        ''' Comparto: flessibile (comparti multipli)
        ''' </summary>
        Public Property S21_c5() As Int64
            Get
                ' The getter reads S21_c5Column by object and by name, following the same
                ' two-argument lookup as every other getter in the row.
                Return GetFieldInt64(Me(dt760_199.S21_c5Column), dt760_199.S21_c5Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_199.S21_c5Column), value, dt760_199.S21_c5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S21_c5(bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64(Me(dt760_199.S21_c5Column), dt760_199.S21_c5Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "S21_c6 (numeric(18, 0))"
        ''' <summary>
        ''' Comparto: Flessibile (comparti obbligazionari)
        ''' </summary>
        Public Property S21_c6() As Int64
            Get
                ' S21_c6 closes the S21 group. S21 has six columns, while S22, S23 and S24 have
                ' four each.
                Return GetFieldInt64(Me(dt760_199.S21_c6Column), dt760_199.S21_c6Column.ColumnName, False)
            End Get
            Set(value As Int64)
                ' Assigning through this setter updates only the S21_c6 cell. No property here
                ' totals the six S21 columns, so any sum over them must be computed by the caller.
                SetField(Me(dt760_199.S21_c6Column), value, dt760_199.S21_c6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S21_c6(bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64(Me(dt760_199.S21_c6Column), dt760_199.S21_c6Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "S22_c1 (numeric(18, 0))"
        ''' <summary>
        ''' Comparto: durata breve
        ''' </summary>
        Public Property S22_c1() As Int64
            Get
                ' The S22 group begins here with four columns, c1 to c4. Its first three reuse the
                ' summaries of S21_c1 to S21_c3, but they read separate cells.
                Return GetFieldInt64(Me(dt760_199.S22_c1Column), dt760_199.S22_c1Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_199.S22_c1Column), value, dt760_199.S22_c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like every flagged overload, this one reads S22_c1Column; the flag changes how
        ''' GetFieldInt64 is asked to treat the value, not which cell is read.
        ''' </summary>
        Public ReadOnly Property S22_c1(bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64(Me(dt760_199.S22_c1Column), dt760_199.S22_c1Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "S22_c2 (numeric(18, 0))"
        ''' <summary>
        ''' Comparto: durata media
        ''' </summary>
        Public Property S22_c2() As Int64
            Get
                Return GetFieldInt64(Me(dt760_199.S22_c2Column), dt760_199.S22_c2Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_199.S22_c2Column), value, dt760_199.S22_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S22_c2(bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64(Me(dt760_199.S22_c2Column), dt760_199.S22_c2Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "S22_c3 (numeric(18, 0))"
        ''' <summary>
        '''  Comparto: durata lunga
        ''' </summary>
        Public Property S22_c3() As Int64
            Get
                Return GetFieldInt64(Me(dt760_199.S22_c3Column), dt760_199.S22_c3Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_199.S22_c3Column), value, dt760_199.S22_c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S22_c3(bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64(Me(dt760_199.S22_c3Column), dt760_199.S22_c3Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "S22_c4 (numeric(18, 0))"
        ''' <summary>
        ''' Comparto: flessibile (comparti multipli)
        ''' </summary>
        Public Property S22_c4() As Int64
            Get
                ' S22_c4 pairs with the summary that S21_c5 carries, not with S21_c4. Suffixes
                ' therefore cannot be used to line up the S21 and S22 groups.
                Return GetFieldInt64(Me(dt760_199.S22_c4Column), dt760_199.S22_c4Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_199.S22_c4Column), value, dt760_199.S22_c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S22_c4(bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64(Me(dt760_199.S22_c4Column), dt760_199.S22_c4Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "S23_c1 (numeric(18, 0))"
        ''' <summary>
        ''' Comparto: durata breve
        ''' </summary>
        Public Property S23_c1() As Int64
            Get
                ' S23 repeats the four-column layout of S22, with the same summaries in the same
                ' suffix order.
                Return GetFieldInt64(Me(dt760_199.S23_c1Column), dt760_199.S23_c1Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_199.S23_c1Column), value, dt760_199.S23_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S23_c1(bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64(Me(dt760_199.S23_c1Column), dt760_199.S23_c1Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "S23_c2 (numeric(18, 0))"
        ''' <summary>
        ''' Comparto: durata media
        ''' </summary>
        Public Property S23_c2() As Int64
            Get
                Return GetFieldInt64(Me(dt760_199.S23_c2Column), dt760_199.S23_c2Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_199.S23_c2Column), value, dt760_199.S23_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S23_c2(bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64(Me(dt760_199.S23_c2Column), dt760_199.S23_c2Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "S23_c3 (numeric(18, 0))"
        ''' <summary>
        '''  Comparto: durata lunga
        ''' </summary>
        Public Property S23_c3() As Int64
            Get
                Return GetFieldInt64(Me(dt760_199.S23_c3Column), dt760_199.S23_c3Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_199.S23_c3Column), value, dt760_199.S23_c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S23_c3(bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64(Me(dt760_199.S23_c3Column), dt760_199.S23_c3Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "S23_c4 (numeric(18, 0))"
        ''' <summary>
        ''' Comparto: flessibile (comparti multipli)
        ''' </summary>
        Public Property S23_c4() As Int64
            Get
                ' As with S22_c4, the fourth S23 column carries the summary of S21_c5.
                Return GetFieldInt64(Me(dt760_199.S23_c4Column), dt760_199.S23_c4Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_199.S23_c4Column), value, dt760_199.S23_c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S23_c4(bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64(Me(dt760_199.S23_c4Column), dt760_199.S23_c4Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "S24_c1 (numeric(18, 0))"
        ''' <summary>
        ''' Comparto: durata breve
        ''' </summary>
        Public Property S24_c1() As Int64
            Get
                ' S24 is the last four-column group and follows the S22 and S23 layout exactly.
                Return GetFieldInt64(Me(dt760_199.S24_c1Column), dt760_199.S24_c1Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_199.S24_c1Column), value, dt760_199.S24_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S24_c1(bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64(Me(dt760_199.S24_c1Column), dt760_199.S24_c1Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "S24_c2 (numeric(18, 0))"
        ''' <summary>
        ''' Comparto: durata media
        ''' </summary>
        Public Property S24_c2() As Int64
            Get
                Return GetFieldInt64(Me(dt760_199.S24_c2Column), dt760_199.S24_c2Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_199.S24_c2Column), value, dt760_199.S24_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S24_c2(bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64(Me(dt760_199.S24_c2Column), dt760_199.S24_c2Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "S24_c3 (numeric(18, 0))"
        ''' <summary>
        '''  Comparto: durata lunga
        ''' </summary>
        Public Property S24_c3() As Int64
            Get
                Return GetFieldInt64(Me(dt760_199.S24_c3Column), dt760_199.S24_c3Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_199.S24_c3Column), value, dt760_199.S24_c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S24_c3(bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64(Me(dt760_199.S24_c3Column), dt760_199.S24_c3Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "S24_c4 (numeric(18, 0))"
        ''' <summary>
        ''' Comparto: flessibile (comparti multipli)
        ''' </summary>
        Public Property S24_c4() As Int64
            Get
                ' The getter passes False; reading S24_c4 with the flag needs the overload that
                ' follows.
                Return GetFieldInt64(Me(dt760_199.S24_c4Column), dt760_199.S24_c4Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_199.S24_c4Column), value, dt760_199.S24_c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S24_c4(bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64(Me(dt760_199.S24_c4Column), dt760_199.S24_c4Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "S25_c1 (numeric(18, 0))"
        ''' <summary>
        ''' Prodotto strutturato
        ''' </summary>
        Public Property S25_c1() As Int64
            Get
                ' S25 holds two columns and, unlike the earlier groups, does not share its
                ' summaries with any other group.
                Return GetFieldInt64(Me(dt760_199.S25_c1Column), dt760_199.S25_c1Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_199.S25_c1Column), value, dt760_199.S25_c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the last flagged overload in the row; S25_c2 below has none.
        ''' </summary>
        Public ReadOnly Property S25_c1(bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64(Me(dt760_199.S25_c1Column), dt760_199.S25_c1Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "S25_c2 (numeric(18, 0))"
        ''' <summary>
        ''' Altro prodotto
        ''' </summary>
        Public Property S25_c2() As Int64
            Get
                ' S25_c2 is the only column without a parameterised overload. In the shown code,
                ' GetFieldInt64 is therefore reached with False whenever this column is read.
                Return GetFieldInt64(Me(dt760_199.S25_c2Column), dt760_199.S25_c2Column.ColumnName, False)
            End Get
            Set(value As Int64)
                ' Writing follows the same SetField call as every other column; the missing
                ' overload does not affect assignment.
                SetField(Me(dt760_199.S25_c2Column), value, dt760_199.S25_c2Column.ColumnName)
            End Set
        End Property
#End Region


    End Class


End Class
