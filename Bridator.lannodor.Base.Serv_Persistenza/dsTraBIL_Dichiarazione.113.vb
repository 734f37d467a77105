' Presents one row of the table reached through dtBIL_006 as typed Int64 properties, so callers
' avoid raw DataRow indexing and casts. Each column gets two members. The first is a read-write
' property: its getter passes GetFieldlong the cell value, the column name and False, and its
' setter passes SetField the cell value, the new value and the column name. The second is a
' read-only overload that forwards a caller-chosen Boolean to GetFieldlong in place of False. No
' fields are declared here, and every read and write goes straight to the row's cells through
' these two helpers, so the properties can be used in any order. Columns fall into groups by their
' C4, C5 and C6 suffixes.
Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _BIL_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' SaldoChiuC4 is the only C4-suffixed column here, yet it uses the same helpers as the
        ''' rest, so a change to how values are converted or stored belongs in GetFieldlong or
        ''' SetField rather than in each property.
        ''' </summary>
        Public Property SaldoChiuC4() As Int64
            Get
                ' Me(column) is the DataRow indexer by DataColumn, so GetFieldlong receives the
                ' stored Object, not an Int64; producing the Int64 is left to GetFieldlong
                ' together with the column name and the False flag.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.SaldoChiuC4Column), Me.dtBIL_006.SaldoChiuC4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The first argument is evaluated before SetField runs, so it holds the cell's
                ' value as it stood before this assignment, while value is the new one.
                Me.SetField(Me(Me.dtBIL_006.SaldoChiuC4Column), value, Me.dtBIL_006.SaldoChiuC4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Writes go only through the parameterless property, because this overload has no setter.
        ''' SaldoChiuC4(False) makes exactly the same GetFieldlong call as the parameterless getter,
        ''' so the two return the same result; only SaldoChiuC4(True) can differ.
        ''' </summary>
        Public ReadOnly Property SaldoChiuC4(ByVal bolNegative As Boolean) As Int64
            Get
                ' bolNegative is passed straight through, and this getter adds no sign handling of
                ' bridator own. True and False differ only by what GetFieldlong does with the flag.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.SaldoChiuC4Column), Me.dtBIL_006.SaldoChiuC4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' SaldoIniC5 opens the C5 group of ten columns, ending at SaldoChiuC5, and each repeats
        ''' the same getter, setter and flag-overload shape with its own dtBIL_006 column.
        ''' </summary>
        Public Property SaldoIniC5() As Int64
            Get
                ' Each parameterless getter in this class hard-codes False, so plain reads such as
                ' row.SaldoIniC5 never pass True to GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.SaldoIniC5Column), Me.dtBIL_006.SaldoIniC5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtBIL_006.SaldoIniC5Column), value, Me.dtBIL_006.SaldoIniC5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB resolves this overload by its argument: SaldoIniC5(True) binds here, while SaldoIniC5
        ''' with no argument binds to the read-write property above.
        ''' </summary>
        Public ReadOnly Property SaldoIniC5(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.SaldoIniC5Column), Me.dtBIL_006.SaldoIniC5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each accessor names its column twice, once for the indexer and once for ColumnName. Both
        ''' must be the same column, or GetFieldlong or SetField would get one cell's value under
        ''' another cell's name.
        ''' </summary>
        Public Property AumCapSocC5() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AumCapSocC5Column), Me.dtBIL_006.AumCapSocC5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' For row.AumCapSocC5 = 250, SetField receives the old AumCapSocC5 cell value,
                ' 250, and that column's ColumnName, in that order.
                Me.SetField(Me(Me.dtBIL_006.AumCapSocC5Column), value, Me.dtBIL_006.AumCapSocC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AumCapSocC5(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AumCapSocC5Column), Me.dtBIL_006.AumCapSocC5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' VersamAziC5 keeps the shared shape, so renaming or retyping its column means editing all
        ''' five references in its two members.
        ''' </summary>
        Public Property VersamAziC5() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.VersamAziC5Column), Me.dtBIL_006.VersamAziC5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtBIL_006.VersamAziC5Column), value, Me.dtBIL_006.VersamAziC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VersamAziC5(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.VersamAziC5Column), Me.dtBIL_006.VersamAziC5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PerdEsPreC5 stores whatever Int64 it is given, and this property adds no sign rule, so
        ''' the sign of a stored value depends only on the caller and SetField.
        ''' </summary>
        Public Property PerdEsPreC5() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PerdEsPreC5Column), Me.dtBIL_006.PerdEsPreC5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtBIL_006.PerdEsPreC5Column), value, Me.dtBIL_006.PerdEsPreC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdEsPreC5(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PerdEsPreC5Column), Me.dtBIL_006.PerdEsPreC5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PerdEsCorC5 is a separate column from PerdEsPreC5, even though the names differ by only
        ''' a few letters, so setting one leaves the other unchanged.
        ''' </summary>
        Public Property PerdEsCorC5() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PerdEsCorC5Column), Me.dtBIL_006.PerdEsCorC5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtBIL_006.PerdEsCorC5Column), value, Me.dtBIL_006.PerdEsCorC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdEsCorC5(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PerdEsCorC5Column), Me.dtBIL_006.PerdEsCorC5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' DividendiC5 also exists as DividendiC6 further down, and the two are bound to different
        ''' columns.
        ''' </summary>
        Public Property DividendiC5() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.DividendiC5Column), Me.dtBIL_006.DividendiC5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtBIL_006.DividendiC5Column), value, Me.dtBIL_006.DividendiC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DividendiC5(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.DividendiC5Column), Me.dtBIL_006.DividendiC5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' UtiPerdEsC5 follows the same pattern, and its flag overload is the only way to pass True
        ''' when reading this column.
        ''' </summary>
        Public Property UtiPerdEsC5() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.UtiPerdEsC5Column), Me.dtBIL_006.UtiPerdEsC5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtBIL_006.UtiPerdEsC5Column), value, Me.dtBIL_006.UtiPerdEsC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property UtiPerdEsC5(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.UtiPerdEsC5Column), Me.dtBIL_006.UtiPerdEsC5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The DifferenzeC5 setter adds no range or sign check, so zero, negative and
        ''' Int64.MaxValue values reach SetField unchanged.
        ''' </summary>
        Public Property DifferenzeC5() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.DifferenzeC5Column), Me.dtBIL_006.DifferenzeC5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtBIL_006.DifferenzeC5Column), value, Me.dtBIL_006.DifferenzeC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DifferenzeC5(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.DifferenzeC5Column), Me.dtBIL_006.DifferenzeC5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The AltriMoviC5 getter returns only what GetFieldlong yields for the cell, and no total
        ''' is computed from the other C5 columns here.
        ''' </summary>
        Public Property AltriMoviC5() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AltriMoviC5Column), Me.dtBIL_006.AltriMoviC5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtBIL_006.AltriMoviC5Column), value, Me.dtBIL_006.AltriMoviC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltriMoviC5(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AltriMoviC5Column), Me.dtBIL_006.AltriMoviC5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' SaldoChiuC5 closes the C5 group and is a column of bridator own, separate from SaldoChiuC4.
        ''' Reading or writing one never affects the other.
        ''' </summary>
        Public Property SaldoChiuC5() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.SaldoChiuC5Column), Me.dtBIL_006.SaldoChiuC5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtBIL_006.SaldoChiuC5Column), value, Me.dtBIL_006.SaldoChiuC5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like the other overloads, it has no setter; SaldoChiuC5(False) and the plain SaldoChiuC5
        ''' getter make identical calls.
        ''' </summary>
        Public ReadOnly Property SaldoChiuC5(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.SaldoChiuC5Column), Me.dtBIL_006.SaldoChiuC5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The C6 group repeats the C5 names with a C6 suffix, each bound to bridator own column. A copy
        ''' that keeps a C5 column inside a C6 property would silently share data between the two
        ''' groups.
        ''' </summary>
        Public Property SaldoIniC6() As Int64
            Get
                ' Reads of SaldoIniC6 pass False in the same way as its C5 counterpart, so the two
                ' groups differ only in the columns they point at.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.SaldoIniC6Column), Me.dtBIL_006.SaldoIniC6Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtBIL_006.SaldoIniC6Column), value, Me.dtBIL_006.SaldoIniC6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SaldoIniC6(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.SaldoIniC6Column), Me.dtBIL_006.SaldoIniC6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AumCapSocC6 uses the same accessor shape, and its setter hands SetField the prior
        ''' AumCapSocC6 cell value first.
        ''' </summary>
        Public Property AumCapSocC6() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AumCapSocC6Column), Me.dtBIL_006.AumCapSocC6Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtBIL_006.AumCapSocC6Column), value, Me.dtBIL_006.AumCapSocC6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AumCapSocC6(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AumCapSocC6Column), Me.dtBIL_006.AumCapSocC6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' VersamAziC6 gets and sets only the VersamAziC6 column, so updating it leaves VersamAziC5
        ''' as it was.
        ''' </summary>
        Public Property VersamAziC6() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.VersamAziC6Column), Me.dtBIL_006.VersamAziC6Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtBIL_006.VersamAziC6Column), value, Me.dtBIL_006.VersamAziC6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VersamAziC6(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.VersamAziC6Column), Me.dtBIL_006.VersamAziC6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PerdEsPreC6 has a flag overload just below it, and as with the others, only passing True
        ''' can change what the read returns compared with the plain getter.
        ''' </summary>
        Public Property PerdEsPreC6() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PerdEsPreC6Column), Me.dtBIL_006.PerdEsPreC6Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtBIL_006.PerdEsPreC6Column), value, Me.dtBIL_006.PerdEsPreC6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdEsPreC6(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PerdEsPreC6Column), Me.dtBIL_006.PerdEsPreC6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The PerdEsCorC6 setter writes only its own column, and nothing here keeps it consistent
        ''' with PerdEsCorC5 or with any balance column.
        ''' </summary>
        Public Property PerdEsCorC6() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PerdEsCorC6Column), Me.dtBIL_006.PerdEsCorC6Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtBIL_006.PerdEsCorC6Column), value, Me.dtBIL_006.PerdEsCorC6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdEsCorC6(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PerdEsCorC6Column), Me.dtBIL_006.PerdEsCorC6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' DividendiC6 is the last column in this class part, with the same read-write property and
        ''' read-only overload pair as every column above it.
        ''' </summary>
        Public Property DividendiC6() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.DividendiC6Column), Me.dtBIL_006.DividendiC6Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtBIL_006.DividendiC6Column), value, Me.dtBIL_006.DividendiC6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DividendiC6(False) equals the plain DividendiC6 getter, and DividendiC6(True) forwards
        ''' True to GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property DividendiC6(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.DividendiC6Column), Me.dtBIL_006.DividendiC6Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
