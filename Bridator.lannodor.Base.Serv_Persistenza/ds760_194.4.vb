Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_194

    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_194Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Unlike the other amounts, this column is exposed only in this flagged, read-only form,
        ''' so every read chooses whether negatives are allowed and nothing in this class writes it.
        ''' </summary>
        Public ReadOnly Property ME28_EccImpEstPrec(ByVal bolNegative As Boolean) As Int64
            Get
                ' The cell value and the column name are both handed to GetFieldlong, so a renamed
                ' column changes the name the helper receives as well as the cell it reads.
                Return GetFieldlong(Me(dt760_194.ME28_EccImpEstPrecColumn), dt760_194.ME28_EccImpEstPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Pattern repeated for each amount column: the parameterless property is the only way to
        ''' write and reads with the flag fixed at False; a read-only overload with the same name
        ''' takes the flag. VB allows both because their parameter lists differ.
        ''' </summary>
        Public Property ME28_CrEccEstPrec() As Int64
            Get
                ' The cell is fetched with the row's default indexer, keyed by the column object
                ' from dt760_194, and that value goes to GetFieldlong as it is. This getter does
                ' no conversion or empty-cell check of its own, so any such handling happens
                ' inside the helper.
                Return GetFieldlong(Me(dt760_194.ME28_CrEccEstPrecColumn), dt760_194.ME28_CrEccEstPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' No sign flag is passed on write, so the value goes to SetField with whatever
                ' sign the caller gave; the flag only affects reads.
                SetField(Me(dt760_194.ME28_CrEccEstPrecColumn), value, dt760_194.ME28_CrEccEstPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same column and helper as the property above; only bolNegative comes from the caller, so
        ''' passing False matches the parameterless getter.
        ''' </summary>
        Public ReadOnly Property ME28_CrEccEstPrec(ByVal bolNegative As Boolean) As Int64
            Get
                ' Worked case: ME28_CrEccEstPrec(False) makes exactly the same call as the
                ' parameterless getter above. ME28_CrEccEstPrec(True) differs only in the last
                ' argument. Any difference between the two results therefore comes from
                ' GetFieldlong and not from this property.
                Return GetFieldlong(Me(dt760_194.ME28_CrEccEstPrecColumn), dt760_194.ME28_CrEccEstPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Two properties share this name. A call with no argument binds to this read/write
        ''' property, and a call with one Boolean binds to the read-only overload below. Writing
        ''' ME28_EccImpNazRes(True) = x does not compile, because that overload has no setter.
        ''' </summary>
        Public Property ME28_EccImpNazRes() As Int64
            Get
                ' The column is reached through the column object on dt760_194 every time, not
                ' through a name string or an ordinal. Reads therefore follow whatever column that
                ' table property returns.
                Return GetFieldlong(Me(dt760_194.ME28_EccImpNazResColumn), dt760_194.ME28_EccImpNazResColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' SetField receives three things: the current cell value read through the indexer,
                ' the new value and the column name. The column object itself is not among the
                ' arguments.
                SetField(Me(dt760_194.ME28_EccImpNazResColumn), value, dt760_194.ME28_EccImpNazResColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same column that the setter above writes. A value stored through
        ''' ME28_EccImpNazRes is therefore the one this overload hands to GetFieldlong, whichever
        ''' flag the caller passes.
        ''' </summary>
        Public ReadOnly Property ME28_EccImpNazRes(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_194.ME28_EccImpNazResColumn), dt760_194.ME28_EccImpNazResColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each read/write pair plus its overload refers to its column six times: twice in each
        ''' getter and twice in the setter. Renaming or repointing a column property on dt760_194
        ''' means changing all six.
        ''' </summary>
        Public Property ME28_EccImpEstRes() As Int64
            Get
                Return GetFieldlong(Me(dt760_194.ME28_EccImpEstResColumn), dt760_194.ME28_EccImpEstResColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The setter never looks at a sign flag. Storing -5 here and then reading with the
                ' parameterless getter passes that cell to GetFieldlong with the flag False.
                ' Reading it with ME28_EccImpEstRes(True) passes the same cell with True.
                SetField(Me(dt760_194.ME28_EccImpEstResColumn), value, dt760_194.ME28_EccImpEstResColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME28_EccImpEstRes(ByVal bolNegative As Boolean) As Int64
            Get
                ' The indexer argument and the ColumnName argument are written out separately. A
                ' mismatch between them, such as one column's cell with another column's name,
                ' would still compile, so both must name the same column in every accessor.
                Return GetFieldlong(Me(dt760_194.ME28_EccImpEstResColumn), dt760_194.ME28_EccImpEstResColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME28_Debito() As Int64
            Get
                ' The result type is Int64, so whatever GetFieldlong returns for this cell arrives
                ' as a 64-bit integer. The getter adds no rounding, scaling or default of its own.
                Return GetFieldlong(Me(dt760_194.ME28_DebitoColumn), dt760_194.ME28_DebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_194.ME28_DebitoColumn), value, dt760_194.ME28_DebitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME28_Debito(ByVal bolNegative As Boolean) As Int64
            Get
                ' Worked case: after ME28_Debito = 1200, both ME28_Debito(False) and
                ' ME28_Debito(True) read the cell holding 1200. Only the final argument to
                ' GetFieldlong differs between the two calls.
                Return GetFieldlong(Me(dt760_194.ME28_DebitoColumn), dt760_194.ME28_DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The year is held as text and read with GetFieldString, so it takes no sign flag and has
        ''' no read-only overload.
        ''' </summary>
        Public Property ME29_Anno() As String
            Get
                ' The year is read through GetFieldString with only the cell and the column name.
                ' Unlike the amount columns, it gets no numeric read and no flag, and this
                ' property is its only accessor in this class.
                Return GetFieldString(Me(dt760_194.ME29_AnnoColumn), dt760_194.ME29_AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The string goes to SetField unchanged; this property applies no length or format
                ' check on the year.
                SetField(Me(dt760_194.ME29_AnnoColumn), value, dt760_194.ME29_AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From here the ME29_ amount columns repeat the paired read/write and flagged read-only
        ''' shape used for the ME28_ columns.
        ''' </summary>
        Public Property ME29_ReddEst() As Int64
            Get
                ' The ME29_ amounts use columns separate from their ME28_ counterparts, even where
                ' the rest of the name matches. Writing ME29_EccImpNazRes does not change
                ' ME28_EccImpNazRes, and the reverse holds too.
                Return GetFieldlong(Me(dt760_194.ME29_ReddEstColumn), dt760_194.ME29_ReddEstColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_194.ME29_ReddEstColumn), value, dt760_194.ME29_ReddEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME29_ReddEst(ByVal bolNegative As Boolean) As Int64
            Get
                ' As with the ME28_ overloads, ME29_ReddEst(False) and the parameterless
                ' ME29_ReddEst make the identical GetFieldlong call.
                Return GetFieldlong(Me(dt760_194.ME29_ReddEstColumn), dt760_194.ME29_ReddEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME29_ImpEst() As Int64
            Get
                Return GetFieldlong(Me(dt760_194.ME29_ImpEstColumn), dt760_194.ME29_ImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_194.ME29_ImpEstColumn), value, dt760_194.ME29_ImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME29_ImpEst(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flagged getter only reads. A caller that has read with True and wants to
                ' store a changed value must go back through the parameterless ME29_ImpEst setter.
                Return GetFieldlong(Me(dt760_194.ME29_ImpEstColumn), dt760_194.ME29_ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME29_ReddComp() As Int64
            Get
                Return GetFieldlong(Me(dt760_194.ME29_ReddCompColumn), dt760_194.ME29_ReddCompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_194.ME29_ReddCompColumn), value, dt760_194.ME29_ReddCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME29_ReddComp(ByVal bolNegative As Boolean) As Int64
            Get
                ' Nothing in this class combines columns. Each property reads or writes exactly
                ' one cell, so a total built from ME29_ReddEst, ME29_ImpEst and ME29_ReddComp has
                ' to be computed by the caller.
                Return GetFieldlong(Me(dt760_194.ME29_ReddCompColumn), dt760_194.ME29_ReddCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME29_CrArt165() As Int64
            Get
                Return GetFieldlong(Me(dt760_194.ME29_CrArt165Column), dt760_194.ME29_CrArt165Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_194.ME29_CrArt165Column), value, dt760_194.ME29_CrArt165Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME29_CrArt165(ByVal bolNegative As Boolean) As Int64
            Get
                ' Like every flagged overload here, this one has no state of its own. Successive
                ' calls with different flags on an unchanged row read the same cell each time.
                Return GetFieldlong(Me(dt760_194.ME29_CrArt165Column), dt760_194.ME29_CrArt165Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME29_ImpLorda() As Int64
            Get
                Return GetFieldlong(Me(dt760_194.ME29_ImpLordaColumn), dt760_194.ME29_ImpLordaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_194.ME29_ImpLordaColumn), value, dt760_194.ME29_ImpLordaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME29_ImpLorda(ByVal bolNegative As Boolean) As Int64
            Get
                ' The read/write getter for ME29_ImpLorda fixes the flag at False. Code that needs
                ' the other behaviour must call this overload explicitly; changing the default
                ' would mean editing that getter's literal.
                Return GetFieldlong(Me(dt760_194.ME29_ImpLordaColumn), dt760_194.ME29_ImpLordaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME29_EccImpNaz() As Int64
            Get
                Return GetFieldlong(Me(dt760_194.ME29_EccImpNazColumn), dt760_194.ME29_EccImpNazColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_194.ME29_EccImpNazColumn), value, dt760_194.ME29_EccImpNazColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME29_EccImpNaz(ByVal bolNegative As Boolean) As Int64
            Get
                ' Reads go to the current cell on each call and nothing is cached. A change made
                ' through the setter above is seen by the next call to this overload.
                Return GetFieldlong(Me(dt760_194.ME29_EccImpNazColumn), dt760_194.ME29_EccImpNazColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME29_EccImpEst() As Int64
            Get
                Return GetFieldlong(Me(dt760_194.ME29_EccImpEstColumn), dt760_194.ME29_EccImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_194.ME29_EccImpEstColumn), value, dt760_194.ME29_EccImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME29_EccImpEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_194.ME29_EccImpEstColumn), dt760_194.ME29_EccImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME29_EccImpNazPrec() As Int64
            Get
                Return GetFieldlong(Me(dt760_194.ME29_EccImpNazPrecColumn), dt760_194.ME29_EccImpNazPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_194.ME29_EccImpNazPrecColumn), value, dt760_194.ME29_EccImpNazPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME29_EccImpNazPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_194.ME29_EccImpNazPrecColumn), dt760_194.ME29_EccImpNazPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME29_EccImpNazNeg() As Int64
            Get
                ' Despite the column's name, this getter still passes False, like every other
                ' parameterless amount getter here. Only the overload below takes the caller's
                ' choice of flag.
                Return GetFieldlong(Me(dt760_194.ME29_EccImpNazNegColumn), dt760_194.ME29_EccImpNazNegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_194.ME29_EccImpNazNegColumn), value, dt760_194.ME29_EccImpNazNegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME29_EccImpNazNeg(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_194.ME29_EccImpNazNegColumn), dt760_194.ME29_EccImpNazNegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME29_CrEccNazPrec() As Int64
            Get
                Return GetFieldlong(Me(dt760_194.ME29_CrEccNazPrecColumn), dt760_194.ME29_CrEccNazPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_194.ME29_CrEccNazPrecColumn), value, dt760_194.ME29_CrEccNazPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME29_CrEccNazPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_194.ME29_CrEccNazPrecColumn), dt760_194.ME29_CrEccNazPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Its ME28_ counterpart, ME28_EccImpEstPrec, exists only in the flagged read-only form.
        ''' This ME29_ column also has the read/write property, so it can be written through this
        ''' row class and the ME28_ one cannot.
        ''' </summary>
        Public Property ME29_EccImpEstPrec() As Int64
            Get
                Return GetFieldlong(Me(dt760_194.ME29_EccImpEstPrecColumn), dt760_194.ME29_EccImpEstPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_194.ME29_EccImpEstPrecColumn), value, dt760_194.ME29_EccImpEstPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME29_EccImpEstPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_194.ME29_EccImpEstPrecColumn), dt760_194.ME29_EccImpEstPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME29_CrEccEstPrec() As Int64
            Get
                ' This property pairs with ME28_CrEccEstPrec near the top of the class. Both have
                ' a setter and a flagged overload, but they read and write different columns of
                ' the same row.
                Return GetFieldlong(Me(dt760_194.ME29_CrEccEstPrecColumn), dt760_194.ME29_CrEccEstPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_194.ME29_CrEccEstPrecColumn), value, dt760_194.ME29_CrEccEstPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME29_CrEccEstPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_194.ME29_CrEccEstPrecColumn), dt760_194.ME29_CrEccEstPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the last pair in the class. It mirrors ME28_EccImpNazRes and repeats the six
        ''' column references, which must all name ME29_EccImpNazResColumn.
        ''' </summary>
        Public Property ME29_EccImpNazRes() As Int64
            Get
                Return GetFieldlong(Me(dt760_194.ME29_EccImpNazResColumn), dt760_194.ME29_EccImpNazResColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_194.ME29_EccImpNazResColumn), value, dt760_194.ME29_EccImpNazResColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME29_EccImpNazRes(ByVal bolNegative As Boolean) As Int64
            Get
                ' Like the other flagged overloads, this one exists only as a read. The setter
                ' above is the sole way to change this cell through the row class.
                Return GetFieldlong(Me(dt760_194.ME29_EccImpNazResColumn), dt760_194.ME29_EccImpNazResColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
