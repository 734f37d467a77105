Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_138
    Inherits DataSetBase

    Partial Public Class _760_138Row
        Inherits DataRowBase
        ''' <summary>
        ''' Every property of the row uses one pattern. The getter reads the cell through the
        ''' DataRow indexer, using a column object from dt760_138, and passes that value and the
        ''' column's name to a typed GetField helper of the base class. The setter passes the new
        ''' value and the same pair to SetField. How null or DBNull cells are converted is left to
        ''' those helpers.
        ''' </summary>
        Public Property S503Periodo() As Short
            Get
                ' The value read here is not checked against the list that the setter enforces. A
                ' code written to the column some other way, such as through the DataRow indexer
                ' directly, comes back unchanged.
                Return GetFieldShort(Me(dt760_138.S503PeriodoColumn), dt760_138.S503PeriodoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Contains does a substring test on the pipe-separated list. It matches exactly
                ' the listed codes only because every code is one digit, so negative or
                ' multi-digit values never match. Adding a multi-digit code would also admit bridator
                ' digits: appending 4 and 48 to a list without 4 would let 4 match inside "48".
                If Not "0|1|2|3|5|6|7".Contains(value.ToString) Then
                    ' On a rejected code a modal message box is shown and the setter returns. The
                    ' column keeps bridator previous value, and the caller gets no exception or status
                    ' to detect the rejection.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S503Periodo della tabella 760_138", value.ToString))
                    Return
                End If
                ' Worked example: 3 becomes "3", which is found in "0|1|2|3|5|6|7", so control
                ' reaches this write. 4 becomes "4", which is not found, so the setter leaves at
                ' the Return above.
                SetField(Me(dt760_138.S503PeriodoColumn), value, dt760_138.S503PeriodoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The amount columns are typed Long and read through GetFieldlong. This form calls the
        ''' helper with only the cell and the column name, while the read-only overload below adds
        ''' bolNegative for the same column.
        ''' </summary>
        Public Property S503TotSpesa() As Long
            Get
                Return GetFieldlong(Me(dt760_138.S503TotSpesaColumn), dt760_138.S503TotSpesaColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' Any Long is stored here, including zero and negative values. No relation to
                ' S503SpesaMan or S503Detraz is checked.
                SetField(Me(dt760_138.S503TotSpesaColumn), value, dt760_138.S503TotSpesaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads the same column as S503TotSpesa. bolNegative is only forwarded to GetFieldlong, so
        ''' whatever it changes happens there. This overload is read-only; writes go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property S503TotSpesa(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_138.S503TotSpesaColumn), dt760_138.S503TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Visual Basic chooses between the two S503SpesaMan properties by argument count. So
        ''' row.S503SpesaMan reads and writes through this one, and row.S503SpesaMan(True) goes to
        ''' the read-only getter below.
        ''' </summary>
        Public Property S503SpesaMan() As Long
            Get
                Return GetFieldlong(Me(dt760_138.S503SpesaManColumn), dt760_138.S503SpesaManColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_138.S503SpesaManColumn), value, dt760_138.S503SpesaManColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload has no setter, so an assignment that passes a flag will not compile.
        ''' </summary>
        Public ReadOnly Property S503SpesaMan(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_138.S503SpesaManColumn), dt760_138.S503SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S503Perc() As Short
            Get
                Return GetFieldShort(Me(dt760_138.S503PercColumn), dt760_138.S503PercColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Accepts codes 0 to 5, with the same single-digit substring rule and silent
                ' rejection as S503Periodo.
                If Not "0|1|2|3|4|5".Contains(value.ToString) Then
                    ' String.Format puts the rejected value into the message, so -1 is shown as
                    ' "Il valore -1 ...". Because MsgBox is modal, the calling thread waits here
                    ' until the user closes the box.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S503Perc della tabella 760_138", value.ToString))
                    Return
                End If
                ' Worked example: 5 becomes "5", which is found in "0|1|2|3|4|5", so it is stored.
                ' 6 is not found and stops at the Return above.
                SetField(Me(dt760_138.S503PercColumn), value, dt760_138.S503PercColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The column is stored unchecked as a Long, like the other amount columns. It is not
        ''' computed from S503TotSpesa or S503Perc.
        ''' </summary>
        Public Property S503Detraz() As Long
            Get
                Return GetFieldlong(Me(dt760_138.S503DetrazColumn), dt760_138.S503DetrazColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_138.S503DetrazColumn), value, dt760_138.S503DetrazColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S503Detraz(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_138.S503DetrazColumn), dt760_138.S503DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S503RateAnn() As Short
            Get
                Return GetFieldShort(Me(dt760_138.S503RateAnnColumn), dt760_138.S503RateAnnColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Any Short is stored here with no range check, unlike Periodo and Perc. Nothing
                ' in this row ties RataN to RateAnn.
                SetField(Me(dt760_138.S503RateAnnColumn), value, dt760_138.S503RateAnnColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This column has the same unchecked write as S503RateAnn, so any Short is stored.
        ''' </summary>
        Public Property S503RataN() As Short
            Get
                Return GetFieldShort(Me(dt760_138.S503RataNColumn), dt760_138.S503RataNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_138.S503RataNColumn), value, dt760_138.S503RataNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The installment amount is stored on its own. Nothing here recalculates it when
        ''' S503TotSpesa or S503RateAnn changes, so the values agree only if callers keep them in
        ''' step.
        ''' </summary>
        Public Property S503ImpRata() As Long
            Get
                Return GetFieldlong(Me(dt760_138.S503ImpRataColumn), dt760_138.S503ImpRataColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_138.S503ImpRataColumn), value, dt760_138.S503ImpRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S503ImpRata(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_138.S503ImpRataColumn), dt760_138.S503ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The S504 columns start here and follow the S503 pattern with their own column objects.
        ''' The year is held as a String and read through GetFieldString.
        ''' </summary>
        Public Property S504Anno() As String
            Get
                Return GetFieldString(Me(dt760_138.S504AnnoColumn), dt760_138.S504AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The year is stored as free text with no format or range check.
                SetField(Me(dt760_138.S504AnnoColumn), value, dt760_138.S504AnnoColumn.ColumnName)
            End Set
        End Property
        Public Property S504Periodo() As Short
            Get
                Return GetFieldShort(Me(dt760_138.S504PeriodoColumn), dt760_138.S504PeriodoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Unlike S503Periodo and S505Periodo, this list admits 4. The per-year lists
                ' differ, so an edit to one does not carry over to the others.
                If Not "0|1|2|3|4|5|6|7".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S504Periodo della tabella 760_138", value.ToString))
                    Return
                End If
                ' Worked example: 4 becomes "4", which is found in this list, so it is stored
                ' here. S503Periodo would reject the same 4 and keep its old value.
                SetField(Me(dt760_138.S504PeriodoColumn), value, dt760_138.S504PeriodoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the same Long read and write as S503TotSpesa, with no check on the value.
        ''' </summary>
        Public Property S504TotSpesa() As Long
            Get
                Return GetFieldlong(Me(dt760_138.S504TotSpesaColumn), dt760_138.S504TotSpesaColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_138.S504TotSpesaColumn), value, dt760_138.S504TotSpesaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is forwarded to GetFieldlong unchanged, as in the S503 overloads.
        ''' </summary>
        Public ReadOnly Property S504TotSpesa(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_138.S504TotSpesaColumn), dt760_138.S504TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S504SpesaMan() As Long
            Get
                Return GetFieldlong(Me(dt760_138.S504SpesaManColumn), dt760_138.S504SpesaManColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_138.S504SpesaManColumn), value, dt760_138.S504SpesaManColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S504SpesaMan(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_138.S504SpesaManColumn), dt760_138.S504SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S504Perc() As Short
            Get
                Return GetFieldShort(Me(dt760_138.S504PercColumn), dt760_138.S504PercColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Admits 6, which S503Perc and S505Perc reject.
                If Not "0|1|2|3|4|5|6".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S504Perc della tabella 760_138", value.ToString))
                    Return
                End If
                ' Worked example: 6 passes here and is stored. The same 6 given to S503Perc would
                ' leave that column unchanged and only show a message.
                SetField(Me(dt760_138.S504PercColumn), value, dt760_138.S504PercColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The column is stored as any Long, with no link to S504TotSpesa or S504Perc checked here.
        ''' </summary>
        Public Property S504Detraz() As Long
            Get
                Return GetFieldlong(Me(dt760_138.S504DetrazColumn), dt760_138.S504DetrazColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_138.S504DetrazColumn), value, dt760_138.S504DetrazColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S504Detraz(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_138.S504DetrazColumn), dt760_138.S504DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Any Short is stored, as in S503RateAnn, with no range check.
        ''' </summary>
        Public Property S504RateAnn() As Short
            Get
                Return GetFieldShort(Me(dt760_138.S504RateAnnColumn), dt760_138.S504RateAnnColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_138.S504RateAnnColumn), value, dt760_138.S504RateAnnColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' No check ties this value to S504RateAnn.
        ''' </summary>
        Public Property S504RataN() As Short
            Get
                Return GetFieldShort(Me(dt760_138.S504RataNColumn), dt760_138.S504RataNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_138.S504RataNColumn), value, dt760_138.S504RataNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The installment amount for this group is stored on its own. It is not recalculated from
        ''' S504TotSpesa or S504RateAnn.
        ''' </summary>
        Public Property S504ImpRata() As Long
            Get
                Return GetFieldlong(Me(dt760_138.S504ImpRataColumn), dt760_138.S504ImpRataColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_138.S504ImpRataColumn), value, dt760_138.S504ImpRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S504ImpRata(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_138.S504ImpRataColumn), dt760_138.S504ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The S505 columns start here. As with S504Anno, the year is free text, so any string is
        ''' stored without a format check.
        ''' </summary>
        Public Property S505Anno() As String
            Get
                Return GetFieldString(Me(dt760_138.S505AnnoColumn), dt760_138.S505AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_138.S505AnnoColumn), value, dt760_138.S505AnnoColumn.ColumnName)
            End Set
        End Property
        Public Property S505Periodo() As Short
            Get
                Return GetFieldShort(Me(dt760_138.S505PeriodoColumn), dt760_138.S505PeriodoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Same list as S503Periodo, with 4 excluded.
                If Not "0|1|2|3|5|6|7".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S505Periodo della tabella 760_138", value.ToString))
                    Return
                End If
                ' Worked example: 7 becomes "7", which is found, so it is stored. 4 stops at the
                ' Return above, as it does for S503Periodo.
                SetField(Me(dt760_138.S505PeriodoColumn), value, dt760_138.S505PeriodoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is a plain Long read and write, with a bolNegative read overload below, as in the
        ''' other groups.
        ''' </summary>
        Public Property S505TotSpesa() As Long
            Get
                Return GetFieldlong(Me(dt760_138.S505TotSpesaColumn), dt760_138.S505TotSpesaColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_138.S505TotSpesaColumn), value, dt760_138.S505TotSpesaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S505TotSpesa(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_138.S505TotSpesaColumn), dt760_138.S505TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The column is stored unchecked, like S503SpesaMan and S504SpesaMan.
        ''' </summary>
        Public Property S505SpesaMan() As Long
            Get
                Return GetFieldlong(Me(dt760_138.S505SpesaManColumn), dt760_138.S505SpesaManColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_138.S505SpesaManColumn), value, dt760_138.S505SpesaManColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S505SpesaMan(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_138.S505SpesaManColumn), dt760_138.S505SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S505Perc() As Short
            Get
                Return GetFieldShort(Me(dt760_138.S505PercColumn), dt760_138.S505PercColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' This uses the same list as S503Perc, so 6 is rejected here even though S504Perc
                ' accepts it.
                If Not "0|1|2|3|4|5".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S505Perc della tabella 760_138", value.ToString))
                    Return
                End If
                ' This line runs only for values whose text is found in "0|1|2|3|4|5". The value
                ' is then written through SetField like every other column in the row.
                SetField(Me(dt760_138.S505PercColumn), value, dt760_138.S505PercColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
