' Gives typed access to the cells of one row of the 760_241 data set. Reads go through the
' inherited GetFieldlong or GetFieldDec helpers and writes go through SetField; each call passes
' the cell taken from the row's default indexer together with that column's name. Every column
' except CN17_NX62c3 has two members with one name: a read/write property whose getter passes
' False as the last helper argument, and a read-only overload that forwards its Boolean to that
' same argument unchanged. Each accessor looks up its column through Me.dt760_241 on every call,
' so that member has to be set before any property is used. Option Strict Off allows implicit
' narrowing and late binding throughout this file, so a mismatch between a cell value and a helper
' parameter is not caught at compile time.
Option Strict Off
Option Explicit On

Partial Public Class ds760_241
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_241Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This column has no parameterless form and no setter, so callers must always supply the
        ''' flag, and nothing in this class writes to it.
        ''' </summary>
        Public ReadOnly Property CN17_NX62c3(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag goes to GetFieldlong unchanged. GetFieldlong decides what it does to
                ' the returned value, not this accessor.
                Return GetFieldlong(Me(Me.dt760_241.CN17_NX62c3Column), Me.dt760_241.CN17_NX62c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reading CN17DaNI without arguments gives the same result as CN17DaNI(False), because
        ''' both call GetFieldlong with identical arguments.
        ''' </summary>
        Public Property CN17DaNI() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN17DaNIColumn), Me.dt760_241.CN17DaNIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The column object is resolved twice, once to index the row and once for bridator
                ' ColumnName. Both arguments must refer to the same column, so keep them paired if
                ' the column reference changes.
                SetField(Me(Me.dt760_241.CN17DaNIColumn), value, Me.dt760_241.CN17DaNIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB tells this overload from the read/write property by argument count. CN17DaNI reads
        ''' with False, and CN17DaNI(True) reads the same cell with True.
        ''' </summary>
        Public ReadOnly Property CN17DaNI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN17DaNIColumn), Me.dt760_241.CN17DaNIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The only Decimal column in the row. It is read with GetFieldDec instead of GetFieldlong,
        ''' and the setter takes a Decimal, so changing bridator type means changing the getter helper,
        ''' the setter signature and the flagged overload together.
        ''' </summary>
        Public Property CN17daCS() As Decimal
            Get
                ' The literal False keeps the parameterless read equal to CN17daCS(False).
                ' Changing it here alone would make the two forms return different values for the
                ' same cell.
                Return GetFieldDec(Me(Me.dt760_241.CN17daCSColumn), Me.dt760_241.CN17daCSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The setter accepts fractional amounts such as 12.5, while every other setter in
                ' this row takes a Long and can only be given whole numbers.
                SetField(Me(Me.dt760_241.CN17daCSColumn), value, Me.dt760_241.CN17daCSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CN17daCS(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flagged read for this column goes through GetFieldDec rather than
                ' GetFieldlong, so the flag handling for this column sits in that helper.
                Return GetFieldDec(Me(Me.dt760_241.CN17daCSColumn), Me.dt760_241.CN17daCSColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CN17EccUti() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN17EccUtiColumn), Me.dt760_241.CN17EccUtiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' A caller compiled with Option Strict Off can assign a Double or Decimal here. VB
                ' then converts it to Long with banker's rounding before the setter runs, so 2.5
                ' is stored as 2 and 3.5 as 4.
                SetField(Me(Me.dt760_241.CN17EccUtiColumn), value, Me.dt760_241.CN17EccUtiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CN17EccUti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN17EccUtiColumn), Me.dt760_241.CN17EccUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The column object is fetched from Me.dt760_241 on each get and set and is not kept in
        ''' the row. If that member points at a different table, the accessor follows it.
        ''' </summary>
        Public Property CN17AccVers() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN17AccVersColumn), Me.dt760_241.CN17AccVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN17AccVersColumn), value, Me.dt760_241.CN17AccVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CN17AccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN17AccVersColumn), Me.dt760_241.CN17AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter and setter resolve the same CN17RecImpColumn. A value written here can be
        ''' read back through CN17RecImp(False) from the same cell.
        ''' </summary>
        Public Property CN17RecImp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN17RecImpColumn), Me.dt760_241.CN17RecImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN17RecImpColumn), value, Me.dt760_241.CN17RecImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CN17RecImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN17RecImpColumn), Me.dt760_241.CN17RecImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CN23CreRiv further down shares this suffix but uses a different column. Only the CN17 or
        ''' CN23 prefix in the Column member keeps the two apart.
        ''' </summary>
        Public Property CN17CreRiv() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN17CreRivColumn), Me.dt760_241.CN17CreRivColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN17CreRivColumn), value, Me.dt760_241.CN17CreRivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CN17CreRiv(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN17CreRivColumn), Me.dt760_241.CN17CreRivColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CN17 and bridator suffixed variants are separate columns, and each property pair names bridator
        ''' own Column member. A copied accessor must have every column reference renamed. If the
        ''' getter is renamed and the setter is not, the property silently reads one column and
        ''' writes another.
        ''' </summary>
        Public Property CN17() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN17Column), Me.dt760_241.CN17Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN17Column), value, Me.dt760_241.CN17Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload of the bare CN17 column follows the same flag path as the
        ''' suffixed CN17 columns above it.
        ''' </summary>
        Public ReadOnly Property CN17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN17Column), Me.dt760_241.CN17Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This opens the CN18 group, which, like CN17, has suffixed columns next to a bare CN18
        ''' column, each with its own Column member.
        ''' </summary>
        Public Property CN18ImpRat() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN18ImpRatColumn), Me.dt760_241.CN18ImpRatColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN18ImpRatColumn), value, Me.dt760_241.CN18ImpRatColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CN18ImpRat(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN18ImpRatColumn), Me.dt760_241.CN18ImpRatColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CN18EccUti() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN18EccUtiColumn), Me.dt760_241.CN18EccUtiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN18EccUtiColumn), value, Me.dt760_241.CN18EccUtiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CN18EccUti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN18EccUtiColumn), Me.dt760_241.CN18EccUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The bare CN18 column is separate from CN18ImpRat and CN18EccUti, so a write here leaves
        ''' those cells untouched.
        ''' </summary>
        Public Property CN18() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN18Column), Me.dt760_241.CN18Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN18Column), value, Me.dt760_241.CN18Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CN18(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN18Column), Me.dt760_241.CN18Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CN19 through CN22 each have only a bare column and no suffixed variants, and each keeps
        ''' the same read/write plus flagged-read pair.
        ''' </summary>
        Public Property CN19() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN19Column), Me.dt760_241.CN19Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN19Column), value, Me.dt760_241.CN19Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CN19(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN19Column), Me.dt760_241.CN19Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CN20() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN20Column), Me.dt760_241.CN20Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN20Column), value, Me.dt760_241.CN20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CN20(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN20Column), Me.dt760_241.CN20Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CN21() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN21Column), Me.dt760_241.CN21Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN21Column), value, Me.dt760_241.CN21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CN21(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN21Column), Me.dt760_241.CN21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CN22() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN22Column), Me.dt760_241.CN22Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN22Column), value, Me.dt760_241.CN22Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CN22(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN22Column), Me.dt760_241.CN22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' In the CN23 group, the suffixed column comes before the bare one; both use the Long
        ''' helpers.
        ''' </summary>
        Public Property CN23CreRiv() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN23CreRivColumn), Me.dt760_241.CN23CreRivColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN23CreRivColumn), value, Me.dt760_241.CN23CreRivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CN23CreRiv(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN23CreRivColumn), Me.dt760_241.CN23CreRivColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CN23() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN23Column), Me.dt760_241.CN23Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN23Column), value, Me.dt760_241.CN23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CN23(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN23Column), Me.dt760_241.CN23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The CN24 group has only suffixed columns (CreDis, Rimb, Comp) and no bare CN24 property.
        ''' </summary>
        Public Property CN24CreDis() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN24CreDisColumn), Me.dt760_241.CN24CreDisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN24CreDisColumn), value, Me.dt760_241.CN24CreDisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CN24CreDis(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN24CreDisColumn), Me.dt760_241.CN24CreDisColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CN24Rimb() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN24RimbColumn), Me.dt760_241.CN24RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN24RimbColumn), value, Me.dt760_241.CN24RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CN24Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN24RimbColumn), Me.dt760_241.CN24RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CN24Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN24CompColumn), Me.dt760_241.CN24CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN24CompColumn), value, Me.dt760_241.CN24CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with every flagged overload here, this form only reads. Writes to the column go
        ''' through the parameterless CN24Comp.
        ''' </summary>
        Public ReadOnly Property CN24Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN24CompColumn), Me.dt760_241.CN24CompColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
