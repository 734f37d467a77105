' Gives typed Int64 access to the cells of a _BIL_006 row, with a read/write property and a
' read-only overload for each column. Each getter hands GetFieldlong three things: the cell
' fetched with Me.Item on a column object of dtBIL_006, that column's ColumnName, and a Boolean
' flag, which the parameterless form fixes at False. Each setter hands SetField the current cell,
' the new value and the same ColumnName. The properties keep no state of their own and share only
' the row's cells, so they can be called in any order. The C1, C2 and C3 suffixes mark the column
' groups.
Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read/write form of DividendiC1. Its getter and setter both address DividendiC1Column, so
        ''' retargeting the column means changing these references together with those in the
        ''' overload below.
        ''' </summary>
        Public Property DividendiC1() As Int64
            Get
                ' The False argument is the only thing that separates this getter from
                ' DividendiC1(False). How the flag changes the Int64 is decided inside
                ' GetFieldlong, not here.
                Return GetFieldlong(Me.Item(Me.dtBIL_006.DividendiC1Column), Me.dtBIL_006.DividendiC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' The current cell content goes in first and the new value second, so SetField
                ' sees both for this column. This setter names only DividendiC1Column, so setting
                ' DividendiC1 to 200 gives SetField no other cell, such as SaldoChiuC1, to change.
                SetField(Me.Item(Me.dtBIL_006.DividendiC1Column), Value, Me.dtBIL_006.DividendiC1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload shares bridator name with the property above and differs only by the flag, so
        ''' DividendiC1(False) returns the same as DividendiC1. It is read-only, so writes go only
        ''' through the parameterless form, whose setter takes no flag.
        ''' </summary>
        Public ReadOnly Property DividendiC1(ByVal bolNegative As Boolean) As Int64
            Get
                ' The caller's flag is passed through unchanged on each read and is not stored on
                ' the row, so two reads with different flags see the same cell.
                Return GetFieldlong(Me.Item(Me.dtBIL_006.DividendiC1Column), Me.dtBIL_006.DividendiC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' UtiPerdEsC1 follows the same pair pattern as DividendiC1: a read/write form that passes
        ''' False, then a read-only form that takes the flag.
        ''' </summary>
        Public Property UtiPerdEsC1() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.UtiPerdEsC1Column), Me.dtBIL_006.UtiPerdEsC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Writing UtiPerdEsC1 updates neither SaldoChiuC1 nor any C2 column, so callers
                ' that keep those balances must write them separately.
                SetField(Me.Item(Me.dtBIL_006.UtiPerdEsC1Column), Value, Me.dtBIL_006.UtiPerdEsC1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' UtiPerdEsC1(False) and UtiPerdEsC1 make the same GetFieldlong call with the same three
        ''' arguments.
        ''' </summary>
        Public ReadOnly Property UtiPerdEsC1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.UtiPerdEsC1Column), Me.dtBIL_006.UtiPerdEsC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The DifferenzeC1 pair uses DifferenzeC1Column in all four places: the getter's cell, the
        ''' getter's name, the setter's cell and the setter's name.
        ''' </summary>
        Public Property DifferenzeC1() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.DifferenzeC1Column), Me.dtBIL_006.DifferenzeC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me.Item(Me.dtBIL_006.DifferenzeC1Column), Value, Me.dtBIL_006.DifferenzeC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DifferenzeC1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.DifferenzeC1Column), Me.dtBIL_006.DifferenzeC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The AltriMoviC1 pair is the last C1 movement column before the closing balance.
        ''' </summary>
        Public Property AltriMoviC1() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.AltriMoviC1Column), Me.dtBIL_006.AltriMoviC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me.Item(Me.dtBIL_006.AltriMoviC1Column), Value, Me.dtBIL_006.AltriMoviC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltriMoviC1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.AltriMoviC1Column), Me.dtBIL_006.AltriMoviC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This property does not derive the balance from the C1 amounts above it. It reads and
        ''' writes bridator own cell like every other property, so any total has to be computed and
        ''' written by the caller.
        ''' </summary>
        Public Property SaldoChiuC1() As Int64
            Get
                ' Suppose DividendiC1 is set to 200 and nothing writes SaldoChiuC1. This getter
                ' still reads whatever the SaldoChiuC1 cell held before.
                Return GetFieldlong(Me.Item(Me.dtBIL_006.SaldoChiuC1Column), Me.dtBIL_006.SaldoChiuC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' This setter runs no check against the C1 amounts. A closing balance of 1000
                ' written beside movements that add up to 900 passes through to SetField
                ' unchanged.
                SetField(Me.Item(Me.dtBIL_006.SaldoChiuC1Column), Value, Me.dtBIL_006.SaldoChiuC1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Use this overload where the closing balance cell must be read with a flag other than the
        ''' False the plain getter uses.
        ''' </summary>
        Public ReadOnly Property SaldoChiuC1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.SaldoChiuC1Column), Me.dtBIL_006.SaldoChiuC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Nothing here links columns across or within the C1, C2 and C3 groups. SaldoIniC2 is not
        ''' taken from SaldoChiuC1, and each property reads and writes only bridator own cell.
        ''' </summary>
        Public Property SaldoIniC2() As Int64
            Get
                ' Suppose SaldoChiuC1 = 1000 has just been written. This getter still reads the
                ' SaldoIniC2 cell, not that 1000.
                Return GetFieldlong(Me.Item(Me.dtBIL_006.SaldoIniC2Column), Me.dtBIL_006.SaldoIniC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Writing the C2 opening balance leaves SaldoChiuC1 as it was, so the two can
                ' disagree unless the caller copies one into the other.
                SetField(Me.Item(Me.dtBIL_006.SaldoIniC2Column), Value, Me.dtBIL_006.SaldoIniC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SaldoIniC2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.SaldoIniC2Column), Me.dtBIL_006.SaldoIniC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The AumCapSocC2 pair and the AumCapSocC3 pair below reach their cells through different
        ''' members of dtBIL_006, AumCapSocC2Column and AumCapSocC3Column.
        ''' </summary>
        Public Property AumCapSocC2() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.AumCapSocC2Column), Me.dtBIL_006.AumCapSocC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me.Item(Me.dtBIL_006.AumCapSocC2Column), Value, Me.dtBIL_006.AumCapSocC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AumCapSocC2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.AumCapSocC2Column), Me.dtBIL_006.AumCapSocC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The VersamAziC2 pair has the same getter, setter and overload layout as its neighbours;
        ''' only the column member differs.
        ''' </summary>
        Public Property VersamAziC2() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.VersamAziC2Column), Me.dtBIL_006.VersamAziC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me.Item(Me.dtBIL_006.VersamAziC2Column), Value, Me.dtBIL_006.VersamAziC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VersamAziC2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.VersamAziC2Column), Me.dtBIL_006.VersamAziC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PerdEsPreC2 and PerdEsCorC2 below are two distinct cells, and each pair reads and writes
        ''' only its own column object.
        ''' </summary>
        Public Property PerdEsPreC2() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.PerdEsPreC2Column), Me.dtBIL_006.PerdEsPreC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me.Item(Me.dtBIL_006.PerdEsPreC2Column), Value, Me.dtBIL_006.PerdEsPreC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdEsPreC2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.PerdEsPreC2Column), Me.dtBIL_006.PerdEsPreC2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PerdEsCorC2() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.PerdEsCorC2Column), Me.dtBIL_006.PerdEsCorC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me.Item(Me.dtBIL_006.PerdEsCorC2Column), Value, Me.dtBIL_006.PerdEsCorC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdEsCorC2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.PerdEsCorC2Column), Me.dtBIL_006.PerdEsCorC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' DividendiC2 is independent of DividendiC1 in this code. Writing one does not touch the
        ''' other's cell, so both can hold different values at once.
        ''' </summary>
        Public Property DividendiC2() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.DividendiC2Column), Me.dtBIL_006.DividendiC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me.Item(Me.dtBIL_006.DividendiC2Column), Value, Me.dtBIL_006.DividendiC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DividendiC2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.DividendiC2Column), Me.dtBIL_006.DividendiC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' As with UtiPerdEsC1, the flag-free getter here makes the same call as the overload with
        ''' False.
        ''' </summary>
        Public Property UtiPerdEsC2() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.UtiPerdEsC2Column), Me.dtBIL_006.UtiPerdEsC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me.Item(Me.dtBIL_006.UtiPerdEsC2Column), Value, Me.dtBIL_006.UtiPerdEsC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property UtiPerdEsC2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.UtiPerdEsC2Column), Me.dtBIL_006.UtiPerdEsC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' DifferenzeC2 is stored separately from DifferenzeC1, with the same pair layout.
        ''' </summary>
        Public Property DifferenzeC2() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.DifferenzeC2Column), Me.dtBIL_006.DifferenzeC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me.Item(Me.dtBIL_006.DifferenzeC2Column), Value, Me.dtBIL_006.DifferenzeC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DifferenzeC2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.DifferenzeC2Column), Me.dtBIL_006.DifferenzeC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AltriMoviC2 is the last C2 movement column before the C2 closing balance.
        ''' </summary>
        Public Property AltriMoviC2() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.AltriMoviC2Column), Me.dtBIL_006.AltriMoviC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me.Item(Me.dtBIL_006.AltriMoviC2Column), Value, Me.dtBIL_006.AltriMoviC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltriMoviC2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.AltriMoviC2Column), Me.dtBIL_006.AltriMoviC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The C2 closing balance is stored like SaldoChiuC1. SaldoIniC3 below does not read it, so
        ''' carrying it forward is left to the caller.
        ''' </summary>
        Public Property SaldoChiuC2() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.SaldoChiuC2Column), Me.dtBIL_006.SaldoChiuC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me.Item(Me.dtBIL_006.SaldoChiuC2Column), Value, Me.dtBIL_006.SaldoChiuC2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload passes the caller's flag where the plain SaldoChiuC2 getter
        ''' passes False.
        ''' </summary>
        Public ReadOnly Property SaldoChiuC2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.SaldoChiuC2Column), Me.dtBIL_006.SaldoChiuC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The C3 group follows the same naming and the same pair pattern as C2. A C3 property must
        ''' reference only bridator C3 column object in all three places.
        ''' </summary>
        Public Property SaldoIniC3() As Int64
            Get
                ' Reads the SaldoIniC3 cell with the flag False, the same way SaldoIniC2 does for
                ' its own group.
                Return GetFieldlong(Me.Item(Me.dtBIL_006.SaldoIniC3Column), Me.dtBIL_006.SaldoIniC3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' SetField gets SaldoIniC3Column's current cell and name, and this write leaves
                ' SaldoChiuC2 as it is.
                SetField(Me.Item(Me.dtBIL_006.SaldoIniC3Column), Value, Me.dtBIL_006.SaldoIniC3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SaldoIniC3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.SaldoIniC3Column), Me.dtBIL_006.SaldoIniC3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The AumCapSocC3 pair is the last one here; its getter, setter and overload all point at
        ''' AumCapSocC3Column.
        ''' </summary>
        Public Property AumCapSocC3() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.AumCapSocC3Column), Me.dtBIL_006.AumCapSocC3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me.Item(Me.dtBIL_006.AumCapSocC3Column), Value, Me.dtBIL_006.AumCapSocC3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AumCapSocC3(ByVal bolNegative As Boolean) As Int64
            Get
                ' Passing True or False here changes only the flag GetFieldlong receives; the cell
                ' and column name are the same as in the plain AumCapSocC3 getter.
                Return GetFieldlong(Me.Item(Me.dtBIL_006.AumCapSocC3Column), Me.dtBIL_006.AumCapSocC3Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
