' Typed properties on the row class expose each column of the 760_063 table through the base row
' helpers, so callers read and assign String, Short and Long values instead of raw cells. Every
' getter fetches the current cell with the row's default indexer, keyed by a column object taken
' from dt760_063. It hands that cell and the column name to GetFieldString, GetFieldShort or
' GetFieldlong, and every setter passes the new value and the same name to SetField. Each Long
' column also has a read-only overload that forwards a caller-chosen bolNegative flag, while its
' plain getter forwards False. With Option Strict Off, implicit narrowing conversions and
' late-bound calls compile, so a type mismatch between a value and a helper parameter shows up at
' run time rather than at compile time.
Option Strict Off
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_063
    Inherits DataSetBase

    Partial Public Class _760_063Row
        Inherits DataRowBase

        ''' <summary>
        ''' FLAG shows the pattern shared by every String column below: the cell value and the
        ''' column name both go to the helper, so what a null or missing cell turns into is decided
        ''' in DataRowBase, not here.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' The column object is looked up from dt760_063 on every access, so renaming or
                ' removing a column there breaks each accessor that names it.
                Return Me.GetFieldString(Me(Me.dt760_063.FLAGColumn), Me.dt760_063.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_063.FLAGColumn), value, Me.dt760_063.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVar and OraVar are held as String, so no date or time parsing or format check happens
        ''' in these accessors; whatever text is assigned is stored as given.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_063.DatVarColumn), Me.dt760_063.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_063.DatVarColumn), value, Me.dt760_063.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_063.OraVarColumn), Me.dt760_063.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_063.OraVarColumn), value, Me.dt760_063.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_063.FlagEditColumn), Me.dt760_063.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_063.FlagEditColumn), value, Me.dt760_063.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre and ChiaveCustom are plain String columns whose setters check nothing before
        ''' calling SetField.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_063.ChiavePadreColumn), Me.dt760_063.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_063.ChiavePadreColumn), value, Me.dt760_063.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_063.ChiaveCustomColumn), Me.dt760_063.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_063.ChiaveCustomColumn), value, Me.dt760_063.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calc_S is read through GetFieldShort like the other Short columns, but its setter is the
        ''' only one in this class that can refuse a value.
        ''' </summary>
        Public Property Calc_S() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_063.Calc_SColumn), Me.dt760_063.Calc_SColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The test turns the Short into text and looks for it as a substring of "0|1"; a
                ' Short's text holds only digits and an optional minus sign, so only 0 and 1
                ' match. For example, 1 gives "1", which is found, and -1 gives "-1", which is
                ' not. Extending the list needs care because the match is by substring: a list
                ' "0|1|12" would also accept 2, since "2" occurs inside "12".
                If "0|1".Contains(value.ToString) = False Then
                    ' The rejection is reported only through a modal message box; no exception is
                    ' raised and nothing is returned, so the calling code carries on as if the
                    ' assignment had happened.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_S della tabella 760_063", value.ToString))
                    ' Leaving here skips SetField, so the column keeps its previous value.
                    Exit Property
                End If
                ' SetField is reached only for the values 0 and 1.
                Me.SetField(Me(Me.dt760_063.Calc_SColumn), value, Me.dt760_063.Calc_SColumn.ColumnName)
            End Set
        End Property

        Public Property ForzaDati() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_063.ForzaDatiColumn), Me.dt760_063.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_063.ForzaDatiColumn), value, Me.dt760_063.ForzaDatiColumn.ColumnName)
            End Set
        End Property

        Public Property S12BarA() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_063.S12BarAColumn), Me.dt760_063.S12BarAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_063.S12BarAColumn), value, Me.dt760_063.S12BarAColumn.ColumnName)
            End Set
        End Property

        Public Property S12BarB() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_063.S12BarBColumn), Me.dt760_063.S12BarBColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_063.S12BarBColumn), value, Me.dt760_063.S12BarBColumn.ColumnName)
            End Set
        End Property

        Public Property S12BarC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_063.S12BarCColumn), Me.dt760_063.S12BarCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_063.S12BarCColumn), value, Me.dt760_063.S12BarCColumn.ColumnName)
            End Set
        End Property

        Public Property S12Doc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_063.S12DocColumn), Me.dt760_063.S12DocColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_063.S12DocColumn), value, Me.dt760_063.S12DocColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter always passes False as the third argument to GetFieldlong;
        ''' callers that want the other setting use the overload that takes bolNegative.
        ''' </summary>
        Public Property S12CompPos() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S12CompPosColumn), Me.dt760_063.S12CompPosColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.S12CompPosColumn), value, Me.dt760_063.S12CompPosColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload reads the same column with the same helper and lets the caller
        ''' choose bolNegative; it has no setter, so writes still go through the parameterless
        ''' property.
        ''' </summary>
        Public ReadOnly Property S12CompPos(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S12CompPosColumn), Me.dt760_063.S12CompPosColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S12CompNeg repeats the S12CompPos pair against its own column; when copying the pair for
        ''' a new column, the column reference must change in all three accessor bodies.
        ''' </summary>
        Public Property S12CompNeg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S12CompNegColumn), Me.dt760_063.S12CompNegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.S12CompNegColumn), value, Me.dt760_063.S12CompNegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S12CompNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S12CompNegColumn), Me.dt760_063.S12CompNegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' NumModS13 is a Short column whose setter has no check, unlike Calc_S, so any Short value
        ''' reaches SetField.
        ''' </summary>
        Public Property NumModS13() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_063.NumModS13Column), Me.dt760_063.NumModS13Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_063.NumModS13Column), value, Me.dt760_063.NumModS13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S13_TotRit and S13_TrustPN each follow the Long pattern: a read-write property that
        ''' forwards False and a read-only overload that forwards the caller's flag.
        ''' </summary>
        Public Property S13_TotRit() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S13_TotRitColumn), Me.dt760_063.S13_TotRitColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.S13_TotRitColumn), value, Me.dt760_063.S13_TotRitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S13_TotRit(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S13_TotRitColumn), Me.dt760_063.S13_TotRitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S13_TrustPN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S13_TrustPNColumn), Me.dt760_063.S13_TrustPNColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.S13_TrustPNColumn), value, Me.dt760_063.S13_TrustPNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S13_TrustPN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S13_TrustPNColumn), Me.dt760_063.S13_TrustPNColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S14 and S15 groups alternate a Short count column (c1Num, c3Num) with a Long column
        ''' (c2Imp, c4Imp); only the Long columns get the bolNegative overload.
        ''' </summary>
        Public Property S14_c1Num() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_063.S14_c1NumColumn), Me.dt760_063.S14_c1NumColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_063.S14_c1NumColumn), value, Me.dt760_063.S14_c1NumColumn.ColumnName)
            End Set
        End Property

        Public Property S14_c2Imp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S14_c2ImpColumn), Me.dt760_063.S14_c2ImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.S14_c2ImpColumn), value, Me.dt760_063.S14_c2ImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload and the plain property read the same cell, so for a given row they can
        ''' differ only through what GetFieldlong does with the flag.
        ''' </summary>
        Public ReadOnly Property S14_c2Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S14_c2ImpColumn), Me.dt760_063.S14_c2ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S14_c3Num() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_063.S14_c3NumColumn), Me.dt760_063.S14_c3NumColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_063.S14_c3NumColumn), value, Me.dt760_063.S14_c3NumColumn.ColumnName)
            End Set
        End Property

        Public Property S14_c4Imp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S14_c4ImpColumn), Me.dt760_063.S14_c4ImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.S14_c4ImpColumn), value, Me.dt760_063.S14_c4ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S14_c4Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S14_c4ImpColumn), Me.dt760_063.S14_c4ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S15 accessors mirror the S14 ones column for column, each bound to its own S15
        ''' column in dt760_063.
        ''' </summary>
        Public Property S15_c1Num() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_063.S15_c1NumColumn), Me.dt760_063.S15_c1NumColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_063.S15_c1NumColumn), value, Me.dt760_063.S15_c1NumColumn.ColumnName)
            End Set
        End Property

        Public Property S15_c2Imp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S15_c2ImpColumn), Me.dt760_063.S15_c2ImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.S15_c2ImpColumn), value, Me.dt760_063.S15_c2ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S15_c2Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S15_c2ImpColumn), Me.dt760_063.S15_c2ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S15_c3Num() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_063.S15_c3NumColumn), Me.dt760_063.S15_c3NumColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_063.S15_c3NumColumn), value, Me.dt760_063.S15_c3NumColumn.ColumnName)
            End Set
        End Property

        Public Property S15_c4Imp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S15_c4ImpColumn), Me.dt760_063.S15_c4ImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.S15_c4ImpColumn), value, Me.dt760_063.S15_c4ImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last overload in the class; as with the others, it has no setter, and the
        ''' column is written only through S15_c4Imp without parameters.
        ''' </summary>
        Public ReadOnly Property S15_c4Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S15_c4ImpColumn), Me.dt760_063.S15_c4ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
