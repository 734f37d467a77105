Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_199
    Inherits DataSetBase

    Partial Public Class _760_199Row
        Inherits DataRowBase

#Region "Variables"
#End Region

#Region "Properties"

        ''' <summary>
        ''' This is the only text field in the row; every other accessor reads or writes a Long
        ''' amount.
        ''' </summary>
        Public Property S165CasiPart As String
            Get
                ' Unlike the amount getters, this read passes no sign flag, and there is no
                ' Boolean overload for it.
                Return Me.GetFieldString(Me(dt760_199.S165CasiPartColumn), dt760_199.S165CasiPartColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter hands SetField the cell read through the row indexer for this column,
                ' the new text and the column's name. A Nothing value is passed on as it is, and
                ' any conversion happens inside SetField, not here.
                Me.SetField(Me(dt760_199.S165CasiPartColumn), value, dt760_199.S165CasiPartColumn.ColumnName)
            End Set
        End Property

#Region "dbo.760_199.S165TerzoPerPrec"
        ''' <summary>
        ''' Each amount column below repeats this pattern: a read-write Long property plus a
        ''' read-only overload that takes a Boolean flag. A new amount column needs both members,
        ''' built the same way, to match the others.
        ''' </summary>
        Public Property S165TerzoPerPrec() As Long
            Get
                ' This literal False is the flag the Boolean overload passes through. Keep it
                ' False so that the plain getter and the overload called with False stay
                ' interchangeable.
                Return Me.GetFieldlong(Me(dt760_199.S165TerzoPerPrecColumn), dt760_199.S165TerzoPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The column object and bridator ColumnName come from the same table column, so the
                ' value and the name always refer to one field. Renaming the column in the table
                ' changes both together.
                Me.SetField(Me(dt760_199.S165TerzoPerPrecColumn), value, dt760_199.S165TerzoPerPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload shares bridator name with the Long property above, and Visual Basic picks
        ''' between them by the argument list. S165TerzoPerPrec and S165TerzoPerPrec(False)
        ''' therefore make the same call. It is ReadOnly, so every write goes through the
        ''' parameterless setter, which takes no sign flag.
        ''' </summary>
        Public ReadOnly Property S165TerzoPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is passed on unchanged. What it does to the returned number is
                ' decided inside GetFieldlong, not here.
                Return Me.GetFieldlong(Me(dt760_199.S165TerzoPerPrecColumn), dt760_199.S165TerzoPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "dbo.760_199.S165SecPerPrec"
        ''' <summary>
        ''' S165SecPerPrec sits between the Terzo and Primo columns of the S165 group. The order of
        ''' properties in this class has no effect, because each one names its own column object
        ''' explicitly.
        ''' </summary>
        Public Property S165SecPerPrec() As Long
            Get
                ' Reading S165SecPerPrec and S165SecPerPrec(False) sends identical arguments to
                ' GetFieldlong. For any stored amount, the two forms therefore return the same
                ' number.
                Return Me.GetFieldlong(Me(dt760_199.S165SecPerPrecColumn), dt760_199.S165SecPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes carry no flag. A number read through the overload with True and assigned
                ' back here is stored as given, and nothing in this setter reverses what
                ' GetFieldlong did with the flag.
                Me.SetField(Me(dt760_199.S165SecPerPrecColumn), value, dt760_199.S165SecPerPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This form is the only way to pass True for this column, so callers that need the flag
        ''' must use it.
        ''' </summary>
        Public ReadOnly Property S165SecPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                ' The same column object appears in both arguments, which keeps the cell being
                ' read and the name reported to GetFieldlong in step.
                Return Me.GetFieldlong(Me(dt760_199.S165SecPerPrecColumn), dt760_199.S165SecPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "dbo.760_199.S165PrimoPerPrec"
        ''' <summary>
        ''' When a block like this is copied for a new column, every reference to the column must be
        ''' changed in all three accessors. If one is left behind, the getter, setter and overload
        ''' disagree about which field they touch, and the code still compiles.
        ''' </summary>
        Public Property S165PrimoPerPrec() As Long
            Get
                ' The column is looked up through dt760_199 on every read, so this class keeps no
                ' copy of the amount between reads.
                Return Me.GetFieldlong(Me(dt760_199.S165PrimoPerPrecColumn), dt760_199.S165PrimoPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value is a Long, a 64-bit signed integer, so this class accepts anything
                ' from about minus 9.2 to plus 9.2 quintillion. Any narrower limit would have to
                ' come from SetField or from the column itself.
                Me.SetField(Me(dt760_199.S165PrimoPerPrecColumn), value, dt760_199.S165PrimoPerPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is ReadOnly, an assignment such as row.S165PrimoPerPrec(True) = 5
        ''' does not compile. The value must be set through the parameterless property instead.
        ''' </summary>
        Public ReadOnly Property S165PrimoPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S165PrimoPerPrecColumn), dt760_199.S165PrimoPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "dbo.760_199.S165EcceCons"
        ''' <summary>
        ''' S165EcceCons is the one S165 amount without a period suffix. It still carries both the
        ''' Long property and the flag overload, like the period columns around it.
        ''' </summary>
        Public Property S165EcceCons() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S165EcceConsColumn), dt760_199.S165EcceConsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_199.S165EcceConsColumn), value, dt760_199.S165EcceConsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S165EcceCons(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S165EcceConsColumn), dt760_199.S165EcceConsColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "dbo.760_199.S166IIPer"
        ''' <summary>
        ''' The pairs here come in the order II then I, as do S168IIPer/S168IPer and
        ''' S168BIIPer/S168BIPer below. Which field is touched depends only on the column object
        ''' each accessor names.
        ''' </summary>
        Public Property S166IIPer() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S166IIPerColumn), dt760_199.S166IIPerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Unlike the getters, the setter has no overload, so the class offers exactly one
                ' way to write this column.
                Me.SetField(Me(dt760_199.S166IIPerColumn), value, dt760_199.S166IIPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S166IIPer(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S166IIPerColumn), dt760_199.S166IIPerColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "dbo.760_199.S166IPer"
        Public Property S166IPer() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S166IPerColumn), dt760_199.S166IPerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_199.S166IPerColumn), value, dt760_199.S166IPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S166IPer(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S166IPerColumn), dt760_199.S166IPerColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "dbo.760_199.S166"
        ''' <summary>
        ''' S166 and S168 have no period suffix in their names, but they use the same read, write
        ''' and flag pattern as the per-period amounts.
        ''' </summary>
        Public Property S166() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S166Column), dt760_199.S166Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Assigning S166 does not update S166IIPer or S166IPer, and writing those does not
                ' touch S166. Nothing in this row combines the three, so any relationship between
                ' them is up to the caller.
                Me.SetField(Me(dt760_199.S166Column), value, dt760_199.S166Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S166(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S166Column), dt760_199.S166Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "dbo.760_199.S167TerzoPerPrec"
        ''' <summary>
        ''' S167 has only the three PerPrec columns here. Unlike S166 and S168, there is no S167
        ''' property without a suffix and no IPer or IIPer pair.
        ''' </summary>
        Public Property S167TerzoPerPrec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S167TerzoPerPrecColumn), dt760_199.S167TerzoPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_199.S167TerzoPerPrecColumn), value, dt760_199.S167TerzoPerPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S167TerzoPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S167TerzoPerPrecColumn), dt760_199.S167TerzoPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "dbo.760_199.S167SecPerPrec"
        ''' <summary>
        ''' S167SecPerPrec has the same shape as S165SecPerPrec but names a different column, so a
        ''' value written through one is not seen through the other.
        ''' </summary>
        Public Property S167SecPerPrec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S167SecPerPrecColumn), dt760_199.S167SecPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_199.S167SecPerPrecColumn), value, dt760_199.S167SecPerPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S167SecPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S167SecPerPrecColumn), dt760_199.S167SecPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "dbo.760_199.S167PrimoPerPrec"
        Public Property S167PrimoPerPrec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S167PrimoPerPrecColumn), dt760_199.S167PrimoPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_199.S167PrimoPerPrecColumn), value, dt760_199.S167PrimoPerPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S167PrimoPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S167PrimoPerPrecColumn), dt760_199.S167PrimoPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "dbo.760_199.S168IIPer"
        Public Property S168IIPer() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S168IIPerColumn), dt760_199.S168IIPerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_199.S168IIPerColumn), value, dt760_199.S168IIPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S168IIPer(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S168IIPerColumn), dt760_199.S168IIPerColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "dbo.760_199.S168IPer"
        Public Property S168IPer() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S168IPerColumn), dt760_199.S168IPerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_199.S168IPerColumn), value, dt760_199.S168IPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S168IPer(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S168IPerColumn), dt760_199.S168IPerColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "dbo.760_199.S168"
        ''' <summary>
        ''' As with S166, the bare S168 column is read and written on its own. No property here
        ''' computes it from the A or B columns or writes it when they change.
        ''' </summary>
        Public Property S168() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S168Column), dt760_199.S168Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_199.S168Column), value, dt760_199.S168Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S168(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S168Column), dt760_199.S168Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "dbo.760_199.S168ATerzoPerPrec"
        ''' <summary>
        ''' S168ATerzoPerPrec begins the A set, which repeats the Terzo, Sec and Primo layout of
        ''' S165 and S167 under its own columns.
        ''' </summary>
        Public Property S168ATerzoPerPrec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S168ATerzoPerPrecColumn), dt760_199.S168ATerzoPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_199.S168ATerzoPerPrecColumn), value, dt760_199.S168ATerzoPerPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S168ATerzoPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S168ATerzoPerPrecColumn), dt760_199.S168ATerzoPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "dbo.760_199.S168ASecPerPrec"
        ''' <summary>
        ''' The A set's columns are separate from the plain S168 ones, so S168ASecPerPrec is not a
        ''' view of S168 or of any S165 or S167 amount.
        ''' </summary>
        Public Property S168ASecPerPrec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S168ASecPerPrecColumn), dt760_199.S168ASecPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_199.S168ASecPerPrecColumn), value, dt760_199.S168ASecPerPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S168ASecPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S168ASecPerPrecColumn), dt760_199.S168ASecPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "dbo.760_199.S168APrimoPerPrec"
        Public Property S168APrimoPerPrec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S168APrimoPerPrecColumn), dt760_199.S168APrimoPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_199.S168APrimoPerPrecColumn), value, dt760_199.S168APrimoPerPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S168APrimoPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S168APrimoPerPrecColumn), dt760_199.S168APrimoPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "dbo.760_199.S168BIIPer"
        ''' <summary>
        ''' S168BIIPer and S168BIPer close the row. An amount column added after them needs its own
        ''' Region holding both members, like every block above.
        ''' </summary>
        Public Property S168BIIPer() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S168BIIPerColumn), dt760_199.S168BIIPerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_199.S168BIIPerColumn), value, dt760_199.S168BIIPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S168BIIPer(ByVal bolNegative As Boolean) As Long
            Get
                ' The B set's flag overloads behave like all the others. What True does to the
                ' result is decided only by GetFieldlong.
                Return Me.GetFieldlong(Me(dt760_199.S168BIIPerColumn), dt760_199.S168BIIPerColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "dbo.760_199.S168BIPer"
        Public Property S168BIPer() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S168BIPerColumn), dt760_199.S168BIPerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_199.S168BIPerColumn), value, dt760_199.S168BIPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S168BIPer(ByVal bolNegative As Boolean) As Long
            Get
                ' With this accessor, the row exposes eighteen Long amounts, each readable in two
                ' ways and writable in one, plus the single text field S165CasiPart.
                Return Me.GetFieldlong(Me(dt760_199.S168BIPerColumn), dt760_199.S168BIPerColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region
#End Region

    End Class

End Class
