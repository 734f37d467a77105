' Exposes typed Long and String properties over the columns of one row of this dataset. Each
' property hands the row indexer's value for a column from dt760_289, plus that column's name, to
' the base helpers GetFieldlong, GetFieldString and SetField. Each Long column comes as a pair: a
' read/write property that always passes False as the last GetFieldlong argument, and a read-only
' overload that passes the caller's bolNegative instead. The row class declares no fields, so
' every read and write goes straight to the underlying column, and no call order is required.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_289
    Inherits DataSetBase

    Partial Public Class _760_289Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read/write form of a Long column. Reading it gives the same result as
        ''' NE9_EccImpEst(False), because both getters call GetFieldlong with identical arguments
        ''' apart from the flag, which is fixed at False here.
        ''' </summary>
        Public Property NE9_EccImpEst() As Long
            Get
                ' One column object supplies both the indexer key and the name string, so the
                ' value and the name cannot refer to different columns. New accessors should keep
                ' this pattern.
                Return GetFieldlong(Me(dt760_289.NE9_EccImpEstColumn), dt760_289.NE9_EccImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the column's current value first, then the new value, then the
                ' column name. No range or sign check is made here before the call.
                SetField(Me(dt760_289.NE9_EccImpEstColumn), Value, dt760_289.NE9_EccImpEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks this overload when an argument is given, for example row.NE9_EccImpEst(True).
        ''' It has no Set, so writes always go through the parameterless property above.
        ''' </summary>
        Public ReadOnly Property NE9_EccImpEst(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative reaches GetFieldlong unchanged as its third argument.
                Return GetFieldlong(Me(dt760_289.NE9_EccImpEstColumn), dt760_289.NE9_EccImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The second of four NE9 Long columns. It uses the same read/write property and flag
        ''' overload as NE9_EccImpEst and differs only in the column it addresses.
        ''' </summary>
        Public Property NE9_Credito() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE9_CreditoColumn), dt760_289.NE9_CreditoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_289.NE9_CreditoColumn), Value, dt760_289.NE9_CreditoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only the flag differs from the getter above, so NE9_Credito(False) and NE9_Credito
        ''' return the same value for the same row state.
        ''' </summary>
        Public ReadOnly Property NE9_Credito(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE9_CreditoColumn), dt760_289.NE9_CreditoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The third NE9 Long column, built on the same pair pattern.
        ''' </summary>
        Public Property NE9_EccImpNazRes() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE9_EccImpNazResColumn), dt760_289.NE9_EccImpNazResColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_289.NE9_EccImpNazResColumn), Value, dt760_289.NE9_EccImpNazResColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing True or False here changes only the third GetFieldlong argument. The column and
        ''' name stay those of NE9_EccImpNazRes.
        ''' </summary>
        Public ReadOnly Property NE9_EccImpNazRes(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE9_EccImpNazResColumn), dt760_289.NE9_EccImpNazResColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The fourth and last NE9 Long column.
        ''' </summary>
        Public Property NE9_EccImpEstRes() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE9_EccImpEstResColumn), dt760_289.NE9_EccImpEstResColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_289.NE9_EccImpEstResColumn), Value, dt760_289.NE9_EccImpEstResColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE9_EccImpEstRes(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE9_EccImpEstResColumn), dt760_289.NE9_EccImpEstResColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns have no bolNegative overload, because GetFieldString is called with just
        ''' the value and the column name.
        ''' </summary>
        Public Property NE10_CodEst() As String
            Get
                ' No DBNull or Nothing check is made before the call, so whatever GetFieldString
                ' returns for an empty column is what callers see.
                Return GetFieldString(Me(dt760_289.NE10_CodEstColumn), dt760_289.NE10_CodEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The value goes to SetField as given, including Nothing. No trimming or length
                ' check happens here.
                SetField(Me(dt760_289.NE10_CodEstColumn), Value, dt760_289.NE10_CodEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The second of the three NE10 String columns, with the same plain get/set forwarding as
        ''' NE10_CodEst.
        ''' </summary>
        Public Property NE10_Art168ter() As String
            Get
                Return GetFieldString(Me(dt760_289.NE10_Art168terColumn), dt760_289.NE10_Art168terColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_289.NE10_Art168terColumn), Value, dt760_289.NE10_Art168terColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The third NE10 String column. Like the other two, it has a single property with no
        ''' overload.
        ''' </summary>
        Public Property NE10_CasiPar() As String
            Get
                Return GetFieldString(Me(dt760_289.NE10_CasiParColumn), dt760_289.NE10_CasiParColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_289.NE10_CasiParColumn), Value, dt760_289.NE10_CasiParColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The first of nine numbered NE11 Long columns, c1 through c9. Each has the same
        ''' read/write property and bolNegative overload. Adding another means copying one pair and
        ''' pointing all three accessor bodies at the new column object.
        ''' </summary>
        Public Property NE11_EccImpNazc1() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE11_EccImpNazc1Column), dt760_289.NE11_EccImpNazc1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_289.NE11_EccImpNazc1Column), Value, dt760_289.NE11_EccImpNazc1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for c1. The column and name are the same ones the property above uses.
        ''' </summary>
        Public ReadOnly Property NE11_EccImpNazc1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE11_EccImpNazc1Column), dt760_289.NE11_EccImpNazc1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' c2 follows the c1 pattern exactly. Only the column object changes.
        ''' </summary>
        Public Property NE11_EccImpNazc2() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE11_EccImpNazc2Column), dt760_289.NE11_EccImpNazc2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_289.NE11_EccImpNazc2Column), Value, dt760_289.NE11_EccImpNazc2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE11_EccImpNazc2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE11_EccImpNazc2Column), dt760_289.NE11_EccImpNazc2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' c3: the getter passes False, the setter forwards the current value, the new value and
        ''' the name.
        ''' </summary>
        Public Property NE11_EccImpNazc3() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE11_EccImpNazc3Column), dt760_289.NE11_EccImpNazc3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_289.NE11_EccImpNazc3Column), Value, dt760_289.NE11_EccImpNazc3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE11_EccImpNazc3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE11_EccImpNazc3Column), dt760_289.NE11_EccImpNazc3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' c4: the same pair. Assigning a value and then reading it with (False) goes through the
        ''' same column both times.
        ''' </summary>
        Public Property NE11_EccImpNazc4() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE11_EccImpNazc4Column), dt760_289.NE11_EccImpNazc4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_289.NE11_EccImpNazc4Column), Value, dt760_289.NE11_EccImpNazc4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE11_EccImpNazc4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE11_EccImpNazc4Column), dt760_289.NE11_EccImpNazc4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' c5: the same pattern. Each NE11 column is independent, so setting one leaves the others
        ''' untouched.
        ''' </summary>
        Public Property NE11_EccImpNazc5() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE11_EccImpNazc5Column), dt760_289.NE11_EccImpNazc5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_289.NE11_EccImpNazc5Column), Value, dt760_289.NE11_EccImpNazc5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE11_EccImpNazc5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE11_EccImpNazc5Column), dt760_289.NE11_EccImpNazc5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' c6 of the nine NE11 columns.
        ''' </summary>
        Public Property NE11_EccImpNazc6() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE11_EccImpNazc6Column), dt760_289.NE11_EccImpNazc6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_289.NE11_EccImpNazc6Column), Value, dt760_289.NE11_EccImpNazc6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE11_EccImpNazc6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE11_EccImpNazc6Column), dt760_289.NE11_EccImpNazc6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' c7 of the nine NE11 columns. The getter and setter both address NE11_EccImpNazc7Column.
        ''' </summary>
        Public Property NE11_EccImpNazc7() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE11_EccImpNazc7Column), dt760_289.NE11_EccImpNazc7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_289.NE11_EccImpNazc7Column), Value, dt760_289.NE11_EccImpNazc7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE11_EccImpNazc7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE11_EccImpNazc7Column), dt760_289.NE11_EccImpNazc7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' c8 of the nine NE11 columns.
        ''' </summary>
        Public Property NE11_EccImpNazc8() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE11_EccImpNazc8Column), dt760_289.NE11_EccImpNazc8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_289.NE11_EccImpNazc8Column), Value, dt760_289.NE11_EccImpNazc8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE11_EccImpNazc8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE11_EccImpNazc8Column), dt760_289.NE11_EccImpNazc8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' c9, the last NE11 column. When copying this block, each of its three bodies names c9
        ''' twice, and all six references must change together.
        ''' </summary>
        Public Property NE11_EccImpNazc9() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE11_EccImpNazc9Column), dt760_289.NE11_EccImpNazc9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_289.NE11_EccImpNazc9Column), Value, dt760_289.NE11_EccImpNazc9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE11_EccImpNazc9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE11_EccImpNazc9Column), dt760_289.NE11_EccImpNazc9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' NE12 holds three numbered Long columns, c1 to c3, built on the same pattern as the NE11
        ''' group.
        ''' </summary>
        Public Property NE12_EccImpEstc1() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE12_EccImpEstc1Column), dt760_289.NE12_EccImpEstc1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_289.NE12_EccImpEstc1Column), Value, dt760_289.NE12_EccImpEstc1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flag overload for NE12 c1. NE12_EccImpEstc1(False) equals the parameterless
        ''' read.
        ''' </summary>
        Public ReadOnly Property NE12_EccImpEstc1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE12_EccImpEstc1Column), dt760_289.NE12_EccImpEstc1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' c2 of the three NE12 columns.
        ''' </summary>
        Public Property NE12_EccImpEstc2() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE12_EccImpEstc2Column), dt760_289.NE12_EccImpEstc2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_289.NE12_EccImpEstc2Column), Value, dt760_289.NE12_EccImpEstc2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE12_EccImpEstc2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE12_EccImpEstc2Column), dt760_289.NE12_EccImpEstc2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' c3, the last NE12 column and the last accessor pair in the row class.
        ''' </summary>
        Public Property NE12_EccImpEstc3() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE12_EccImpEstc3Column), dt760_289.NE12_EccImpEstc3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_289.NE12_EccImpEstc3Column), Value, dt760_289.NE12_EccImpEstc3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE12_EccImpEstc3(ByVal bolNegative As Boolean) As Long
            Get
                ' Like every Long getter here, its result depends only on the current column value
                ' and the flag that GetFieldlong receives.
                Return GetFieldlong(Me(dt760_289.NE12_EccImpEstc3Column), dt760_289.NE12_EccImpEstc3Column.ColumnName, bolNegative)
            End Get
        End Property


    End Class

End Class
