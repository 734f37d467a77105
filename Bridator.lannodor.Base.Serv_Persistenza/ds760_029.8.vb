Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_029
    Inherits DataSetBase

    Partial Public Class _760_029Row
        Inherits DataRowBase

        '''<summary>
        '''Represents getter/setter for "N3ImpEst" field. 
        '''</summary>   
        Public Property N3ImpEst() As Long
            Get
                ' Each field is bound to one column object, which appears twice per call: once to
                ' index the row and once to supply bridator ColumnName. When a block is copied for a
                ' new field, both references in all three calls must be changed together. A
                ' mismatch would read or write one column while passing another column's name.
                Return GetFieldlong(Me(dt760_029.N3ImpEstColumn), dt760_029.N3ImpEstColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Long setters perform no range or sign check, so any Long value, including zero
                ' and negatives, goes straight to SetField. Only N4Con validates bridator input.
                SetField(Me(dt760_029.N3ImpEstColumn), Value, dt760_029.N3ImpEstColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents getter long for "N3ImpEst" field. 
        '''</summary>  
        Public ReadOnly Property N3ImpEst(ByVal bolNegative As Boolean) As Long
            Get
                ' This ReadOnly overload differs from the read/write property only by bridator Boolean
                ' parameter. bolNegative is passed unchanged to GetFieldlong, which decides bridator
                ' effect. There is no setter here, so writes must use the parameterless form.
                ' Every Long field below repeats this same pair.
                Return GetFieldlong(Me(dt760_029.N3ImpEstColumn), dt760_029.N3ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents getter/setter for "N3" field. 
        '''</summary>   
        Public Property N3() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N3Column), dt760_029.N3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N3Column), Value, dt760_029.N3Column.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents getter long for "N3" field. 
        '''</summary>  
        Public ReadOnly Property N3(ByVal bolNegative As Boolean) As Long
            Get
                ' Same pair as N3ImpEst. N3 is a separate column, so neither value is derived from
                ' the other here.
                Return GetFieldlong(Me(dt760_029.N3Column), dt760_029.N3Column.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents getter/setter for "N4DaRF60" field. 
        '''</summary>   
        Public Property N4DaRF60() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N4DaRF60Column), dt760_029.N4DaRF60Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N4DaRF60Column), Value, dt760_029.N4DaRF60Column.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents getter long for "N4DaRF60" field. 
        '''</summary>  
        Public ReadOnly Property N4DaRF60(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N4DaRF60Column), dt760_029.N4DaRF60Column.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents getter/setter for "N4DaRF72" field. 
        '''</summary>   
        Public Property N4DaRF72() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N4DaRF72Column), dt760_029.N4DaRF72Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N4DaRF72Column), Value, dt760_029.N4DaRF72Column.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents getter long for "N4DaRF72" field. 
        '''</summary>  
        Public ReadOnly Property N4DaRF72(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N4DaRF72Column), dt760_029.N4DaRF72Column.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents getter/setter for "N4DiCui" field. 
        '''</summary>   
        Public Property N4DiCui() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N4DiCuiColumn), dt760_029.N4DiCuiColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N4DiCuiColumn), Value, dt760_029.N4DiCuiColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents getter long for "N4DiCui" field. 
        '''</summary>  
        Public ReadOnly Property N4DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N4DiCuiColumn), dt760_029.N4DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents getter/setter for "N4Con" field. 
        '''</summary>   
        Public Property N4Con() As Short
            Get
                ' The getter does not apply the 0/1 rule, so whatever the column already holds is
                ' returned as is. This field has no bolNegative overload.
                Return GetFieldShort(Me(dt760_029.N4ConColumn), dt760_029.N4ConColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Only the exact values 0 and 1 pass this test. Contains looks for a substring of
                ' "0|1", and the text of a Short never holds "|". For example, 1 gives "1", which
                ' is found, so it is stored; 10 gives "10" and -1 gives "-1", neither of which is
                ' found, so both are rejected.
                If Not ("0|1".Contains(Value.ToString())) Then
                    ' A rejected value is neither stored nor thrown as an error. The dialog shows
                    ' the value, and the setter blocks until the user dismisses it. The column
                    ' keeps bridator previous content, so a caller can only detect the rejection by
                    ' reading N4Con back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N4Con della tabella 760_029", Value.ToString()))
                Else
                    ' This is the same store path the Long fields use, and it is reached only for
                    ' 0 or 1.
                    SetField(Me(dt760_029.N4ConColumn), Value, dt760_029.N4ConColumn.ColumnName)
                End If

            End Set
        End Property
        '''<summary>
        '''Represents getter/setter for "N4PerdPiena" field. 
        '''</summary>   
        Public Property N4PerdPiena() As Long
            Get
                ' N4PerdPiena follows the same unchecked Long pattern. Only N4Con, just above,
                ' restricts bridator values.
                Return GetFieldlong(Me(dt760_029.N4PerdPienaColumn), dt760_029.N4PerdPienaColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N4PerdPienaColumn), Value, dt760_029.N4PerdPienaColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents getter long for "N4PerdPiena" field. 
        '''</summary>  
        Public ReadOnly Property N4PerdPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N4PerdPienaColumn), dt760_029.N4PerdPienaColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents getter/setter for "N4Ricevuta" field. 
        '''</summary>   
        Public Property N4Ricevuta() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N4RicevutaColumn), dt760_029.N4RicevutaColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N4RicevutaColumn), Value, dt760_029.N4RicevutaColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents getter long for "N4Ricevuta" field. 
        '''</summary>  
        Public ReadOnly Property N4Ricevuta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N4RicevutaColumn), dt760_029.N4RicevutaColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents getter/setter for "N4" field. 
        '''</summary>   
        Public Property N4() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N4Column), dt760_029.N4Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N4Column), Value, dt760_029.N4Column.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents getter long for "N4" field. 
        '''</summary>  
        Public ReadOnly Property N4(ByVal bolNegative As Boolean) As Long
            Get
                ' The signed overload reads the same column as N4, so a value written through N4
                ' is what this overload returns, adjusted only by whatever GetFieldlong does with
                ' bolNegative.
                Return GetFieldlong(Me(dt760_029.N4Column), dt760_029.N4Column.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents getter/setter for "N5_daRA52c10" field. 
        '''</summary>   
        Public Property N5_daRA52c10() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N5_daRA52c10Column), dt760_029.N5_daRA52c10Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N5_daRA52c10Column), Value, dt760_029.N5_daRA52c10Column.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents getter long for "N5_daRA52c10" field. 
        '''</summary>  
        Public ReadOnly Property N5_daRA52c10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N5_daRA52c10Column), dt760_029.N5_daRA52c10Column.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents getter/setter for "N5_daRA" field. 
        '''</summary>   
        Public Property N5_daRA() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N5_daRAColumn), dt760_029.N5_daRAColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N5_daRAColumn), Value, dt760_029.N5_daRAColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents getter long for "N5_daRA" field. 
        '''</summary>  
        Public ReadOnly Property N5_daRA(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N5_daRAColumn), dt760_029.N5_daRAColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents getter/setter for "N5_daRB" field. 
        '''</summary>   
        Public Property N5_daRB() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N5_daRBColumn), dt760_029.N5_daRBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N5_daRBColumn), Value, dt760_029.N5_daRBColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents getter long for "N5_daRB" field. 
        '''</summary>  
        Public ReadOnly Property N5_daRB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N5_daRBColumn), dt760_029.N5_daRBColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents getter/setter for "N5_daRT" field. 
        '''</summary>   
        Public Property N5_daRT() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N5_daRTColumn), dt760_029.N5_daRTColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N5_daRTColumn), Value, dt760_029.N5_daRTColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents getter long for "N5_daRT" field. 
        '''</summary>  
        Public ReadOnly Property N5_daRT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N5_daRTColumn), dt760_029.N5_daRTColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents getter/setter for "N5_daRL" field. 
        '''</summary>   
        Public Property N5_daRL() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N5_daRLColumn), dt760_029.N5_daRLColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N5_daRLColumn), Value, dt760_029.N5_daRLColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents getter long for "N5_daRL" field. 
        '''</summary>  
        Public ReadOnly Property N5_daRL(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N5_daRLColumn), dt760_029.N5_daRLColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents getter/setter for "N5PerdNoComp" field. 
        '''</summary>   
        Public Property N5PerdNoComp() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N5PerdNoCompColumn), dt760_029.N5PerdNoCompColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N5PerdNoCompColumn), Value, dt760_029.N5PerdNoCompColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents getter long for "N5PerdNoComp" field. 
        '''</summary>  
        Public ReadOnly Property N5PerdNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N5PerdNoCompColumn), dt760_029.N5PerdNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents getter/setter for "N5PerdEsenti" field. 
        '''</summary>   
        Public Property N5PerdEsenti() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N5PerdEsentiColumn), dt760_029.N5PerdEsentiColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N5PerdEsentiColumn), Value, dt760_029.N5PerdEsentiColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents getter long for "N5PerdEsenti" field. 
        '''</summary>  
        Public ReadOnly Property N5PerdEsenti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N5PerdEsentiColumn), dt760_029.N5PerdEsentiColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents getter/setter for "N5" field. 
        '''</summary>   
        Public Property N5() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N5Column), dt760_029.N5Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N5Column), Value, dt760_029.N5Column.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents getter long for "N5" field. 
        '''</summary>  
        Public ReadOnly Property N5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N5Column), dt760_029.N5Column.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents getter/setter for "N5ReddNetto" field. 
        '''</summary>   
        Public Property N5ReddNetto() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N5ReddNettoColumn), dt760_029.N5ReddNettoColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N5ReddNettoColumn), Value, dt760_029.N5ReddNettoColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents getter long for "N5ReddNetto" field. 
        '''</summary>  
        Public ReadOnly Property N5ReddNetto(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N5ReddNettoColumn), dt760_029.N5ReddNettoColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents getter/setter for "N5_RH" field. 
        '''</summary>   
        Public Property N5_RH() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N5_RHColumn), dt760_029.N5_RHColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N5_RHColumn), Value, dt760_029.N5_RHColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents getter long for "N5_RH" field. 
        '''</summary>  
        Public ReadOnly Property N5_RH(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the last field of the row. A new column needs bridator own property pair,
                ' with the table exposing a matching Column member for it.
                Return GetFieldlong(Me(dt760_029.N5_RHColumn), dt760_029.N5_RHColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
