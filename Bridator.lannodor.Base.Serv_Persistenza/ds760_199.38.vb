Partial Public Class ds760_199
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_199Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " Public properties "
        ''' <summary>
        ''' This is the only text field of the row; every other property is a Long, grouped by the
        ''' S290 to S294 prefixes.
        ''' </summary>
        Public Property S280Variazione() As String
            Get
                ' Each accessor passes both the column value and that column's name. The two must
                ' refer to the same column, because a mismatch left after copying a block would
                ' read one field while naming another.
                Return GetFieldString(Me(Me.dt760_199.S280VariazioneColumn), Me.dt760_199.S280VariazioneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter hands SetField three things: the value the row currently holds in
                ' this column, the new String, and the column's name. The Long setters below call
                ' a SetField of the same name, so Visual Basic picks the overload from the static
                ' type of value, which is String here.
                SetField(Me(Me.dt760_199.S280VariazioneColumn), value, Me.dt760_199.S280VariazioneColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The getter reads with bolNegative set to False, and the setter stores a Long through
        ''' SetField under this column's name. Use the Boolean overload below to read with the flag
        ''' chosen by the caller.
        ''' </summary>
        Public Property S290PerPrec4() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S290PerPrec4Column), Me.dt760_199.S290PerPrec4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Here value is statically a Long, so this call binds to the SetField overload
                ' that accepts a Long rather than the one S280Variazione uses.
                SetField(Me(Me.dt760_199.S290PerPrec4Column), value, Me.dt760_199.S290PerPrec4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload passes the caller's bolNegative flag to GetFieldlong. The
        ''' parameterless S290PerPrec4 is the same read with the flag fixed to False, so
        ''' S290PerPrec4 and S290PerPrec4(False) always return the same value. Writes go only
        ''' through the parameterless form.
        ''' </summary>
        Public ReadOnly Property S290PerPrec4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S290PerPrec4Column), Me.dt760_199.S290PerPrec4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S290PerPrec3 pairs with its Boolean overload below just as S290PerPrec4 does. Both read
        ''' S290PerPrec3Column, so a change to one must be made to the other.
        ''' </summary>
        Public Property S290PerPrec3() As Long
            Get
                ' The indexer argument and the name argument both come from S290PerPrec3Column.
                ' Because the name is taken from the column object and not written as a literal, a
                ' renamed column still yields a matching name.
                Return GetFieldlong(Me(Me.dt760_199.S290PerPrec3Column), Me.dt760_199.S290PerPrec3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S290PerPrec3Column), value, Me.dt760_199.S290PerPrec3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic accepts this overload because it differs from the read-write property only
        ''' by its parameter list. A call such as S290PerPrec3(True) reads the value, while
        ''' assigning to S290PerPrec3(True) does not compile because this form has no setter.
        ''' </summary>
        Public ReadOnly Property S290PerPrec3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S290PerPrec3Column), Me.dt760_199.S290PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' With S290PerPrec4, S290PerPrec3, S290PerPrec1 and S290PerPres, this is one of five Long
        ''' columns in S290, the largest group in the row.
        ''' </summary>
        Public Property S290PerPrec2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S290PerPrec2Column), Me.dt760_199.S290PerPrec2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S290PerPrec2Column), value, Me.dt760_199.S290PerPrec2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S290PerPrec2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S290PerPrec2Column), Me.dt760_199.S290PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PerPrec1 is the last numbered column of S290, and the group then ends with PerPres. A
        ''' name built by counting down from 4 therefore stops at 1, and the fifth column has to be
        ''' named separately.
        ''' </summary>
        Public Property S290PerPrec1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S290PerPrec1Column), Me.dt760_199.S290PerPrec1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S290PerPrec1Column), value, Me.dt760_199.S290PerPrec1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S290PerPrec1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S290PerPrec1Column), Me.dt760_199.S290PerPrec1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the current-period value of the S290 group. It follows the same get, set and
        ''' Boolean overload pattern as the prior-period properties above it.
        ''' </summary>
        Public Property S290PerPres() As Long
            Get
                ' Like every other parameterless getter in the row, the current-period getter
                ' passes bolNegative as False. Only the Boolean overloads let a caller pass True.
                Return GetFieldlong(Me(Me.dt760_199.S290PerPresColumn), Me.dt760_199.S290PerPresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S290PerPresColumn), value, Me.dt760_199.S290PerPresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S290PerPres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S290PerPresColumn), Me.dt760_199.S290PerPresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The S291 group names bridator periods PerPrec3, PerPrec2, PerPrec and Periodo, unlike the
        ''' PerPrec1 and PerPres names in the S290 group. Callers must use the names exactly as
        ''' declared.
        ''' </summary>
        Public Property S291PerPrec3() As Long
            Get
                ' S291 has four Long columns, PerPrec3, PerPrec2, PerPrec and Periodo. It has no
                ' PerPrec4 and no numbered PerPrec1.
                Return GetFieldlong(Me(Me.dt760_199.S291PerPrec3Column), Me.dt760_199.S291PerPrec3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S291PerPrec3Column), value, Me.dt760_199.S291PerPrec3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S291PerPrec3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S291PerPrec3Column), Me.dt760_199.S291PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S291PerPrec2 shares its suffix with S290PerPrec2, S292PerPrec2 and S293PerPrec2, but
        ''' each binds its own column. A block copied from another group needs the prefix changed in
        ''' all four column references of the read-write property and in both of the overload.
        ''' </summary>
        Public Property S291PerPrec2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S291PerPrec2Column), Me.dt760_199.S291PerPrec2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S291PerPrec2Column), value, Me.dt760_199.S291PerPrec2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S291PerPrec2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S291PerPrec2Column), Me.dt760_199.S291PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' In this group S291PerPrec follows PerPrec2, where S290 and S292 place PerPrec1. No
        ''' S291PerPrec1 member is declared, so code written against the S290 names does not compile
        ''' against S291.
        ''' </summary>
        Public Property S291PerPrec() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S291PerPrecColumn), Me.dt760_199.S291PerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S291PerPrecColumn), value, Me.dt760_199.S291PerPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S291PerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S291PerPrecColumn), Me.dt760_199.S291PerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S291Periodo closes the S291 group. Like every Long property here, it also has a
        ''' read-only Boolean overload that reads the same column.
        ''' </summary>
        Public Property S291Periodo() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S291PeriodoColumn), Me.dt760_199.S291PeriodoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S291PeriodoColumn), value, Me.dt760_199.S291PeriodoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S291Periodo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S291PeriodoColumn), Me.dt760_199.S291PeriodoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The S292 group has four prior-period columns, PerPrec4 down to PerPrec1, and no
        ''' current-period property.
        ''' </summary>
        Public Property S292PerPrec4() As Long
            Get
                ' S292PerPrec4 is one of three PerPrec4 columns in the row, with S290PerPrec4 and
                ' S294PerPrec4. Each reads its own column, so a value set in one group is never
                ' seen through another.
                Return GetFieldlong(Me(Me.dt760_199.S292PerPrec4Column), Me.dt760_199.S292PerPrec4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S292PerPrec4Column), value, Me.dt760_199.S292PerPrec4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S292PerPrec4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S292PerPrec4Column), Me.dt760_199.S292PerPrec4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S292PerPrec3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S292PerPrec3Column), Me.dt760_199.S292PerPrec3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S292PerPrec3Column), value, Me.dt760_199.S292PerPrec3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S292PerPrec3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S292PerPrec3Column), Me.dt760_199.S292PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S292PerPrec2 reads and writes S292PerPrec2Column only, and the indexer value and the
        ''' name passed on both come from that same column object.
        ''' </summary>
        Public Property S292PerPrec2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S292PerPrec2Column), Me.dt760_199.S292PerPrec2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S292PerPrec2Column), value, Me.dt760_199.S292PerPrec2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S292PerPrec2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S292PerPrec2Column), Me.dt760_199.S292PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' After S292PerPrec1 the row moves on to S293, which begins at PerPrec3 rather than
        ''' PerPrec4.
        ''' </summary>
        Public Property S292PerPrec1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S292PerPrec1Column), Me.dt760_199.S292PerPrec1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S292PerPrec1Column), value, Me.dt760_199.S292PerPrec1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S292PerPrec1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S292PerPrec1Column), Me.dt760_199.S292PerPrec1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S293 starts at PerPrec3 as S291 does and has four Long columns in total, ending with
        ''' PerPrec and Periodo below.
        ''' </summary>
        Public Property S293PerPrec3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S293PerPrec3Column), Me.dt760_199.S293PerPrec3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S293PerPrec3Column), value, Me.dt760_199.S293PerPrec3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S293PerPrec3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S293PerPrec3Column), Me.dt760_199.S293PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S293PerPrec2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S293PerPrec2Column), Me.dt760_199.S293PerPrec2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S293PerPrec2Column), value, Me.dt760_199.S293PerPrec2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S293PerPrec2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S293PerPrec2Column), Me.dt760_199.S293PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The S293 group follows the S291 naming, PerPrec and Periodo, rather than PerPrec1 and
        ''' PerPres.
        ''' </summary>
        Public Property S293PerPrec() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S293PerPrecColumn), Me.dt760_199.S293PerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S293PerPrecColumn), value, Me.dt760_199.S293PerPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S293PerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S293PerPrecColumn), Me.dt760_199.S293PerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S293Periodo matches S291Periodo in name only. The two read distinct columns,
        ''' S293PeriodoColumn and S291PeriodoColumn, and both pass False from their parameterless
        ''' getters.
        ''' </summary>
        Public Property S293Periodo() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S293PeriodoColumn), Me.dt760_199.S293PeriodoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S293PeriodoColumn), value, Me.dt760_199.S293PeriodoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As in every other overload, the column here must match the one used by the read-write
        ''' S293Periodo. Otherwise S293Periodo and S293Periodo(False) would return different values.
        ''' </summary>
        Public ReadOnly Property S293Periodo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S293PeriodoColumn), Me.dt760_199.S293PeriodoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The S294 group exposes only PerPrec4, together with bridator read-only Boolean overload.
        ''' </summary>
        Public Property S294PerPrec4() As Long
            Get
                ' Counting all groups, the row exposes eighteen Long columns: five in S290, four
                ' each in S291, S292 and S293, and one in S294. With the single String column
                ' S280Variazione, that makes nineteen columns, and each Long column has one
                ' read-write and one read-only property.
                Return GetFieldlong(Me(Me.dt760_199.S294PerPrec4Column), Me.dt760_199.S294PerPrec4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Like every Long setter in the row, this one takes no bolNegative parameter, so
                ' the flag plays no part in writes.
                SetField(Me(Me.dt760_199.S294PerPrec4Column), value, Me.dt760_199.S294PerPrec4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S294PerPrec4(ByVal bolNegative As Boolean) As Long
            Get
                ' A caller that wants a flagged read uses this form, for example
                ' S294PerPrec4(True). S294PerPrec4(False) returns what the parameterless
                ' S294PerPrec4 returns, because both pass False with the same column and name.
                Return GetFieldlong(Me(Me.dt760_199.S294PerPrec4Column), Me.dt760_199.S294PerPrec4Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region 'Public properties

    End Class

End Class
