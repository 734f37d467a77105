' Extends the partial dataset's nested _BIL_008Row with typed properties, each bound to exactly
' one column of the row's table, dtBIL_008. Every getter reads the cell through the row's indexer
' and hands that object and the column name to an inherited helper (GetFieldlong, GetFieldString
' or GetFieldShort). Every setter hands the current cell object, the new value and the column name
' to the inherited SetField. Each Long column has two forms: a read/write property whose getter
' passes False to GetFieldlong, and a read-only overload that passes the caller's flag instead. No
' property touches any column but its own, so no call order is needed and the row itself is the
' only shared state.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_008Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read/write form of the Long pair; writes go only through this form, because the overload
        ''' with a flag below is ReadOnly.
        ''' </summary>
        Public Property TotRicaviEcc() As Long
            Get
                ' The third argument is hard-wired to False, so TotRicaviEcc and
                ' TotRicaviEcc(False) pass identical arguments and return the same value; only
                ' TotRicaviEcc(True) can differ.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotRicaviEccColumn), Me.dtBIL_008.TotRicaviEccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Me(column) is evaluated before SetField runs, so the cell's present value is
                ' supplied alongside the new one; on a deleted DataRow that indexer read throws
                ' before any write is attempted.
                Me.SetField(Me(Me.dtBIL_008.TotRicaviEccColumn), value, Me.dtBIL_008.TotRicaviEccColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB allows this overload because its parameter list differs from the property above; the
        ''' Boolean is forwarded unchanged to GetFieldlong and nothing else in the row uses it.
        ''' </summary>
        Public ReadOnly Property TotRicaviEcc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotRicaviEccColumn), Me.dtBIL_008.TotRicaviEccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Free-text column paired with the TotRicaviEcc amount; strings go through GetFieldString,
        ''' which takes no sign flag, so there is no overload here.
        ''' </summary>
        Public Property CommRicaviEcc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.CommRicaviEccColumn), Me.dtBIL_008.CommRicaviEccColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_008.CommRicaviEccColumn), value, Me.dtBIL_008.CommRicaviEccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same string pattern as CommRicaviEcc, bound to its own column; any handling of DBNull or
        ''' empty text is left to GetFieldString and SetField.
        ''' </summary>
        Public Property IntroCostiEcc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.IntroCostiEccColumn), Me.dtBIL_008.IntroCostiEccColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_008.IntroCostiEccColumn), value, Me.dtBIL_008.IntroCostiEccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long pair for the cost total, built exactly like TotRicaviEcc: the default getter fixes
        ''' the flag at False.
        ''' </summary>
        Public Property TotCostiEcc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotCostiEccColumn), Me.dtBIL_008.TotCostiEccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.TotCostiEccColumn), value, Me.dtBIL_008.TotCostiEccColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only counterpart; callers that want GetFieldlong to apply the flag must use this
        ''' form, since the parameterless one cannot pass True.
        ''' </summary>
        Public ReadOnly Property TotCostiEcc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotCostiEccColumn), Me.dtBIL_008.TotCostiEccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String column stored independently of TotCostiEcc; writing the comment never changes the
        ''' amount or the reverse.
        ''' </summary>
        Public Property CommCostiEcc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.CommCostiEccColumn), Me.dtBIL_008.CommCostiEccColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_008.CommCostiEccColumn), value, Me.dtBIL_008.CommCostiEccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Another plain string column; like the others it is read and written through the row
        ''' indexer for IntroImposteColumn only.
        ''' </summary>
        Public Property IntroImposte() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.IntroImposteColumn), Me.dtBIL_008.IntroImposteColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_008.IntroImposteColumn), value, Me.dtBIL_008.IntroImposteColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This Short value is stored as given. This row does not check bridator range or restrict which
        ''' values may be written.
        ''' </summary>
        Public Property DaImposte() As Short
            Get
                ' GetFieldShort takes only the cell and column name, so unlike the Long columns
                ' there is no flag overload for this value.
                Return Me.GetFieldShort(Me(Me.dtBIL_008.DaImposteColumn), Me.dtBIL_008.DaImposteColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The Short argument is passed straight to SetField with no conversion in this
                ' row.
                Me.SetField(Me(Me.dtBIL_008.DaImposteColumn), value, Me.dtBIL_008.DaImposteColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First of three Long pairs (Ded, Imp, Nette), each with a matching _IR column; none is
        ''' computed from the others in this row.
        ''' </summary>
        Public Property TotDiffTempDed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDiffTempDedColumn), Me.dtBIL_008.TotDiffTempDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.TotDiffTempDedColumn), value, Me.dtBIL_008.TotDiffTempDedColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload for TotDiffTempDed; it reads the same column as the property above and
        ''' differs only in the third argument.
        ''' </summary>
        Public ReadOnly Property TotDiffTempDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDiffTempDedColumn), Me.dtBIL_008.TotDiffTempDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _IR amount has bridator own column, separate from TotDiffTempDed. Setting one never
        ''' changes the other, so callers that need both must write both.
        ''' </summary>
        Public Property TotDiffTempDed_IR() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDiffTempDed_IRColumn), Me.dtBIL_008.TotDiffTempDed_IRColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.TotDiffTempDed_IRColumn), value, Me.dtBIL_008.TotDiffTempDed_IRColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotDiffTempDed_IR(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDiffTempDed_IRColumn), Me.dtBIL_008.TotDiffTempDed_IRColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Independent Long column; nothing here derives it from TotDiffTempDed or feeds it into
        ''' TotDiffTempNette.
        ''' </summary>
        Public Property TotDiffTempImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDiffTempImpColumn), Me.dtBIL_008.TotDiffTempImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.TotDiffTempImpColumn), value, Me.dtBIL_008.TotDiffTempImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passes bolNegative through for TotDiffTempImp; with False it is equivalent to the
        ''' parameterless getter.
        ''' </summary>
        Public ReadOnly Property TotDiffTempImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDiffTempImpColumn), Me.dtBIL_008.TotDiffTempImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Separate _IR column for the Imp amount; reading or writing it leaves TotDiffTempImp
        ''' untouched.
        ''' </summary>
        Public Property TotDiffTempImp_IR() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDiffTempImp_IRColumn), Me.dtBIL_008.TotDiffTempImp_IRColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.TotDiffTempImp_IRColumn), value, Me.dtBIL_008.TotDiffTempImp_IRColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotDiffTempImp_IR(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDiffTempImp_IRColumn), Me.dtBIL_008.TotDiffTempImp_IRColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Stored value, not a sum: assigning TotDiffTempDed or TotDiffTempImp does not update this
        ''' column, so a caller that keeps them consistent must write it explicitly.
        ''' </summary>
        Public Property TotDiffTempNette() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDiffTempNetteColumn), Me.dtBIL_008.TotDiffTempNetteColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.TotDiffTempNetteColumn), value, Me.dtBIL_008.TotDiffTempNetteColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotDiffTempNette(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDiffTempNetteColumn), Me.dtBIL_008.TotDiffTempNetteColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _IR counterpart of TotDiffTempNette, likewise stored as given rather than derived
        ''' from the other _IR columns.
        ''' </summary>
        Public Property TotDiffTempNette_IR() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDiffTempNette_IRColumn), Me.dtBIL_008.TotDiffTempNette_IRColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.TotDiffTempNette_IRColumn), value, Me.dtBIL_008.TotDiffTempNette_IRColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotDiffTempNette_IR(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDiffTempNette_IRColumn), Me.dtBIL_008.TotDiffTempNette_IRColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FdImpCorrDiffAnt and FdImpCorrDiffAnt_IR are separate columns, as are ImpDiffAnt and
        ''' ImpDiffAnt_IR below. Each value is read and written on bridator own, with the same optional
        ''' sign flag on read.
        ''' </summary>
        Public Property FdImpCorrDiffAnt() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.FdImpCorrDiffAntColumn), Me.dtBIL_008.FdImpCorrDiffAntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.FdImpCorrDiffAntColumn), value, Me.dtBIL_008.FdImpCorrDiffAntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property FdImpCorrDiffAnt(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.FdImpCorrDiffAntColumn), Me.dtBIL_008.FdImpCorrDiffAntColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FdImpCorrDiffAnt_IR() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.FdImpCorrDiffAnt_IRColumn), Me.dtBIL_008.FdImpCorrDiffAnt_IRColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.FdImpCorrDiffAnt_IRColumn), value, Me.dtBIL_008.FdImpCorrDiffAnt_IRColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property FdImpCorrDiffAnt_IR(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.FdImpCorrDiffAnt_IRColumn), Me.dtBIL_008.FdImpCorrDiffAnt_IRColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair following the same get/set pattern as FdImpCorrDiffAnt, bound to
        ''' ImpDiffAntColumn.
        ''' </summary>
        Public Property ImpDiffAnt() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.ImpDiffAntColumn), Me.dtBIL_008.ImpDiffAntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.ImpDiffAntColumn), value, Me.dtBIL_008.ImpDiffAntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpDiffAnt(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.ImpDiffAntColumn), Me.dtBIL_008.ImpDiffAntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Its own column again; writing ImpDiffAnt does not carry over to ImpDiffAnt_IR.
        ''' </summary>
        Public Property ImpDiffAnt_IR() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.ImpDiffAnt_IRColumn), Me.dtBIL_008.ImpDiffAnt_IRColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.ImpDiffAnt_IRColumn), value, Me.dtBIL_008.ImpDiffAnt_IRColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpDiffAnt_IR(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.ImpDiffAnt_IRColumn), Me.dtBIL_008.ImpDiffAnt_IRColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String column read through GetFieldString like the other text columns; it is not tied to
        ''' CalcRiconciliazione.
        ''' </summary>
        Public Property IncRiconciliazione() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.IncRiconciliazioneColumn), Me.dtBIL_008.IncRiconciliazioneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_008.IncRiconciliazioneColumn), value, Me.dtBIL_008.IncRiconciliazioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short column with no flag overload; values pass through GetFieldShort and SetField as
        ''' they are.
        ''' </summary>
        Public Property CalcRiconciliazione() As Short
            Get
                ' As with every getter in this row, the cell is fetched by column object and the
                ' column name is passed separately to the helper.
                Return Me.GetFieldShort(Me(Me.dtBIL_008.CalcRiconciliazioneColumn), Me.dtBIL_008.CalcRiconciliazioneColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Last setter in the row; like the others it writes only CalcRiconciliazioneColumn
                ' and triggers no recalculation of any other property.
                Me.SetField(Me(Me.dtBIL_008.CalcRiconciliazioneColumn), value, Me.dtBIL_008.CalcRiconciliazioneColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
