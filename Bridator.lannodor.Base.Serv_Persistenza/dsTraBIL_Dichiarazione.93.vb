' Exposes cells of a _BIL_006Row as typed properties, so callers read and write the row by
' property name instead of by column. Text columns go through GetFieldString and SetField, and
' Int64 columns go through GetFieldLong and SetField. Each Int64 amount has a read-write property
' that passes False as the last argument to GetFieldLong, plus a read-only overload taking
' bolNegative that forwards the caller's flag. Every accessor looks its column up in dtBIL_006
' twice, once to index the row and once for its ColumnName, and no member keeps state beyond the
' row's cells.
Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _BIL_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Text accessor: the getter hands GetFieldString the cell read through the row's default
        ''' indexer together with the column's name, and it takes no bolNegative flag.
        ''' </summary>
        Public Property PossibAVI13() As String
            Get
                Return GetFieldString(Me(dtBIL_006.PossibAVI13Column), dtBIL_006.PossibAVI13Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter passes the same cell, the new text and the column name to SetField,
                ' so the write goes through the base class's SetField rather than straight into
                ' the indexer.
                SetField(Me(dtBIL_006.PossibAVI13Column), value, dtBIL_006.PossibAVI13Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' With no argument, QuotaAVI13 always passes False to GetFieldLong, so reading QuotaAVI13
        ''' returns the same value as QuotaAVI13(False). Only the overload with an argument can pass
        ''' True.
        ''' </summary>
        Public Overloads Property QuotaAVI13() As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.QuotaAVI13Column), dtBIL_006.QuotaAVI13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' This is the only write path for the column, because the bolNegative overload is
                ' ReadOnly. Whichever form a caller reads with, a change must come through here.
                SetField(Me(dtBIL_006.QuotaAVI13Column), Value, dtBIL_006.QuotaAVI13Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The parameterless QuotaAVI13 is declared Overloads, so Visual Basic requires this
        ''' same-named overload to be declared Overloads too. Dropping the keyword from only one of
        ''' the pair stops the class from compiling.
        ''' </summary>
        Public Overloads ReadOnly Property QuotaAVI13(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.QuotaAVI13Column), dtBIL_006.QuotaAVI13Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' RiepCopPerdAVI13 and its I, II and III variants below each index a column of their own.
        ''' The suffix only selects a different cell, so a value written through one is not seen by
        ''' the others.
        ''' </summary>
        Public Overloads Property RiepCopPerdAVI13() As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.RiepCopPerdAVI13Column), dtBIL_006.RiepCopPerdAVI13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Setting RiepCopPerdAVI13 changes only the RiepCopPerdAVI13Column cell. Both
                ' overloads of this name then read that new value.
                SetField(Me(dtBIL_006.RiepCopPerdAVI13Column), Value, dtBIL_006.RiepCopPerdAVI13Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each amount is exposed by two members, the property and bridator flag overload, and both must
        ''' name the same column in the indexer and in ColumnName. If a copied block is edited in
        ''' only one place, the two forms read different cells.
        ''' </summary>
        Public Overloads ReadOnly Property RiepCopPerdAVI13(ByVal bolNegative As Boolean) As Int64
            Get
                ' bolNegative reaches GetFieldLong unchanged, so the effect of the flag on the
                ' returned number is decided there, not in this row class.
                Return Me.GetFieldLong(Me(dtBIL_006.RiepCopPerdAVI13Column), dtBIL_006.RiepCopPerdAVI13Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property RiepCopPerdIAVI13() As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.RiepCopPerdIAVI13Column), dtBIL_006.RiepCopPerdIAVI13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dtBIL_006.RiepCopPerdIAVI13Column), Value, dtBIL_006.RiepCopPerdIAVI13Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Calling RiepCopPerdIAVI13(False) gives the same result as the parameterless
        ''' RiepCopPerdIAVI13, since both reach GetFieldLong with the same column and False.
        ''' </summary>
        Public Overloads ReadOnly Property RiepCopPerdIAVI13(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.RiepCopPerdIAVI13Column), dtBIL_006.RiepCopPerdIAVI13Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The II variant reads and writes RiepCopPerdIIAVI13Column. Its getter and setter must
        ''' keep naming that same column, or a value could be written to one cell and read back from
        ''' another.
        ''' </summary>
        Public Overloads Property RiepCopPerdIIAVI13() As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.RiepCopPerdIIAVI13Column), dtBIL_006.RiepCopPerdIIAVI13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dtBIL_006.RiepCopPerdIIAVI13Column), Value, dtBIL_006.RiepCopPerdIIAVI13Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property RiepCopPerdIIAVI13(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.RiepCopPerdIIAVI13Column), dtBIL_006.RiepCopPerdIIAVI13Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The III variant closes the RiepCopPerd group for the 13 set. Its getter defaults the
        ''' flag to False like the others.
        ''' </summary>
        Public Overloads Property RiepCopPerdIIIAVI13() As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.RiepCopPerdIIIAVI13Column), dtBIL_006.RiepCopPerdIIIAVI13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dtBIL_006.RiepCopPerdIIIAVI13Column), Value, dtBIL_006.RiepCopPerdIIIAVI13Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property RiepCopPerdIIIAVI13(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.RiepCopPerdIIIAVI13Column), dtBIL_006.RiepCopPerdIIIAVI13Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The RiepAltre group repeats the RiepCopPerd layout with a base cell and I, II and III
        ''' cells, each backed by its own column. Editing one group's accessors leaves the other
        ''' untouched.
        ''' </summary>
        Public Overloads Property RiepAltreAVI13() As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.RiepAltreAVI13Column), dtBIL_006.RiepAltreAVI13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dtBIL_006.RiepAltreAVI13Column), Value, dtBIL_006.RiepAltreAVI13Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload lets a caller choose the flag for RiepAltreAVI13 per read
        ''' without any change to the stored cell.
        ''' </summary>
        Public Overloads ReadOnly Property RiepAltreAVI13(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.RiepAltreAVI13Column), dtBIL_006.RiepAltreAVI13Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property RiepAltreIAVI13() As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.RiepAltreIAVI13Column), dtBIL_006.RiepAltreIAVI13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dtBIL_006.RiepAltreIAVI13Column), Value, dtBIL_006.RiepAltreIAVI13Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property RiepAltreIAVI13(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.RiepAltreIAVI13Column), dtBIL_006.RiepAltreIAVI13Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' RiepAltreIIAVI13 follows the same pattern. The getter passes False, and the setter
        ''' writes the Int64 through SetField together with the column name.
        ''' </summary>
        Public Overloads Property RiepAltreIIAVI13() As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.RiepAltreIIAVI13Column), dtBIL_006.RiepAltreIIAVI13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dtBIL_006.RiepAltreIIAVI13Column), Value, dtBIL_006.RiepAltreIIAVI13Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property RiepAltreIIAVI13(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.RiepAltreIIAVI13Column), dtBIL_006.RiepAltreIIAVI13Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' RiepAltreIIIAVI13 is the last amount of the 13 set, and its two members index
        ''' RiepAltreIIIAVI13Column in both the indexer and ColumnName.
        ''' </summary>
        Public Overloads Property RiepAltreIIIAVI13() As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.RiepAltreIIIAVI13Column), dtBIL_006.RiepAltreIIIAVI13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dtBIL_006.RiepAltreIIIAVI13Column), Value, dtBIL_006.RiepAltreIIIAVI13Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property RiepAltreIIIAVI13(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.RiepAltreIIIAVI13Column), dtBIL_006.RiepAltreIIIAVI13Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' OrigineAVI14 opens the 14 set. Like the Possib properties it is a String, so it is read
        ''' with GetFieldString and has no bolNegative overload.
        ''' </summary>
        Public Property OrigineAVI14() As String
            Get
                Return GetFieldString(Me(dtBIL_006.OrigineAVI14Column), dtBIL_006.OrigineAVI14Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_006.OrigineAVI14Column), value, dtBIL_006.OrigineAVI14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' PossibAVI14 is stored separately from PossibAVI13, so the two values never share a cell.
        ''' </summary>
        Public Property PossibAVI14() As String
            Get
                Return GetFieldString(Me(dtBIL_006.PossibAVI14Column), dtBIL_006.PossibAVI14Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_006.PossibAVI14Column), value, dtBIL_006.PossibAVI14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' QuotaAVI14 reads the 14 column. QuotaAVI14 equals QuotaAVI14(False), while
        ''' QuotaAVI14(True) passes True into GetFieldLong for the same cell.
        ''' </summary>
        Public Overloads Property QuotaAVI14() As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.QuotaAVI14Column), dtBIL_006.QuotaAVI14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dtBIL_006.QuotaAVI14Column), Value, dtBIL_006.QuotaAVI14Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property QuotaAVI14(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.QuotaAVI14Column), dtBIL_006.QuotaAVI14Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The 14 set repeats the RiepCopPerd group with its own columns, so a value written to
        ''' RiepCopPerdAVI14 leaves RiepCopPerdAVI13 unchanged.
        ''' </summary>
        Public Overloads Property RiepCopPerdAVI14() As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.RiepCopPerdAVI14Column), dtBIL_006.RiepCopPerdAVI14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dtBIL_006.RiepCopPerdAVI14Column), Value, dtBIL_006.RiepCopPerdAVI14Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property RiepCopPerdAVI14(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.RiepCopPerdAVI14Column), dtBIL_006.RiepCopPerdAVI14Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property RiepCopPerdIAVI14() As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.RiepCopPerdIAVI14Column), dtBIL_006.RiepCopPerdIAVI14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dtBIL_006.RiepCopPerdIAVI14Column), Value, dtBIL_006.RiepCopPerdIAVI14Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property RiepCopPerdIAVI14(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.RiepCopPerdIAVI14Column), dtBIL_006.RiepCopPerdIAVI14Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The II column of the 14 set has a setter that goes through SetField, so any behaviour
        ''' SetField attaches to writes applies here as it does to the 13 set.
        ''' </summary>
        Public Overloads Property RiepCopPerdIIAVI14() As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.RiepCopPerdIIAVI14Column), dtBIL_006.RiepCopPerdIIAVI14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dtBIL_006.RiepCopPerdIIAVI14Column), Value, dtBIL_006.RiepCopPerdIIAVI14Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property RiepCopPerdIIAVI14(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.RiepCopPerdIIAVI14Column), dtBIL_006.RiepCopPerdIIAVI14Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The III column of the 14 set defaults the flag to False on read and writes through
        ''' SetField, like every other Int64 accessor here.
        ''' </summary>
        Public Overloads Property RiepCopPerdIIIAVI14() As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.RiepCopPerdIIIAVI14Column), dtBIL_006.RiepCopPerdIIIAVI14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dtBIL_006.RiepCopPerdIIIAVI14Column), Value, dtBIL_006.RiepCopPerdIIIAVI14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is ReadOnly like every bolNegative form, so RiepCopPerdIIIAVI14 can only
        ''' be set through the parameterless property above.
        ''' </summary>
        Public Overloads ReadOnly Property RiepCopPerdIIIAVI14(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dtBIL_006.RiepCopPerdIIIAVI14Column), dtBIL_006.RiepCopPerdIIIAVI14Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
