' Exposes the columns of the 760_138 table as typed properties on its data row, in three parallel
' groups of fields prefixed S508, S509 and S510. Each getter indexes the row with a column object
' taken from dt760_138 and passes that cell, with the column name, to a GetFieldShort,
' GetFieldlong or GetFieldString helper inherited from DataRowBase. Each setter passes the value
' and column name to SetField the same way. Long columns have a second, read-only getter that
' takes a Boolean and forwards it to GetFieldlong, where the plain getter always passes False. The
' Periodo and Perc setters write only codes from a fixed list and otherwise show a message and
' leave the cell unchanged.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_138
Inherits DataSetBase
    
    Partial Public Class _760_138Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Reads through GetFieldShort with no extra flag. Writes go through the code check below
        ''' before SetField is reached.
        ''' </summary>
        Public Property S508Periodo() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_138.S508PeriodoColumn), dt760_138.S508PeriodoColumn.ColumnName)
            End Get
            Set
                ' The code is checked by substring search on bridator decimal text. Because the entries
                ' are separated by "|", only the single-digit codes listed here pass. Negative
                ' values, values such as 4 and any multi-digit value are rejected.
                If Not "0|1|2|3|5|6|7".Contains(value.ToString) Then
                    ' MsgBox is modal, so the assignment waits until the user dismisses the box.
                    ' The following Return means a rejected code raises no exception and the cell
                    ' keeps its previous value, so callers cannot tell from the setter alone that
                    ' the write was skipped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S508Periodo della tabella 760_138", value.ToString))
                    Return
                End If
                ' Reached only for an accepted code. For example, 5 gives "5", which is found in
                ' the list and written, while 4 gives "4", which is not found and stops at the
                ' message above.
                Me.SetField(Me(dt760_138.S508PeriodoColumn), value, dt760_138.S508PeriodoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The plain getter passes False as the last argument of GetFieldlong. Callers that need
        ''' the other behaviour use the overload below.
        ''' </summary>
        Public Property S508TotSpesa() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_138.S508TotSpesaColumn), dt760_138.S508TotSpesaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_138.S508TotSpesaColumn), value, dt760_138.S508TotSpesaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload differs from the property above only by its Boolean parameter.
        ''' S508TotSpesa with no argument resolves to the read/write property, while
        ''' S508TotSpesa(True) resolves here. This overload has no setter, so writes always go
        ''' through the parameterless form.
        ''' </summary>
        Public ReadOnly Property S508TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_138.S508TotSpesaColumn), dt760_138.S508TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same read/write pattern as S508TotSpesa. No range or sign check is made before SetField.
        ''' </summary>
        Public Property S508SpesaMan() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_138.S508SpesaManColumn), dt760_138.S508SpesaManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_138.S508SpesaManColumn), value, dt760_138.S508SpesaManColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards bolNegative unchanged to GetFieldlong for the S508SpesaMan column.
        ''' </summary>
        Public ReadOnly Property S508SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_138.S508SpesaManColumn), dt760_138.S508SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The setter accepts the codes 0, 2, 3, 4 and 5. Unlike S508Periodo, 4 is allowed here and
        ''' 1 is not.
        ''' </summary>
        Public Property S508Perc() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_138.S508PercColumn), dt760_138.S508PercColumn.ColumnName)
            End Get
            Set
                ' Trace: 1 gives "1", which is absent from "0|2|3|4|5", so the message is shown.
                ' 12 gives "12", which is not a substring because every digit in the list is
                ' followed by "|", so it is rejected as well.
                If Not "0|2|3|4|5".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S508Perc della tabella 760_138", value.ToString))
                    Return
                End If
                Me.SetField(Me(dt760_138.S508PercColumn), value, dt760_138.S508PercColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as a Long with no validation. The two getters differ only in the flag passed to
        ''' GetFieldlong.
        ''' </summary>
        Public Property S508Detraz() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_138.S508DetrazColumn), dt760_138.S508DetrazColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_138.S508DetrazColumn), value, dt760_138.S508DetrazColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The Boolean overload for S508Detraz follows the same resolution rule as the other
        ''' overloads.
        ''' </summary>
        Public ReadOnly Property S508Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_138.S508DetrazColumn), dt760_138.S508DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike Periodo, no code list guards this Short, so any value, including zero or a
        ''' negative, reaches SetField.
        ''' </summary>
        Public Property S508RateAnn() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_138.S508RateAnnColumn), dt760_138.S508RateAnnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_138.S508RateAnnColumn), value, dt760_138.S508RateAnnColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Written independently of S508RateAnn. Nothing here keeps the two values consistent with
        ''' each other.
        ''' </summary>
        Public Property S508RataN() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_138.S508RataNColumn), dt760_138.S508RataNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_138.S508RataNColumn), value, dt760_138.S508RataNColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same two-getter Long pattern as S508TotSpesa.
        ''' </summary>
        Public Property S508ImpRata() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_138.S508ImpRataColumn), dt760_138.S508ImpRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_138.S508ImpRataColumn), value, dt760_138.S508ImpRataColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards the caller's flag to GetFieldlong for the S508ImpRata column.
        ''' </summary>
        Public ReadOnly Property S508ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_138.S508ImpRataColumn), dt760_138.S508ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read through GetFieldString and written as given. No length or format check is applied.
        ''' </summary>
        Public Property S509Anno() As String
            Get
                Return Me.GetFieldString(Me(dt760_138.S509AnnoColumn), dt760_138.S509AnnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_138.S509AnnoColumn), value, dt760_138.S509AnnoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The accepted codes are 0 to 6. Compared with S508Periodo, 4 is allowed and 7 is
        ''' rejected, so the two Periodo columns do not share one list.
        ''' </summary>
        Public Property S509Periodo() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_138.S509PeriodoColumn), dt760_138.S509PeriodoColumn.ColumnName)
            End Get
            Set
                ' Trace: 6 gives "6", which is found in the list and written, while 7 gives "7",
                ' which is not found and triggers the message with no write.
                If Not "0|1|2|3|4|5|6".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S509Periodo della tabella 760_138", value.ToString))
                    Return
                End If
                Me.SetField(Me(dt760_138.S509PeriodoColumn), value, dt760_138.S509PeriodoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The S509 Long columns repeat the S508 pattern: the plain getter passes False, and the
        ''' Boolean overload forwards the caller's flag.
        ''' </summary>
        Public Property S509TotSpesa() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_138.S509TotSpesaColumn), dt760_138.S509TotSpesaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_138.S509TotSpesaColumn), value, dt760_138.S509TotSpesaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only, so assignments must use the parameterless S509TotSpesa.
        ''' </summary>
        Public ReadOnly Property S509TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_138.S509TotSpesaColumn), dt760_138.S509TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' No check is made before SetField. Any Long, including zero or a negative, is stored.
        ''' </summary>
        Public Property S509SpesaMan() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_138.S509SpesaManColumn), dt760_138.S509SpesaManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_138.S509SpesaManColumn), value, dt760_138.S509SpesaManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S509SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_138.S509SpesaManColumn), dt760_138.S509SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same unvalidated read/write pattern as the other Long columns.
        ''' </summary>
        Public Property S509Detraz() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_138.S509DetrazColumn), dt760_138.S509DetrazColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_138.S509DetrazColumn), value, dt760_138.S509DetrazColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S509Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_138.S509DetrazColumn), dt760_138.S509DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' No code list applies to this column, unlike S509Periodo.
        ''' </summary>
        Public Property S509RateAnn() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_138.S509RateAnnColumn), dt760_138.S509RateAnnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_138.S509RateAnnColumn), value, dt760_138.S509RateAnnColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Set separately from S509RateAnn, with no cross-check between them.
        ''' </summary>
        Public Property S509RataN() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_138.S509RataNColumn), dt760_138.S509RataNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_138.S509RataNColumn), value, dt760_138.S509RataNColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Plain getter with the fixed False flag. The overload below lets the caller choose the
        ''' flag.
        ''' </summary>
        Public Property S509ImpRata() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_138.S509ImpRataColumn), dt760_138.S509ImpRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_138.S509ImpRataColumn), value, dt760_138.S509ImpRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S509ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_138.S509ImpRataColumn), dt760_138.S509ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Stored as text through GetFieldString and SetField, as S509Anno is.
        ''' </summary>
        Public Property S510Anno() As String
            Get
                Return Me.GetFieldString(Me(dt760_138.S510AnnoColumn), dt760_138.S510AnnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_138.S510AnnoColumn), value, dt760_138.S510AnnoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The accepted codes are 0, 1, 2, 4 and 5, the narrowest Periodo list in this class.
        ''' </summary>
        Public Property S510Periodo() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_138.S510PeriodoColumn), dt760_138.S510PeriodoColumn.ColumnName)
            End Get
            Set
                ' Trace: 3 gives "3", which is absent because the list jumps from 2 to 4, so the
                ' message is shown and the old value stays. 6 is rejected the same way.
                If Not "0|1|2|4|5".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S510Periodo della tabella 760_138", value.ToString))
                    Return
                End If
                Me.SetField(Me(dt760_138.S510PeriodoColumn), value, dt760_138.S510PeriodoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The S510 Long columns keep the same two-getter layout as the S508 and S509 groups.
        ''' </summary>
        Public Property S510TotSpesa() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_138.S510TotSpesaColumn), dt760_138.S510TotSpesaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_138.S510TotSpesaColumn), value, dt760_138.S510TotSpesaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S510TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_138.S510TotSpesaColumn), dt760_138.S510TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The value reaches SetField with no range check.
        ''' </summary>
        Public Property S510SpesaMan() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_138.S510SpesaManColumn), dt760_138.S510SpesaManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_138.S510SpesaManColumn), value, dt760_138.S510SpesaManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S510SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_138.S510SpesaManColumn), dt760_138.S510SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The plain getter passes False to GetFieldlong. The Boolean overload below forwards the
        ''' caller's choice.
        ''' </summary>
        Public Property S510Detraz() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_138.S510DetrazColumn), dt760_138.S510DetrazColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_138.S510DetrazColumn), value, dt760_138.S510DetrazColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S510Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_138.S510DetrazColumn), dt760_138.S510DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This Short column has no code list, so any value is written.
        ''' </summary>
        Public Property S510RateAnn() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_138.S510RateAnnColumn), dt760_138.S510RateAnnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_138.S510RateAnnColumn), value, dt760_138.S510RateAnnColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
