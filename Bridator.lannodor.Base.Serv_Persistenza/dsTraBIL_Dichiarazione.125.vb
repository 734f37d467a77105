' Gives the typed row class _BIL_008Row named accessors, each reading or writing one column of the
' table reached through dtBIL_008. Every accessor looks up the raw cell with the row indexer and
' hands it, with that column's ColumnName, to a helper inherited from DataRowBase: GetFieldlong
' for Int64 amounts, GetFieldString for text, SetField for writes. Most amounts come as a pair: a
' read/write property that fixes the flag at False, and a read-only overload that passes the
' caller's bolNegative through. Text columns have only the read/write form. No state is kept here
' beyond the row itself, and the accessors need no call order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_008Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only, and only in the flagged form; whatever the flag changes in the returned
        ''' amount is decided inside GetFieldlong, not here.
        ''' </summary>
        Public ReadOnly Property TitIscriImmo(ByVal bolNegative As Boolean) As Int64
            Get
                ' Me(column) returns the raw cell object, which may be DBNull.Value for an empty
                ' cell. This code does no DBNull check of bridator own before handing the cell and the
                ' column name over.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TitIscriImmoColumn), Me.dtBIL_008.TitIscriImmoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property UtiPerdTerzi() As Int64
            Get
                ' The flag is fixed at False, so UtiPerdTerzi and UtiPerdTerzi(False) make the
                ' same GetFieldlong call and return the same value.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.UtiPerdTerziColumn), Me.dtBIL_008.UtiPerdTerziColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The column object appears twice, once for the cell lookup and once for its
                ' ColumnName; both must name the same column, or the value lands in one column
                ' while the name handed over belongs to another.
                Me.SetField(Me(Me.dtBIL_008.UtiPerdTerziColumn), value, Me.dtBIL_008.UtiPerdTerziColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks this overload whenever an argument is given, as in row.UtiPerdTerzi(True);
        ''' being ReadOnly it cannot be assigned, so every write goes through the parameterless
        ''' property.
        ''' </summary>
        Public ReadOnly Property UtiPerdTerzi(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.UtiPerdTerziColumn), Me.dtBIL_008.UtiPerdTerziColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property UtiPerdGruppo() As Int64
            Get
                ' Same pattern as UtiPerdTerzi but bound to UtiPerdGruppoColumn; the two amounts
                ' live in separate columns and nothing here relates one to the other.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.UtiPerdGruppoColumn), Me.dtBIL_008.UtiPerdGruppoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtBIL_008.UtiPerdGruppoColumn), value, Me.dtBIL_008.UtiPerdGruppoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UtiPerdGruppo(ByVal bolNegative As Boolean) As Int64
            Get
                ' Passes bolNegative unchanged, so UtiPerdGruppo(False) equals the parameterless
                ' getter.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.UtiPerdGruppoColumn), Me.dtBIL_008.UtiPerdGruppoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FILLER01 to FILLER04 follow the same pattern as the named amounts. Each is bridator own
        ''' column with bridator own read/write form and flagged read form.
        ''' </summary>
        Public Property FILLER01() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.FILLER01Column), Me.dtBIL_008.FILLER01Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtBIL_008.FILLER01Column), value, Me.dtBIL_008.FILLER01Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FILLER01(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.FILLER01Column), Me.dtBIL_008.FILLER01Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FILLER02() As Int64
            Get
                ' Each filler accessor names its column five times across the pair; when adding or
                ' renaming one, change all five together, since a single leftover reference
                ' silently reads or writes the neighbouring filler.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.FILLER02Column), Me.dtBIL_008.FILLER02Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtBIL_008.FILLER02Column), value, Me.dtBIL_008.FILLER02Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FILLER02(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.FILLER02Column), Me.dtBIL_008.FILLER02Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FILLER03() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.FILLER03Column), Me.dtBIL_008.FILLER03Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtBIL_008.FILLER03Column), value, Me.dtBIL_008.FILLER03Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FILLER03(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.FILLER03Column), Me.dtBIL_008.FILLER03Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FILLER04() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.FILLER04Column), Me.dtBIL_008.FILLER04Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Writes an Int64 only; there is no way through this property to store an empty
                ' cell.
                Me.SetField(Me(Me.dtBIL_008.FILLER04Column), value, Me.dtBIL_008.FILLER04Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FILLER04(ByVal bolNegative As Boolean) As Int64
            Get
                ' Last of the filler overloads; the flag reaches GetFieldlong exactly as in the
                ' named amounts.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.FILLER04Column), Me.dtBIL_008.FILLER04Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IntroContoEcon() As String
            Get
                ' Text columns get no flagged overload: GetFieldString receives only the cell and
                ' the column name.
                Return Me.GetFieldString(Me(Me.dtBIL_008.IntroContoEconColumn), Me.dtBIL_008.IntroContoEconColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The string is handed over as given. This code checks neither bridator length nor
                ' whether it is Nothing.
                Me.SetField(Me(Me.dtBIL_008.IntroContoEconColumn), value, Me.dtBIL_008.IntroContoEconColumn.ColumnName)
            End Set
        End Property

        Public Property IntroValProd() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.IntroValProdColumn), Me.dtBIL_008.IntroValProdColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Like the other text setters, the value goes to SetField with no trimming or
                ' conversion done here.
                Me.SetField(Me(Me.dtBIL_008.IntroValProdColumn), value, Me.dtBIL_008.IntroValProdColumn.ColumnName)
            End Set
        End Property

        Public Property IntroRicVenPrest() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.IntroRicVenPrestColumn), Me.dtBIL_008.IntroRicVenPrestColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_008.IntroRicVenPrestColumn), value, Me.dtBIL_008.IntroRicVenPrestColumn.ColumnName)
            End Set
        End Property

        Public Property Q_A1VenPrest() As Int64
            Get
                ' Q_A1VenPrest is an Int64 amount between the text columns IntroRicVenPrest and
                ' CommRicVenPrest; its setter takes a whole number, so any fractional value must
                ' be rounded by the caller before assignment.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.Q_A1VenPrestColumn), Me.dtBIL_008.Q_A1VenPrestColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtBIL_008.Q_A1VenPrestColumn), value, Me.dtBIL_008.Q_A1VenPrestColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_A1VenPrest(ByVal bolNegative As Boolean) As Int64
            Get
                ' Example: row.Q_A1VenPrest(True) calls GetFieldlong with True, while
                ' row.Q_A1VenPrest calls it with False on the same cell.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.Q_A1VenPrestColumn), Me.dtBIL_008.Q_A1VenPrestColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CommRicVenPrest() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.CommRicVenPrestColumn), Me.dtBIL_008.CommRicVenPrestColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Stored in its own column, separate from IntroRicVenPrest; setting one leaves the
                ' other untouched.
                Me.SetField(Me(Me.dtBIL_008.CommRicVenPrestColumn), value, Me.dtBIL_008.CommRicVenPrestColumn.ColumnName)
            End Set
        End Property

        Public Property IntroRicVenPrestGeo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.IntroRicVenPrestGeoColumn), Me.dtBIL_008.IntroRicVenPrestGeoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_008.IntroRicVenPrestGeoColumn), value, Me.dtBIL_008.IntroRicVenPrestGeoColumn.ColumnName)
            End Set
        End Property

        Public Property Q_A1AreaGeo() As Int64
            Get
                ' Q_A1AreaGeo reads its own column and is independent of Q_A1VenPrest; no total or
                ' check between the two is computed in this class.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.Q_A1AreaGeoColumn), Me.dtBIL_008.Q_A1AreaGeoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtBIL_008.Q_A1AreaGeoColumn), value, Me.dtBIL_008.Q_A1AreaGeoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_A1AreaGeo(ByVal bolNegative As Boolean) As Int64
            Get
                ' Same pass-through of the flag as every other read-only overload.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.Q_A1AreaGeoColumn), Me.dtBIL_008.Q_A1AreaGeoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CommRicVenPrestGeo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.CommRicVenPrestGeoColumn), Me.dtBIL_008.CommRicVenPrestGeoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_008.CommRicVenPrestGeoColumn), value, Me.dtBIL_008.CommRicVenPrestGeoColumn.ColumnName)
            End Set
        End Property

        Public Property CommValProd() As String
            Get
                ' Text accessor with the same lookup-then-helper shape as IntroValProd.
                Return Me.GetFieldString(Me(Me.dtBIL_008.CommValProdColumn), Me.dtBIL_008.CommValProdColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_008.CommValProdColumn), value, Me.dtBIL_008.CommValProdColumn.ColumnName)
            End Set
        End Property

        Public Property A1() As Int64
            Get
                ' A1 holds a single amount column; it is not computed from Q_A1VenPrest or
                ' Q_A1AreaGeo here.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.A1Column), Me.dtBIL_008.A1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtBIL_008.A1Column), value, Me.dtBIL_008.A1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A1(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flagged read of A1; assigning row.A1(True) = x does not compile because this
                ' overload is ReadOnly.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.A1Column), Me.dtBIL_008.A1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CommCostiProd() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.CommCostiProdColumn), Me.dtBIL_008.CommCostiProdColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_008.CommCostiProdColumn), value, Me.dtBIL_008.CommCostiProdColumn.ColumnName)
            End Set
        End Property

        Public Property IncTabCommCosti() As String
            Get
                ' Plain text accessor; the getter returns whatever GetFieldString yields for the
                ' cell, empty cells included.
                Return Me.GetFieldString(Me(Me.dtBIL_008.IncTabCommCostiColumn), Me.dtBIL_008.IncTabCommCostiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_008.IncTabCommCostiColumn), value, Me.dtBIL_008.IncTabCommCostiColumn.ColumnName)
            End Set
        End Property

        Public Property B6() As Int64
            Get
                ' B6 and B6Var are read and written through different columns, B6Column and
                ' B6VarColumn.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B6Column), Me.dtBIL_008.B6Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtBIL_008.B6Column), value, Me.dtBIL_008.B6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B6(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flag goes to GetFieldlong unchanged, as in the other overloads.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B6Column), Me.dtBIL_008.B6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B6Var() As Int64
            Get
                ' B6Var is its own stored column, not derived from B6; any relation between the
                ' two values must be kept by the code that sets them.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B6VarColumn), Me.dtBIL_008.B6VarColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dtBIL_008.B6VarColumn), value, Me.dtBIL_008.B6VarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B6Var(ByVal bolNegative As Boolean) As Int64
            Get
                ' Closing flagged overload; like all the others it only differs from the
                ' parameterless getter in the third argument.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B6VarColumn), Me.dtBIL_008.B6VarColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
