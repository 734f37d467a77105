' Typed accessors for one row of the 760_005 table, each reading or writing one column of the row
' through the base-row helpers GetFieldlong, GetFieldString, GetFieldShort and SetField, which
' receive both the column's cell and its ColumnName. Most Long columns come as a pair: a
' read-write property whose getter passes False as the bolNegative flag, and a read-only overload
' that takes the flag from the caller. Both read the same stored cell and differ only in the flag
' handed to GetFieldlong. The accessors share no state beyond the row itself and need no call
' order, and only ProspRS_Flag checks its input before storing.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_005
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-only view of PerdIll_4_Ires that passes the caller's bolNegative flag unchanged to
        ''' GetFieldlong. The column object selects this row's cell, and its ColumnName goes along
        ''' as the name given to the helper.
        ''' </summary>
        Public ReadOnly Property PerdIll_4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdIll_4_IresColumn), dt760_005.PerdIll_4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter gives the same result as calling PerdIll_5_Ires(False). The setter hands the
        ''' Long to SetField(Of Long) with no range or sign check here, so any Long, negative
        ''' included, is passed on.
        ''' </summary>
        Public Property PerdIll_5_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdIll_5_IresColumn), dt760_005.PerdIll_5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_005.PerdIll_5_IresColumn), value, dt760_005.PerdIll_5_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is chosen by passing a Boolean. It reads the same cell as the
        ''' parameterless getter and lets GetFieldlong apply the flag. It has no setter, so writes
        ''' must go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property PerdIll_5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdIll_5_IresColumn), dt760_005.PerdIll_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same getter, setter and overload pairing as PerdIll_5_Ires, on bridator own column.
        ''' </summary>
        Public Property PerdIll_6_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdIll_6_IresColumn), dt760_005.PerdIll_6_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_005.PerdIll_6_IresColumn), value, dt760_005.PerdIll_6_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only the flag separates this read from the parameterless getter above.
        ''' PerdIll_6_Ires(False) and PerdIll_6_Ires return the same value.
        ''' </summary>
        Public ReadOnly Property PerdIll_6_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdIll_6_IresColumn), dt760_005.PerdIll_6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The TotPerdite_1 to TotPerdite_6 properties follow the same pattern. Each reads and
        ''' writes only bridator own column, and nothing here sums or checks them against the other
        ''' amounts.
        ''' </summary>
        Public Property TotPerdite_1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.TotPerdite_1_IresColumn), dt760_005.TotPerdite_1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_005.TotPerdite_1_IresColumn), value, dt760_005.TotPerdite_1_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag overloads in this series add no logic per column. For any n from 1 to 6,
        ''' TotPerdite_n_Ires(False) and TotPerdite_n_Ires make the identical GetFieldlong call.
        ''' </summary>
        Public ReadOnly Property TotPerdite_1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.TotPerdite_1_IresColumn), dt760_005.TotPerdite_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerdite_2_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.TotPerdite_2_IresColumn), dt760_005.TotPerdite_2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_005.TotPerdite_2_IresColumn), value, dt760_005.TotPerdite_2_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdite_2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.TotPerdite_2_IresColumn), dt760_005.TotPerdite_2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotPerdite_3_IresColumn is named four times across the getter, setter and overload.
        ''' Renaming or retyping it in the table class must be matched in every use here.
        ''' </summary>
        Public Property TotPerdite_3_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.TotPerdite_3_IresColumn), dt760_005.TotPerdite_3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_005.TotPerdite_3_IresColumn), value, dt760_005.TotPerdite_3_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdite_3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.TotPerdite_3_IresColumn), dt760_005.TotPerdite_3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As in the rest of the series, the setter's value type is Long, so callers holding
        ''' Integer amounts widen implicitly. Wider types such as Decimal need an explicit
        ''' conversion under Option Strict.
        ''' </summary>
        Public Property TotPerdite_4_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.TotPerdite_4_IresColumn), dt760_005.TotPerdite_4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_005.TotPerdite_4_IresColumn), value, dt760_005.TotPerdite_4_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdite_4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.TotPerdite_4_IresColumn), dt760_005.TotPerdite_4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerdite_5_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.TotPerdite_5_IresColumn), dt760_005.TotPerdite_5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_005.TotPerdite_5_IresColumn), value, dt760_005.TotPerdite_5_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdite_5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.TotPerdite_5_IresColumn), dt760_005.TotPerdite_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotPerdite_6_Ires closes the TotPerdite series. Adding a seventh means adding both the
        ''' read-write property and the Boolean overload, to keep the pairing the callers of this
        ''' row see.
        ''' </summary>
        Public Property TotPerdite_6_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.TotPerdite_6_IresColumn), dt760_005.TotPerdite_6_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_005.TotPerdite_6_IresColumn), value, dt760_005.TotPerdite_6_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdite_6_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.TotPerdite_6_IresColumn), dt760_005.TotPerdite_6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the only String column here. It is read through GetFieldString, which takes no
        ''' bolNegative flag, so unlike the Long columns it has no flag overload.
        ''' </summary>
        Public Property PerdNoRip() As String
            Get
                Return Me.GetFieldString(Me(dt760_005.PerdNoRipColumn), dt760_005.PerdNoRipColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' No length, format or Nothing check is made here before the value is handed to
                ' SetField(Of String).
                Me.SetField(Of String)(Me(dt760_005.PerdNoRipColumn), value, dt760_005.PerdNoRipColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This column follows the Long pair pattern without the _Ires suffix. The accessors are
        ''' built exactly like the _Ires ones, so the name carries no extra handling.
        ''' </summary>
        Public Property PerdRicSocCed() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdRicSocCedColumn), dt760_005.PerdRicSocCedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_005.PerdRicSocCedColumn), value, dt760_005.PerdRicSocCedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter of PerdRicSocCed is equivalent to this overload called with
        ''' False.
        ''' </summary>
        Public ReadOnly Property PerdRicSocCed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdRicSocCedColumn), dt760_005.PerdRicSocCedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Flag column with bridator own Short accessors and no bolNegative overload. The setter
        ''' accepts only 0, 1 and 2, which are the choices of the combo bound to this column.
        ''' </summary>
        Public Property ProspRS_Flag() As Short
            Get
                ' The value is read through GetFieldShort, so it comes back as Short rather than
                ' Long, and no flag is involved.
                Return Me.GetFieldShort(Me(dt760_005.ProspRS_FlagColumn), dt760_005.ProspRS_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The test searches for the text of value inside "0|1|2". The values 0, 1 and 2
                ' give "0", "1" and "2", which occur in it. The value 12 gives "12" and -1 gives
                ' "-1", and neither occurs, because the digits are separated by pipes.
                If Not "0|1|2".Contains(value.ToString) Then
                    ' A rejected value only shows a modal message box that blocks until it is
                    ' dismissed. Nothing is thrown and the column keeps bridator previous value, so
                    ' callers cannot tell from the assignment that it was refused.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ProspRS_Flag della tabella 760_005", value.ToString))
                Else
                    ' This line is reached only after the check passes, so this setter writes only
                    ' 0, 1 or 2. The getter performs no such check on what it reads back.
                    Me.SetField(Of Short)(Me(dt760_005.ProspRS_FlagColumn), value, dt760_005.ProspRS_FlagColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' S2PerdNoLimMan and S2PerdNoLim use separate columns, and neither accessor reads or
        ''' writes the other's column. Any relation between the two must be kept by the calling
        ''' code.
        ''' </summary>
        Public Property S2PerdNoLimMan() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S2PerdNoLimManColumn), dt760_005.S2PerdNoLimManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_005.S2PerdNoLimManColumn), value, dt760_005.S2PerdNoLimManColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload passes the caller's flag to GetFieldlong for S2PerdNoLimManColumn. With
        ''' False it matches the parameterless getter.
        ''' </summary>
        Public ReadOnly Property S2PerdNoLimMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S2PerdNoLimManColumn), dt760_005.S2PerdNoLimManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This pair has the same shape as S2PerdNoLimMan, with a getter that passes False, a plain
        ''' setter and a flag overload, on S2PerdNoLimColumn.
        ''' </summary>
        Public Property S2PerdNoLim() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S2PerdNoLimColumn), dt760_005.S2PerdNoLimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_005.S2PerdNoLimColumn), value, dt760_005.S2PerdNoLimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S2PerdNoLim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S2PerdNoLimColumn), dt760_005.S2PerdNoLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each Exx or S284 property and bridator _Ires counterpart use distinct columns. They are
        ''' read and written independently, with no copying between them.
        ''' </summary>
        Public Property E21() As Long
            Get
                ' The getter passes False and reads E21Column only; E21_Ires is not consulted.
                Return Me.GetFieldlong(Me(dt760_005.E21Column), dt760_005.E21Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_005.E21Column), value, dt760_005.E21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E21(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.E21Column), dt760_005.E21Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E21_Ires repeats the E21 accessors on E21_IresColumn. Setting E21 leaves this property's
        ''' column untouched in the code shown.
        ''' </summary>
        Public Property E21_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.E21_IresColumn), dt760_005.E21_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_005.E21_IresColumn), value, dt760_005.E21_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E21_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.E21_IresColumn), dt760_005.E21_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S284 sits between the E21 and E22 groups but is built the same way: a parameterless
        ''' getter with False, a setter, and a flag overload.
        ''' </summary>
        Public Property S284() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S284Column), dt760_005.S284Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_005.S284Column), value, dt760_005.S284Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S284(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S284Column), dt760_005.S284Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S284_Ires reads and writes S284_IresColumn only. Its setter takes a Long with no check,
        ''' like the other amount setters.
        ''' </summary>
        Public Property S284_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S284_IresColumn), dt760_005.S284_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_005.S284_IresColumn), value, dt760_005.S284_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S284_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S284_IresColumn), dt760_005.S284_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The E22 accessors use E22Column with the same three-part shape as E21.
        ''' </summary>
        Public Property E22() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.E22Column), dt760_005.E22Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_005.E22Column), value, dt760_005.E22Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E22(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.E22Column), dt760_005.E22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E22_Ires stores to E22_IresColumn through SetField(Of Long). Nothing here derives it
        ''' from E22.
        ''' </summary>
        Public Property E22_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.E22_IresColumn), dt760_005.E22_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_005.E22_IresColumn), value, dt760_005.E22_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last accessor of the row. E22_Ires(True) and E22_Ires differ only in the
        ''' flag GetFieldlong receives, and both read E22_IresColumn.
        ''' </summary>
        Public ReadOnly Property E22_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.E22_IresColumn), dt760_005.E22_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
