' Extends the typed data set ds760_097 with a row class whose properties read and write single
' columns through helpers inherited from DataRowBase. Every getter takes the raw cell with the row
' indexer and a column object held by dt760_097, then passes it with that column's name to
' GetFieldString, GetFieldShort or GetFieldlong. Every setter passes the new value and the same
' column name to SetField. Each Int64 column also gets a read-only overload that forwards a
' caller-chosen bolNegative flag to GetFieldlong, while the plain property always passes False.
' The properties keep no state of their own, so every value lives in the underlying row.
Partial Public Class ds760_097
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_097Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
#Region " Properties "
        ''' <summary>
        ''' String column: the getter does no conversion of its own, so any handling of DBNull or an
        ''' empty cell is whatever GetFieldString does with the cell object and column name it
        ''' receives.
        ''' </summary>
        Public Property Anno3L() As String
            Get
                Return GetFieldString(Me(Me.dt760_097.Anno3LColumn), Me.dt760_097.Anno3LColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter writes dt760_097 without Me, but it names the same member the getter
                ' uses. Both must point at the same column, or a value written here would not be
                ' the one read back.
                SetField(Me(dt760_097.Anno3LColumn), value, dt760_097.Anno3LColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same String path as Anno3L, mapped to its own column and not checked against any other
        ''' field.
        ''' </summary>
        Public Property NoTrasfF243L() As String
            Get
                Return GetFieldString(Me(Me.dt760_097.NoTrasfF243LColumn), Me.dt760_097.NoTrasfF243LColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_097.NoTrasfF243LColumn), value, dt760_097.NoTrasfF243LColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' First of three FlagRata…3L Short columns. Values go to SetField unchecked, so this
        ''' property accepts any Short, including negatives, and leaves any range rule to the
        ''' helpers or the data source.
        ''' </summary>
        Public Property FlagRataI3L() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_097.FlagRataI3LColumn), Me.dt760_097.FlagRataI3LColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_097.FlagRataI3LColumn), value, dt760_097.FlagRataI3LColumn.ColumnName)
            End Set
        End Property
        Public Property FlagRataII3L() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_097.FlagRataII3LColumn), Me.dt760_097.FlagRataII3LColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_097.FlagRataII3LColumn), value, dt760_097.FlagRataII3LColumn.ColumnName)
            End Set
        End Property
        Public Property FlagRataIII3L() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_097.FlagRataIII3LColumn), Me.dt760_097.FlagRataIII3LColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_097.FlagRataIII3LColumn), value, dt760_097.FlagRataIII3LColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The parameterless form hard-codes False as GetFieldlong's third argument, so reading
        ''' TotCreCorr3L gives the same result as reading TotCreCorr3L(False).
        ''' </summary>
        Public Property TotCreCorr3L() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.TotCreCorr3LColumn), Me.dt760_097.TotCreCorr3LColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                ' The setter has no flag. bolNegative exists only on the read side, so the stored
                ' value is exactly the Int64 passed in.
                SetField(Me(dt760_097.TotCreCorr3LColumn), value, dt760_097.TotCreCorr3LColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic overloads the property by its parameter list. Because this form is
        ''' ReadOnly, any assignment must go through the parameterless TotCreCorr3L. The flag is
        ''' forwarded unchanged, and its effect is decided entirely inside GetFieldlong.
        ''' </summary>
        Public ReadOnly Property TotCreCorr3L(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.TotCreCorr3LColumn), Me.dt760_097.TotCreCorr3LColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The TecnL1 flags repeat the code of the 3L flags line for line. Each reads and writes
        ''' its own column, and nothing here ties a TecnL1 flag to its 3L counterpart.
        ''' </summary>
        Public Property FlagRataITecnL1() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_097.FlagRataITecnL1Column), Me.dt760_097.FlagRataITecnL1Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_097.FlagRataITecnL1Column), value, dt760_097.FlagRataITecnL1Column.ColumnName)
            End Set
        End Property
        Public Property FlagRataIITecnL1() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_097.FlagRataIITecnL1Column), Me.dt760_097.FlagRataIITecnL1Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_097.FlagRataIITecnL1Column), value, dt760_097.FlagRataIITecnL1Column.ColumnName)
            End Set
        End Property
        Public Property FlagRataIIITecnL1() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_097.FlagRataIIITecnL1Column), Me.dt760_097.FlagRataIIITecnL1Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_097.FlagRataIIITecnL1Column), value, dt760_097.FlagRataIIITecnL1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The second year field follows the same string pattern as Anno3L but maps to bridator own
        ''' column. The two are never linked or checked against each other here.
        ''' </summary>
        Public Property AnnoH3() As String
            Get
                Return GetFieldString(Me(Me.dt760_097.AnnoH3Column), Me.dt760_097.AnnoH3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_097.AnnoH3Column), value, dt760_097.AnnoH3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' First of twelve Cre…H3 Int64 columns, from CreGenH3 through CreDicH3. Each one has a
        ''' read/write property and a read-only bolNegative overload. The twelve are independent: no
        ''' total is computed here, and TotCreCorr3L is not derived from them in this code.
        ''' </summary>
        Public Property CreGenH3() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.CreGenH3Column), Me.dt760_097.CreGenH3Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(dt760_097.CreGenH3Column), value, dt760_097.CreGenH3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' For example, CreGenH3(True) sends True to GetFieldlong, while the plain CreGenH3 is the
        ''' same as CreGenH3(False). Both forms read the same cell.
        ''' </summary>
        Public ReadOnly Property CreGenH3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.CreGenH3Column), Me.dt760_097.CreGenH3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CreFebH3() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.CreFebH3Column), Me.dt760_097.CreFebH3Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(dt760_097.CreFebH3Column), value, dt760_097.CreFebH3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreFebH3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.CreFebH3Column), Me.dt760_097.CreFebH3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The column appears in six places: twice in the getter, twice in the setter and twice in
        ''' the overload. A rename in dt760_097 has to touch all six, and each pair (the column
        ''' object and its ColumnName) must stay matched.
        ''' </summary>
        Public Property CreMarH3() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.CreMarH3Column), Me.dt760_097.CreMarH3Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(dt760_097.CreMarH3Column), value, dt760_097.CreMarH3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreMarH3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.CreMarH3Column), Me.dt760_097.CreMarH3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CreAprH3() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.CreAprH3Column), Me.dt760_097.CreAprH3Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(dt760_097.CreAprH3Column), value, dt760_097.CreAprH3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreAprH3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.CreAprH3Column), Me.dt760_097.CreAprH3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Continues the same twelve-column sequence. A cell object read from one column is never
        ''' paired with another column's name here, and any edit that mixes them would let the
        ''' helper see a value and name that disagree.
        ''' </summary>
        Public Property CreMagH3() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.CreMagH3Column), Me.dt760_097.CreMagH3Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(dt760_097.CreMagH3Column), value, dt760_097.CreMagH3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreMagH3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.CreMagH3Column), Me.dt760_097.CreMagH3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CreGiuH3() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.CreGiuH3Column), Me.dt760_097.CreGiuH3Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(dt760_097.CreGiuH3Column), value, dt760_097.CreGiuH3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreGiuH3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.CreGiuH3Column), Me.dt760_097.CreGiuH3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' To add another Int64 column, copy both the read/write property and the read-only
        ''' overload. Leaving out the overload would only remove the bolNegative read path for that
        ''' column.
        ''' </summary>
        Public Property CreLugH3() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.CreLugH3Column), Me.dt760_097.CreLugH3Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(dt760_097.CreLugH3Column), value, dt760_097.CreLugH3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreLugH3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.CreLugH3Column), Me.dt760_097.CreLugH3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CreAgoH3() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.CreAgoH3Column), Me.dt760_097.CreAgoH3Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(dt760_097.CreAgoH3Column), value, dt760_097.CreAgoH3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreAgoH3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.CreAgoH3Column), Me.dt760_097.CreAgoH3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The bolNegative overload is a separate read each time it is called. Calling it with True
        ''' and then with False runs GetFieldlong twice on the same cell and does not cache either
        ''' result.
        ''' </summary>
        Public Property CreSetH3() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.CreSetH3Column), Me.dt760_097.CreSetH3Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(dt760_097.CreSetH3Column), value, dt760_097.CreSetH3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreSetH3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.CreSetH3Column), Me.dt760_097.CreSetH3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CreOttH3() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.CreOttH3Column), Me.dt760_097.CreOttH3Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(dt760_097.CreOttH3Column), value, dt760_097.CreOttH3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreOttH3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.CreOttH3Column), Me.dt760_097.CreOttH3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Writes through the plain property are visible to both read forms at once, because both
        ''' read the same row cell through Me(…).
        ''' </summary>
        Public Property CreNovH3() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.CreNovH3Column), Me.dt760_097.CreNovH3Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(dt760_097.CreNovH3Column), value, dt760_097.CreNovH3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreNovH3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.CreNovH3Column), Me.dt760_097.CreNovH3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Last of the twelve Cre…H3 columns. It follows the same getter, setter and overload
        ''' triple as the other eleven.
        ''' </summary>
        Public Property CreDicH3() As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.CreDicH3Column), Me.dt760_097.CreDicH3Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(dt760_097.CreDicH3Column), value, dt760_097.CreDicH3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreDicH3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt760_097.CreDicH3Column), Me.dt760_097.CreDicH3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Short column outside the flag groups, read through GetFieldShort like the flags. Its
        ''' setter also passes the value to SetField with no bounds check.
        ''' </summary>
        Public Property ImpDaPDS() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_097.ImpDaPDSColumn), Me.dt760_097.ImpDaPDSColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_097.ImpDaPDSColumn), value, dt760_097.ImpDaPDSColumn.ColumnName)
            End Set
        End Property
#End Region 'Properties
    End Class
End Class
