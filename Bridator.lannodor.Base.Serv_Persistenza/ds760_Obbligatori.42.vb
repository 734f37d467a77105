Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase


    Partial Public Class _760_029Row
        Inherits DataRowBase

        ''' <summary>
        ''' Amounts are Long, read through GetFieldlong and written through SetField. The column
        ''' name is passed alongside the cell on both paths, so a renamed column changes what those
        ''' helpers receive.
        ''' </summary>
        Public Property N3_AltreImp() As Long
            Get
                ' Me(column) uses the row's default indexer, which is the same call as
                ' Me.Item(column). The raw cell object goes to GetFieldlong with the column's
                ' name, and GetFieldlong, not this getter, decides how a null cell becomes a Long.
                Return Me.GetFieldlong(Me(dt760_029.N3_AltreImpColumn), dt760_029.N3_AltreImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Any Long is written as given. Unlike the N4Con setter further down, no amount
                ' setter filters or rejects values, so a range rule for this column would have to
                ' go here or inside SetField.
                Me.SetField(Me(dt760_029.N3_AltreImpColumn), Value, dt760_029.N3_AltreImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same column as the property above, but the caller picks the flag passed to GetFieldlong.
        ''' The parameterless getter is exactly this property called with False, so the two agree
        ''' whenever bolNegative is False. Every amount column except N5 follows this pair pattern.
        ''' </summary>
        Public ReadOnly Property N3_AltreImp(ByVal bolNegative As Boolean) As Long
            Get
                ' Only the third argument differs from the getter above. The flag is passed on
                ' unchanged, so any difference between row.N3_AltreImp(True) and row.N3_AltreImp
                ' comes from GetFieldlong alone, and the stored cell stays untouched.
                Return Me.GetFieldlong(Me(dt760_029.N3_AltreImpColumn), dt760_029.N3_AltreImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each property names its column object several times: in the indexer, in ColumnName, and
        ''' again in the setter. When copying a block, change every one of them. A setter left
        ''' pointing at N3_AltreImpColumn would quietly write N3Limit's values into that other
        ''' column.
        ''' </summary>
        Public Property N3Limit() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N3LimitColumn), dt760_029.N3LimitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N3LimitColumn), Value, dt760_029.N3LimitColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks between this and the read/write N3Limit by argument count. row.N3Limit = 5 goes
        ''' to the setter above, while row.N3Limit(True) can only be read.
        ''' </summary>
        Public ReadOnly Property N3Limit(ByVal bolNegative As Boolean) As Long
            Get
                ' The second argument must stay N3LimitColumn.ColumnName, so that GetFieldlong
                ' receives the name of the same cell it is handed.
                Return Me.GetFieldlong(Me(dt760_029.N3LimitColumn), dt760_029.N3LimitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N3ImpEst is stored and read on its own. No getter in this class combines it with another
        ''' column.
        ''' </summary>
        Public Property N3ImpEst() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N3ImpEstColumn), dt760_029.N3ImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N3ImpEstColumn), Value, dt760_029.N3ImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3ImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N3ImpEstColumn), dt760_029.N3ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N3 has a column of its own. The setters of N3_AltreImp, N3Limit and N3ImpEst write only
        ''' their own columns, so a caller that wants N3 to match them must assign it explicitly.
        ''' </summary>
        Public Property N3() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N3Column), dt760_029.N3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' N3 is stored whatever the other N3 columns hold. For example, N3 = 100 is
                ' written unchanged, and nothing here compares it with N3_AltreImp, N3Limit or
                ' N3ImpEst.
                Me.SetField(Me(dt760_029.N3Column), Value, dt760_029.N3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N3Column), dt760_029.N3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N4DaRF60 and N4DaRF72 below follow the same pattern with separate columns. A value
        ''' written to one is never copied to the other.
        ''' </summary>
        Public Property N4DaRF60() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N4DaRF60Column), dt760_029.N4DaRF60Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N4DaRF60Column), Value, dt760_029.N4DaRF60Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is read-only because a VB property setter cannot take the extra bolNegative
        ''' parameter. The flag therefore affects only the returned number, never what is stored.
        ''' </summary>
        Public ReadOnly Property N4DaRF60(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N4DaRF60Column), dt760_029.N4DaRF60Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N4DaRF72() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N4DaRF72Column), dt760_029.N4DaRF72Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N4DaRF72Column), Value, dt760_029.N4DaRF72Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4DaRF72(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N4DaRF72Column), dt760_029.N4DaRF72Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N4DiCui is a plain Long like its neighbours. The choice-list check that guards N4Con
        ''' just below applies to that field alone.
        ''' </summary>
        Public Property N4DiCui() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N4DiCuiColumn), dt760_029.N4DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N4DiCuiColumn), Value, dt760_029.N4DiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N4DiCuiColumn), dt760_029.N4DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Yes/no choice field stored as Short. It is the only column here read through
        ''' GetFieldShort, which takes no negative flag, so it has no bolNegative overload.
        ''' </summary>
        Public Property N4Con() As Short
            Get
                ' Returned as read by GetFieldShort. The getter does not check the stored value
                ' against the allowed codes, so a value written to the row by another path is
                ' passed through here unchanged.
                Return Me.GetFieldShort(Me(dt760_029.N4ConColumn), dt760_029.N4ConColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The substring test admits only 0 and 1. Any other Short fails it: 10 gives "10"
                ' and -1 gives "-1", and neither appears in "0|1". Keep this in mind before adding
                ' codes such as 2 or 10, because "0|1|2|10" would also accept values that merely
                ' contain those digits.
                If Not "0|1".Contains(Value.ToString()) Then
                    ' A rejected value raises no exception and leaves the column unchanged. The
                    ' setter returns normally after the message box closes, so the caller cannot
                    ' tell from the assignment itself that it failed. Any value already stored
                    ' stays in place.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N4Con della tabella 760_029", Value.ToString()))
                Else
                    ' Only reached for 0 or 1, so N4Con holds nothing but those two codes when
                    ' written through this property.
                    Me.SetField(Me(dt760_029.N4ConColumn), Value, dt760_029.N4ConColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The Long pair pattern resumes here. N4Con above is the only field in this block stored
        ''' as Short, and the only one whose setter can refuse a value.
        ''' </summary>
        Public Property N4PerdPiena() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N4PerdPienaColumn), dt760_029.N4PerdPienaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N4PerdPienaColumn), Value, dt760_029.N4PerdPienaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4PerdPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N4PerdPienaColumn), dt760_029.N4PerdPienaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Both accessors of N4Ricevuta read the same cell. They can differ only when the caller
        ''' passes True to the read-only form.
        ''' </summary>
        Public Property N4Ricevuta() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N4RicevutaColumn), dt760_029.N4RicevutaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N4RicevutaColumn), Value, dt760_029.N4RicevutaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4Ricevuta(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N4RicevutaColumn), dt760_029.N4RicevutaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like N3, N4 is a separate column. No setter in this class updates it from N4DaRF60,
        ''' N4DaRF72, N4DiCui, N4PerdPiena or N4Ricevuta, so assign it directly when those change.
        ''' </summary>
        Public Property N4() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N4Column), dt760_029.N4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' N4 has no link to N4Con. Setting N4Con to 0 or 1 does not change N4, and writing
                ' N4 does not look at N4Con.
                Me.SetField(Me(dt760_029.N4Column), Value, dt760_029.N4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N4Column), dt760_029.N4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The N5 columns begin here. Their names differ only by suffix, so copying a block and
        ''' forgetting to rename one column reference still compiles and reads or writes a
        ''' neighbour's cell.
        ''' </summary>
        Public Property N5_daRA52c10() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5_daRA52c10Column), dt760_029.N5_daRA52c10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N5_daRA52c10Column), Value, dt760_029.N5_daRA52c10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_daRA52c10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5_daRA52c10Column), dt760_029.N5_daRA52c10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N5_daRA() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5_daRAColumn), dt760_029.N5_daRAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N5_daRAColumn), Value, dt760_029.N5_daRAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_daRA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5_daRAColumn), dt760_029.N5_daRAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N5_daRB() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5_daRBColumn), dt760_029.N5_daRBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N5_daRBColumn), Value, dt760_029.N5_daRBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_daRB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5_daRBColumn), dt760_029.N5_daRBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N5_daRT and N5_daRL repeat the pair unchanged. Their parameterless getters pass False
        ''' just as the earlier ones do, so a default read never depends on a caller's flag.
        ''' </summary>
        Public Property N5_daRT() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5_daRTColumn), dt760_029.N5_daRTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N5_daRTColumn), Value, dt760_029.N5_daRTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_daRT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5_daRTColumn), dt760_029.N5_daRTColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N5_daRL() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5_daRLColumn), dt760_029.N5_daRLColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N5_daRLColumn), Value, dt760_029.N5_daRLColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_daRL(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5_daRLColumn), dt760_029.N5_daRLColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N5PerdNoComp and N5PerdEsenti keep the Long pair pattern too. Their setters accept
        ''' negative Longs as readily as positive ones, because nothing in this class tests the
        ''' sign.
        ''' </summary>
        Public Property N5PerdNoComp() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5PerdNoCompColumn), dt760_029.N5PerdNoCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N5PerdNoCompColumn), Value, dt760_029.N5PerdNoCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5PerdNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5PerdNoCompColumn), dt760_029.N5PerdNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N5PerdEsenti() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5PerdEsentiColumn), dt760_029.N5PerdEsentiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N5PerdEsentiColumn), Value, dt760_029.N5PerdEsentiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5PerdEsenti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5PerdEsentiColumn), dt760_029.N5PerdEsentiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Overloads in VB hides only a base-class N5 with the same signature and leaves any other
        ''' base N5 signature callable. The getter reads with the flag fixed to False, like the
        ''' other parameterless getters.
        ''' </summary>
        Public Overloads Property N5() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5Column), dt760_029.N5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As with N3 and N4, N5 is not derived here. Writing the N5_da or N5Perd columns
                ' leaves N5 untouched, so callers that need them consistent must set it
                ' themselves.
                Me.SetField(Me(dt760_029.N5Column), Value, dt760_029.N5Column.ColumnName)
            End Set
        End Property
    End Class

End Class
