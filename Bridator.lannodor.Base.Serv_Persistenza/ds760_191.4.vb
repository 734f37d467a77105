' Extends the generated row type of table 760_191 with properties for the S503, S504 and S505
' column groups, one property per column. Every getter hands the row's current cell and the column
' name to a typed read helper from DataRowBase. Every setter hands the cell, the new value and the
' column name to Setfield, so type conversion and change handling live in the base class. Column
' objects are looked up through the dt760_191 member on each access. The Periodo and Perc setters
' first screen the value against a fixed list of allowed codes, and they show a message instead of
' writing when the value is not on the list.
Partial Public Class ds760_191
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_191Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property S503Periodo() As Short
            Get
                ' The raw cell comes from the row indexer and the column name travels alongside
                ' it; any conversion of the stored value to Short happens inside GetFieldShort.
                Return Me.GetFieldShort(Me(Me.dt760_191.S503PeriodoColumn), Me.dt760_191.S503PeriodoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Modifica template per controllare i valori messi in combo lato server
                If "0|1|2|3|5|6|7".Contains(Value.ToString) = False Then
                    ' A rejected value only raises the message box. The column keeps bridator previous
                    ' content and no exception reaches the caller, who can tell the write was
                    ' dropped only by reading the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S503Periodo della tabella 760_191", Value.ToString))
                Else
                    ' Reached only for a single digit from 0 to 3 or from 5 to 7. Contains tests
                    ' for a substring, but a Short prints as digits with an optional leading
                    ' minus. So 12 gives "12" and -1 gives "-1", and neither occurs in the list
                    ' because a separator sits between every pair of digits. The digit 4 is
                    ' absent, so it is refused.
                    Me.Setfield(Me(Me.dt760_191.S503PeriodoColumn), Value, Me.dt760_191.S503PeriodoColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The optional bolNegative argument only matters on reads. It is forwarded to
        ''' GetFieldlong, while the setter ignores it and writes Value unchanged.
        ''' </summary>
        Public Property S503TotSpesa(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' How bolNegative changes the returned amount is decided inside GetFieldlong, not
                ' here.
                Return Me.GetFieldlong(Me(Me.dt760_191.S503TotSpesaColumn), Me.dt760_191.S503TotSpesaColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' Unlike the code columns, there is no range check here; any Long goes straight to
                ' Setfield.
                Me.Setfield(Me(Me.dt760_191.S503TotSpesaColumn), Value, Me.dt760_191.S503TotSpesaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same read and write shape as S503TotSpesa, bound to the S503SpesaMan column.
        ''' </summary>
        Public Property S503SpesaMan(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S503SpesaManColumn), Me.dt760_191.S503SpesaManColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.Setfield(Me(Me.dt760_191.S503SpesaManColumn), Value, Me.dt760_191.S503SpesaManColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Allowed codes are 0 to 5. The substring reasoning shown for S503Periodo makes the check
        ''' exact, so 6 or 10 is refused.
        ''' </summary>
        Public Property S503Perc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_191.S503PercColumn), Me.dt760_191.S503PercColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Modifica template per controllare i valori messi in combo lato server
                If "0|1|2|3|4|5".Contains(Value.ToString) = False Then
                    ' As with S503Periodo, a refused value leaves the column untouched, and the
                    ' caller gets only the message, never an exception.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S503Perc della tabella 760_191", Value.ToString))
                Else
                    Me.Setfield(Me(Me.dt760_191.S503PercColumn), Value, Me.dt760_191.S503PercColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Amount column wired like S503TotSpesa: bolNegative reaches GetFieldlong on reads only.
        ''' </summary>
        Public Property S503Detraz(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S503DetrazColumn), Me.dt760_191.S503DetrazColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.Setfield(Me(Me.dt760_191.S503DetrazColumn), Value, Me.dt760_191.S503DetrazColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike the code columns, this Short is written without screening, so any value, negative
        ''' included, reaches Setfield.
        ''' </summary>
        Public Property S503RateAnn() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_191.S503RateAnnColumn), Me.dt760_191.S503RateAnnColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.Setfield(Me(Me.dt760_191.S503RateAnnColumn), Value, Me.dt760_191.S503RateAnnColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' An unscreened Short like S503RateAnn; no list limits what Setfield receives.
        ''' </summary>
        Public Property S503RataN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_191.S503RataNColumn), Me.dt760_191.S503RataNColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.Setfield(Me(Me.dt760_191.S503RataNColumn), Value, Me.dt760_191.S503RataNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Amount column with the same bolNegative handling as the other Long properties.
        ''' </summary>
        Public Property S503ImpRata(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S503ImpRataColumn), Me.dt760_191.S503ImpRataColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.Setfield(Me(Me.dt760_191.S503ImpRataColumn), Value, Me.dt760_191.S503ImpRataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String column: Value, Nothing included, is passed to Setfield as is, with no format or
        ''' length check at this level.
        ''' </summary>
        Public Property S504Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_191.S504AnnoColumn), Me.dt760_191.S504AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.Setfield(Me(Me.dt760_191.S504AnnoColumn), Value, Me.dt760_191.S504AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The S504 period list includes 4, so its accepted codes are 0 to 7. S503Periodo and
        ''' S505Periodo refuse 4, so moving a code between the groups can change whether it is
        ''' accepted.
        ''' </summary>
        Public Property S504Periodo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_191.S504PeriodoColumn), Me.dt760_191.S504PeriodoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Modifica template per controllare i valori messi in combo lato server
                If "0|1|2|3|4|5|6|7".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S504Periodo della tabella 760_191", Value.ToString))
                Else
                    ' Written only after the check passes, so this property hands Setfield nothing
                    ' outside 0 to 7.
                    Me.Setfield(Me(Me.dt760_191.S504PeriodoColumn), Value, Me.dt760_191.S504PeriodoColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' First of the S504 amounts, wired exactly like their S503 counterparts but bound to the
        ''' S504 columns.
        ''' </summary>
        Public Property S504TotSpesa(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S504TotSpesaColumn), Me.dt760_191.S504TotSpesaColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.Setfield(Me(Me.dt760_191.S504TotSpesaColumn), Value, Me.dt760_191.S504TotSpesaColumn.ColumnName)
            End Set
        End Property

        Public Property S504SpesaMan(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S504SpesaManColumn), Me.dt760_191.S504SpesaManColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.Setfield(Me(Me.dt760_191.S504SpesaManColumn), Value, Me.dt760_191.S504SpesaManColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Accepts 0 to 6, one code more than S503Perc and S505Perc; for example, 6 passes here but
        ''' is refused there.
        ''' </summary>
        Public Property S504Perc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_191.S504PercColumn), Me.dt760_191.S504PercColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Modifica template per controllare i valori messi in combo lato server
                If "0|1|2|3|4|5|6".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S504Perc della tabella 760_191", Value.ToString))
                Else
                    Me.Setfield(Me(Me.dt760_191.S504PercColumn), Value, Me.dt760_191.S504PercColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property S504Detraz(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S504DetrazColumn), Me.dt760_191.S504DetrazColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.Setfield(Me(Me.dt760_191.S504DetrazColumn), Value, Me.dt760_191.S504DetrazColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unscreened Short like S503RateAnn, written directly through Setfield.
        ''' </summary>
        Public Property S504RateAnn() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_191.S504RateAnnColumn), Me.dt760_191.S504RateAnnColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.Setfield(Me(Me.dt760_191.S504RateAnnColumn), Value, Me.dt760_191.S504RateAnnColumn.ColumnName)
            End Set
        End Property

        Public Property S504RataN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_191.S504RataNColumn), Me.dt760_191.S504RataNColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.Setfield(Me(Me.dt760_191.S504RataNColumn), Value, Me.dt760_191.S504RataNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as S503ImpRata: bolNegative only influences the value returned by
        ''' GetFieldlong.
        ''' </summary>
        Public Property S504ImpRata(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S504ImpRataColumn), Me.dt760_191.S504ImpRataColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.Setfield(Me(Me.dt760_191.S504ImpRataColumn), Value, Me.dt760_191.S504ImpRataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The S505 group opens with a String year column, written unchecked like S504Anno.
        ''' </summary>
        Public Property S505Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_191.S505AnnoColumn), Me.dt760_191.S505AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.Setfield(Me(Me.dt760_191.S505AnnoColumn), Value, Me.dt760_191.S505AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Uses the same allowed list as S503Periodo, so 4 is refused here too.
        ''' </summary>
        Public Property S505Periodo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_191.S505PeriodoColumn), Me.dt760_191.S505PeriodoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Modifica template per controllare i valori messi in combo lato server
                If "0|1|2|3|5|6|7".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S505Periodo della tabella 760_191", Value.ToString))
                Else
                    Me.Setfield(Me(Me.dt760_191.S505PeriodoColumn), Value, Me.dt760_191.S505PeriodoColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' bolNegative only reaches GetFieldlong on reads; the setter stores Value as given.
        ''' </summary>
        Public Property S505TotSpesa(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S505TotSpesaColumn), Me.dt760_191.S505TotSpesaColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.Setfield(Me(Me.dt760_191.S505TotSpesaColumn), Value, Me.dt760_191.S505TotSpesaColumn.ColumnName)
            End Set
        End Property

        Public Property S505SpesaMan(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S505SpesaManColumn), Me.dt760_191.S505SpesaManColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.Setfield(Me(Me.dt760_191.S505SpesaManColumn), Value, Me.dt760_191.S505SpesaManColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Allowed codes 0 to 5, matching S503Perc; any other Short, for example 6, triggers the
        ''' message and the column keeps its value.
        ''' </summary>
        Public Property S505Perc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_191.S505PercColumn), Me.dt760_191.S505PercColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Modifica template per controllare i valori messi in combo lato server
                If "0|1|2|3|4|5".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S505Perc della tabella 760_191", Value.ToString))
                Else
                    ' Runs only after the check passes, so Setfield never receives a code outside
                    ' 0 to 5 from this property.
                    Me.Setfield(Me(Me.dt760_191.S505PercColumn), Value, Me.dt760_191.S505PercColumn.ColumnName)
                End If
            End Set
        End Property

    End Class

End Class
