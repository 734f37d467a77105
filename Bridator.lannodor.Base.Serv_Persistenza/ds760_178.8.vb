' Gives each row of the dataset typed read and write access to its columns, routing every get
' through GetFieldlong, GetFieldShort or GetFieldString and every set through SetField, all
' inherited from DataRowBase. Each accessor finds its column through the dt760_178 member and
' hands the helper both the current cell value, read with the DataRow indexer, and that column's
' name. Every Long column also has a read-only overload that takes a Boolean and forwards it to
' GetFieldlong, while the plain getter forwards False, so the two agree whenever the flag is
' False. The Short columns and the single String column have no such overload.
Imports System
Imports System.Data


Partial Public Class ds760_178
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_178Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        '''<summary>
        ''' Represents the strongly named DataColumn 'S12CompPos'.
        '''</summary>
        Public Property S12CompPos() As Long
            Get
                ' Each accessor names bridator column twice, once as the column object for the value
                ' and once for ColumnName. Both must refer to the same column, or the value of one
                ' field is handled under the name of another.
                Return Me.GetFieldlong(Me(Me.dt760_178.S12CompPosColumn), Me.dt760_178.S12CompPosColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' The setter passes the cell's current value, the new value and the column name,
                ' in that order, so SetField sees the old and new value of the same column in one
                ' call.
                Me.SetField(Me(Me.dt760_178.S12CompPosColumn), value, Me.dt760_178.S12CompPosColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB picks the property by argument count: row.S12CompPos reaches the Get above,
        ''' row.S12CompPos(True) reaches this one. This overload is read-only, so a flagged value
        ''' can be read but every write goes through the parameterless property.
        ''' </summary>
        Public ReadOnly Property S12CompPos(ByVal bolNegative As Boolean) As Long
            Get
                ' Identical to the plain getter except that the caller's flag replaces the literal
                ' False, so S12CompPos(False) and S12CompPos return the same result from
                ' GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_178.S12CompPosColumn), Me.dt760_178.S12CompPosColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        ''' Represents the strongly named DataColumn 'S12CompNeg'.
        '''</summary>
        Public Property S12CompNeg() As Long
            Get
                ' S12CompNeg reads its own column, not the S12CompPos column. Copying this pair
                ' for a new Long column means changing both column references on each line.
                Return Me.GetFieldlong(Me(Me.dt760_178.S12CompNegColumn), Me.dt760_178.S12CompNegColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_178.S12CompNegColumn), value, Me.dt760_178.S12CompNegColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same flagged overload as S12CompPos. For example, S12CompNeg(True) passes True to
        ''' GetFieldlong, and S12CompNeg(False) equals S12CompNeg.
        ''' </summary>
        Public ReadOnly Property S12CompNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S12CompNegColumn), Me.dt760_178.S12CompNegColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        ''' Represents the strongly named DataColumn 'S13_CodFis'.
        '''</summary>
        Public Property S13_CodFis() As String
            Get
                ' The String getter calls GetFieldString with only the cell value and the name.
                ' Unlike the Long getters it takes no Boolean, and no flagged overload exists for
                ' this column.
                Return Me.GetFieldString(Me(Me.dt760_178.S13_CodFisColumn), Me.dt760_178.S13_CodFisColumn.ColumnName)
            End Get
            Set(value As String)
                ' A String reaches the same SetField the numeric setters use, with arguments in
                ' the same order.
                Me.SetField(Me(Me.dt760_178.S13_CodFisColumn), value, Me.dt760_178.S13_CodFisColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        ''' Represents the strongly named DataColumn 'S13_Ritenute'.
        '''</summary>
        Public Property S13_Ritenute() As Long
            Get
                ' S13_Ritenute follows the Long pattern: False here, the caller's flag in the
                ' overload below.
                Return Me.GetFieldlong(Me(Me.dt760_178.S13_RitenuteColumn), Me.dt760_178.S13_RitenuteColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_178.S13_RitenuteColumn), value, Me.dt760_178.S13_RitenuteColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S13_Ritenute(ByVal bolNegative As Boolean) As Long
            Get
                ' Passes bolNegative straight through; nothing in this row class alters the flag
                ' before GetFieldlong sees it.
                Return Me.GetFieldlong(Me(Me.dt760_178.S13_RitenuteColumn), Me.dt760_178.S13_RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        ''' Represents the strongly named DataColumn 'S14_c1Num'.
        '''</summary>
        Public Property S14_c1Num() As Short
            Get
                ' Short columns read through GetFieldShort, which takes no flag, so S14_c1Num has
                ' a single Get and Set and cannot be called with a Boolean argument.
                Return Me.GetFieldShort(Me(Me.dt760_178.S14_c1NumColumn), Me.dt760_178.S14_c1NumColumn.ColumnName)
            End Get
            Set(value As Short)
                ' A Short value goes to SetField with the current cell value and the column name,
                ' the same order as the Long and String setters.
                Me.SetField(Me(Me.dt760_178.S14_c1NumColumn), value, Me.dt760_178.S14_c1NumColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        ''' Represents the strongly named DataColumn 'S14_c2Imp'.
        '''</summary>
        Public Property S14_c2Imp() As Long
            Get
                ' The plain getter fixes the flag at False; callers needing the other behaviour
                ' use the overload declared below.
                Return Me.GetFieldlong(Me(Me.dt760_178.S14_c2ImpColumn), Me.dt760_178.S14_c2ImpColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_178.S14_c2ImpColumn), value, Me.dt760_178.S14_c2ImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S14_c2Imp is an amount and gets the flagged overload, while bridator neighbours S14_c1Num and
        ''' S14_c3Num are counts and do not. The type of each column decides which pattern applies.
        ''' </summary>
        Public ReadOnly Property S14_c2Imp(ByVal bolNegative As Boolean) As Long
            Get
                ' Forwards bolNegative unchanged; with False this matches the plain S14_c2Imp
                ' getter.
                Return Me.GetFieldlong(Me(Me.dt760_178.S14_c2ImpColumn), Me.dt760_178.S14_c2ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        ''' Represents the strongly named DataColumn 'S14_c3Num'.
        '''</summary>
        Public Property S14_c3Num() As Short
            Get
                ' S14_c3Num mirrors S14_c1Num: a Short read with no flag and no overload.
                Return Me.GetFieldShort(Me(Me.dt760_178.S14_c3NumColumn), Me.dt760_178.S14_c3NumColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(Me.dt760_178.S14_c3NumColumn), value, Me.dt760_178.S14_c3NumColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        ''' Represents the strongly named DataColumn 'S14_c4Imp'.
        '''</summary>
        Public Property S14_c4Imp() As Long
            Get
                ' S14_c4Imp is the second Long column of the S14 group and, like S14_c2Imp, pairs
                ' a False getter with a flagged overload.
                Return Me.GetFieldlong(Me(Me.dt760_178.S14_c4ImpColumn), Me.dt760_178.S14_c4ImpColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_178.S14_c4ImpColumn), value, Me.dt760_178.S14_c4ImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only: S14_c4Imp(True) can be read, but assigning to it will not compile, since only
        ''' the parameterless property has a Set.
        ''' </summary>
        Public ReadOnly Property S14_c4Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S14_c4ImpColumn), Me.dt760_178.S14_c4ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        ''' Represents the strongly named DataColumn 'S15_c1Num'.
        '''</summary>
        Public Property S15_c1Num() As Short
            Get
                ' First Short column of the S15 group, built like S14_c1Num.
                Return Me.GetFieldShort(Me(Me.dt760_178.S15_c1NumColumn), Me.dt760_178.S15_c1NumColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(Me.dt760_178.S15_c1NumColumn), value, Me.dt760_178.S15_c1NumColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        ''' Represents the strongly named DataColumn 'S15_c2Imp'.
        '''</summary>
        Public Property S15_c2Imp() As Long
            Get
                ' The S15 group repeats the S14 layout exactly: Short, Long, Short, Long, with
                ' flagged overloads only on the Long columns.
                Return Me.GetFieldlong(Me(Me.dt760_178.S15_c2ImpColumn), Me.dt760_178.S15_c2ImpColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_178.S15_c2ImpColumn), value, Me.dt760_178.S15_c2ImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for S15_c2Imp; the parameter name is the only input that differs from the plain
        ''' getter.
        ''' </summary>
        Public ReadOnly Property S15_c2Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S15_c2ImpColumn), Me.dt760_178.S15_c2ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        ''' Represents the strongly named DataColumn 'S15_c3Num'.
        '''</summary>
        Public Property S15_c3Num() As Short
            Get
                ' S15_c3Num is a Short, so it gets GetFieldShort and no flagged overload, like the
                ' other Short columns.
                Return Me.GetFieldShort(Me(Me.dt760_178.S15_c3NumColumn), Me.dt760_178.S15_c3NumColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(Me.dt760_178.S15_c3NumColumn), value, Me.dt760_178.S15_c3NumColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        ''' Represents the strongly named DataColumn 'S15_c4Imp'.
        '''</summary>
        Public Property S15_c4Imp() As Long
            Get
                ' Plain getter for S15_c4Imp, fixed at False.
                Return Me.GetFieldlong(Me(Me.dt760_178.S15_c4ImpColumn), Me.dt760_178.S15_c4ImpColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_178.S15_c4ImpColumn), value, Me.dt760_178.S15_c4ImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' If the flag is omitted, VB resolves to the plain S15_c4Imp property instead of this one.
        ''' </summary>
        Public ReadOnly Property S15_c4Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S15_c4ImpColumn), Me.dt760_178.S15_c4ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        ''' Represents the strongly named DataColumn 'S16Reddcompl'.
        '''</summary>
        Public Property S16Reddcompl() As Long
            Get
                ' S16Reddcompl begins a run of Long columns, S16 through S20; each has the same
                ' three accessors.
                Return Me.GetFieldlong(Me(Me.dt760_178.S16ReddcomplColumn), Me.dt760_178.S16ReddcomplColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_178.S16ReddcomplColumn), value, Me.dt760_178.S16ReddcomplColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S16Reddcompl(ByVal bolNegative As Boolean) As Long
            Get
                ' Forwards the flag for S16Reddcompl; S16Reddcompl(False) equals S16Reddcompl.
                Return Me.GetFieldlong(Me(Me.dt760_178.S16ReddcomplColumn), Me.dt760_178.S16ReddcomplColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        ''' Represents the strongly named DataColumn 'S16ImpRid'.
        '''</summary>
        Public Property S16ImpRid() As Long
            Get
                ' The column reference and the ColumnName both point at S16ImpRidColumn; the two
                ' must stay paired when editing.
                Return Me.GetFieldlong(Me(Me.dt760_178.S16ImpRidColumn), Me.dt760_178.S16ImpRidColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_178.S16ImpRidColumn), value, Me.dt760_178.S16ImpRidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S16ImpRid(ByVal bolNegative As Boolean) As Long
            Get
                ' Flagged read of S16ImpRid, same shape as every other Long overload here.
                Return Me.GetFieldlong(Me(Me.dt760_178.S16ImpRidColumn), Me.dt760_178.S16ImpRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        ''' Represents the strongly named DataColumn 'S16AccRid'.
        '''</summary>
        Public Property S16AccRid() As Long
            Get
                ' S16AccRid reads its own column with the flag False.
                Return Me.GetFieldlong(Me(Me.dt760_178.S16AccRidColumn), Me.dt760_178.S16AccRidColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_178.S16AccRidColumn), value, Me.dt760_178.S16AccRidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S16AccRid(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True here yields whatever GetFieldlong returns for S16AccRid with the
                ' flag set; the plain property never sets it.
                Return Me.GetFieldlong(Me(Me.dt760_178.S16AccRidColumn), Me.dt760_178.S16AccRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        ''' Represents the strongly named DataColumn 'S17c1'.
        '''</summary>
        Public Property S17c1() As Long
            Get
                ' S17c1 and S17 are distinct columns with distinct column objects, although their
                ' names share a prefix.
                Return Me.GetFieldlong(Me(Me.dt760_178.S17c1Column), Me.dt760_178.S17c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_178.S17c1Column), value, Me.dt760_178.S17c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S17c1(ByVal bolNegative As Boolean) As Long
            Get
                ' Overload for S17c1; a mistyped S17Column here would silently read the other
                ' column.
                Return Me.GetFieldlong(Me(Me.dt760_178.S17c1Column), Me.dt760_178.S17c1Column.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        ''' Represents the strongly named DataColumn 'S17'.
        '''</summary>
        Public Property S17() As Long
            Get
                ' S17 is read with the flag False, like the other Long getters.
                Return Me.GetFieldlong(Me(Me.dt760_178.S17Column), Me.dt760_178.S17Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_178.S17Column), value, Me.dt760_178.S17Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S17(ByVal bolNegative As Boolean) As Long
            Get
                ' The Boolean overload of S17 differs from the plain getter only by the value
                ' passed as the third argument.
                Return Me.GetFieldlong(Me(Me.dt760_178.S17Column), Me.dt760_178.S17Column.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        ''' Represents the strongly named DataColumn 'S18c1'.
        '''</summary>
        Public Property S18c1() As Long
            Get
                ' S18c1 and S18 pair up like S17c1 and S17, each with its own column.
                Return Me.GetFieldlong(Me(Me.dt760_178.S18c1Column), Me.dt760_178.S18c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_178.S18c1Column), value, Me.dt760_178.S18c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S18c1(ByVal bolNegative As Boolean) As Long
            Get
                ' Flagged read of S18c1.
                Return Me.GetFieldlong(Me(Me.dt760_178.S18c1Column), Me.dt760_178.S18c1Column.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        ''' Represents the strongly named DataColumn 'S18'.
        '''</summary>
        Public Property S18() As Long
            Get
                ' Plain getter of S18, flag False.
                Return Me.GetFieldlong(Me(Me.dt760_178.S18Column), Me.dt760_178.S18Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_178.S18Column), value, Me.dt760_178.S18Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S18(ByVal bolNegative As Boolean) As Long
            Get
                ' S18(False) returns the same as S18.
                Return Me.GetFieldlong(Me(Me.dt760_178.S18Column), Me.dt760_178.S18Column.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        ''' Represents the strongly named DataColumn 'S19'.
        '''</summary>
        Public Property S19() As Long
            Get
                ' S19 has no c1 companion column; it follows the plain Long pattern.
                Return Me.GetFieldlong(Me(Me.dt760_178.S19Column), Me.dt760_178.S19Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_178.S19Column), value, Me.dt760_178.S19Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S19(ByVal bolNegative As Boolean) As Long
            Get
                ' Flagged overload of S19, read-only like the others.
                Return Me.GetFieldlong(Me(Me.dt760_178.S19Column), Me.dt760_178.S19Column.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        ''' Represents the strongly named DataColumn 'S20'.
        '''</summary>
        Public Property S20() As Long
            Get
                ' S20 is the last column exposed by this row class and is read with the flag
                ' False.
                Return Me.GetFieldlong(Me(Me.dt760_178.S20Column), Me.dt760_178.S20Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' Writes to S20 go through SetField with the current cell value and the column
                ' name, like every setter above.
                Me.SetField(Me(Me.dt760_178.S20Column), value, Me.dt760_178.S20Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S20(ByVal bolNegative As Boolean) As Long
            Get
                ' Forwards bolNegative for S20; as everywhere in this class, False reproduces the
                ' plain getter.
                Return Me.GetFieldlong(Me(Me.dt760_178.S20Column), Me.dt760_178.S20Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
