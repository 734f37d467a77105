' Extends the typed row of table 760_155 with accessors that read and write its columns through
' the DataRowBase helpers GetFieldDec, GetFieldLong, GetFieldShort and SetField. Each getter takes
' the raw cell through the row indexer, using a column object from dt760_155. It hands that cell
' and the column's name to the helper that matches the property type. Most columns here come in
' pairs: a read-write property whose getter passes False as the sign flag, and a read-only
' overload that forwards the caller's bolNegative instead. The two Short code columns take no sign
' flag and check an assigned value against a fixed set of codes before writing it.
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Serv_DefBase.Utility
Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

#Region " Class _760_155Row "

    Partial Public Class _760_155Row
        Inherits DataRowBase


        ''' <summary>
        ''' Reads W2_Imposta as a whole Long through GetFieldLong, while the W2_ amounts that follow
        ''' are Decimal. bolNegative is forwarded unchanged, so the result for a given flag depends
        ''' only on that helper.
        ''' </summary>
        Public ReadOnly Property W2_Imposta(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) fetches the raw cell value. The column name is passed separately, so
                ' the helper receives both the value and the name of the column it came from.
                Return Me.GetFieldLong(Me(Me.dt760_155.W2_ImpostaColumn), dt760_155.W2_ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' This is the read-write form of W2_AccTot. Its getter fixes the sign flag at False, so
        ''' reading this property gives the same result as W2_AccTot(False).
        ''' </summary>
        Public Property W2_AccTot() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W2_AccTotColumn), dt760_155.W2_AccTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField gets the cell reached through the indexer, the new Value and the column
                ' name. Nothing here checks range or sign before the call, so any Decimal is
                ' passed on.
                Me.SetField(Me(Me.dt760_155.W2_AccTotColumn), Value, dt760_155.W2_AccTotColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' This overload differs from the property above only by its Boolean parameter.
        ''' W2_AccTot(True) and W2_AccTot reach GetFieldDec with the same cell and name, and differ
        ''' solely in the flag.
        ''' </summary>
        Public ReadOnly Property W2_AccTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W2_AccTotColumn), dt760_155.W2_AccTotColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' W2_IAcc, W2_IAccDaVers, W2_IIAcc and W2_IIAccDaVers repeat the same getter, setter and
        ''' overload shape over their own columns. Changing a column's type means changing both the
        ''' property type and the helper it calls.
        ''' </summary>
        Public Property W2_IAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W2_IAccColumn), dt760_155.W2_IAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_155.W2_IAccColumn), Value, dt760_155.W2_IAccColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The flagged read of W2_IAcc. Passing False here matches the parameterless getter.
        ''' </summary>
        Public ReadOnly Property W2_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W2_IAccColumn), dt760_155.W2_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property W2_IAccDaVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W2_IAccDaVersColumn), dt760_155.W2_IAccDaVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_155.W2_IAccDaVersColumn), Value, dt760_155.W2_IAccDaVersColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property W2_IAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W2_IAccDaVersColumn), dt760_155.W2_IAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter and setter of W2_IIAcc must name the same column object. Otherwise a value
        ''' written through this property would be read back from a different cell.
        ''' </summary>
        Public Property W2_IIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W2_IIAccColumn), dt760_155.W2_IIAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_155.W2_IIAccColumn), Value, dt760_155.W2_IIAccColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property W2_IIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W2_IIAccColumn), dt760_155.W2_IIAccColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property W2_IIAccDaVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W2_IIAccDaVersColumn), dt760_155.W2_IIAccDaVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_155.W2_IIAccDaVersColumn), Value, dt760_155.W2_IIAccDaVersColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property W2_IIAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W2_IIAccDaVersColumn), dt760_155.W2_IIAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' W2_IrpCre follows the Decimal pattern, with the flag fixed at False in this getter.
        ''' </summary>
        Public Property W2_IrpCre() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W2_IrpCreColumn), dt760_155.W2_IrpCreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_155.W2_IrpCreColumn), Value, dt760_155.W2_IrpCreColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property W2_IrpCre(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W2_IrpCreColumn), dt760_155.W2_IrpCreColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' This column is read as Long through GetFieldLong, unlike the Decimal amounts around it.
        ''' Bridator bolNegative overload follows the same pattern.
        ''' </summary>
        Public Property W_CreIRESDaRX() As Long
            Get
                ' Uses GetFieldLong, so this amount reaches callers as an integer. The setter
                ' likewise takes a Long, so fractional values cannot be assigned through it.
                Return Me.GetFieldLong(Me(Me.dt760_155.W_CreIRESDaRXColumn), dt760_155.W_CreIRESDaRXColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_155.W_CreIRESDaRXColumn), Value, dt760_155.W_CreIRESDaRXColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The flagged Long read of W_CreIRESDaRX, forwarding bolNegative to GetFieldLong.
        ''' </summary>
        Public ReadOnly Property W_CreIRESDaRX(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_155.W_CreIRESDaRXColumn), dt760_155.W_CreIRESDaRXColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property W_CalcCredIRES() As Short
            Get
                ' GetFieldShort takes no sign flag, so this code column has no bolNegative
                ' overload.
                Return Me.GetFieldShort(Me(Me.dt760_155.W_CalcCredIRESColumn), dt760_155.W_CalcCredIRESColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This is a substring test on the text of Value, not a lookup in a list. It holds
                ' because every code is one digit and Short.ToString never produces a pipe, so 12
                ' or -1 find no match. If a code with two or more digits were added, any shorter
                ' value contained in bridator text would also pass.
                If "0|1|2".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna W_CalcCredIRES della tabella 760_155", Value.ToString))
                    ' A rejected value shows a modal message and leaves without writing. The
                    ' column keeps bridator previous content, and the caller gets no exception or
                    ' return flag.
                    Exit Property
                End If
                ' This line is reached only for 0, 1 or 2, the values that pass the check above.
                Me.SetField(Me(Me.dt760_155.W_CalcCredIRESColumn), Value, dt760_155.W_CalcCredIRESColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' W_CreDimAcc is stored and read as Long, like W_CreIRESDaRX, and takes the same pair of
        ''' accessors.
        ''' </summary>
        Public Property W_CreDimAcc() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_155.W_CreDimAccColumn), dt760_155.W_CreDimAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_155.W_CreDimAccColumn), Value, dt760_155.W_CreDimAccColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property W_CreDimAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_155.W_CreDimAccColumn), dt760_155.W_CreDimAccColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property W_Calc_Acc() As Short
            Get
                ' The getter passes no flag and returns whatever GetFieldShort yields for the
                ' cell. The getter does not validate the code, so a value written to the column by
                ' other means comes back as it is.
                Return Me.GetFieldShort(Me(Me.dt760_155.W_Calc_AccColumn), dt760_155.W_Calc_AccColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This is the same substring test as for W_CalcCredIRES, over the codes 0 to 4.
                ' For example, 3 gives "3", which is found, so it is stored; 5 gives "5", which is
                ' not found. 34 gives "34", which is absent because the list separates its digits
                ' with pipes.
                If "0|1|2|3|4".Contains(Value.ToString) = False Then
                    ' The message names the value, the column and the table. After the user
                    ' dismisses it, the row keeps its previous code, and the caller is not told.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna W_Calc_Acc della tabella 760_155", Value.ToString))
                    Exit Property
                End If
                ' This line is reached only for a code from 0 to 4.
                Me.SetField(Me(Me.dt760_155.W_Calc_AccColumn), Value, dt760_155.W_Calc_AccColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' W_Imposta is a Long, like W2_Imposta, while the other W_ amounts below are Decimal.
        ''' </summary>
        Public Property W_Imposta() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_155.W_ImpostaColumn), dt760_155.W_ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_155.W_ImpostaColumn), Value, dt760_155.W_ImpostaColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property W_Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_155.W_ImpostaColumn), dt760_155.W_ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' W_AccTot and the W_ amounts after it mirror the W2_ columns above, each bound to its own
        ''' column object.
        ''' </summary>
        Public Property W_AccTot() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W_AccTotColumn), dt760_155.W_AccTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_155.W_AccTotColumn), Value, dt760_155.W_AccTotColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property W_AccTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W_AccTotColumn), dt760_155.W_AccTotColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Writing W_IAcc changes only its own cell. Nothing here updates W_AccTot or any other
        ''' total.
        ''' </summary>
        Public Property W_IAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W_IAccColumn), dt760_155.W_IAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_155.W_IAccColumn), Value, dt760_155.W_IAccColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property W_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W_IAccColumn), dt760_155.W_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property W_IAccDaVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W_IAccDaVersColumn), dt760_155.W_IAccDaVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_155.W_IAccDaVersColumn), Value, dt760_155.W_IAccDaVersColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property W_IAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W_IAccDaVersColumn), dt760_155.W_IAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' As with the W2_ pair, the W_IIAcc and W_IIAccDaVers accessors must point at matching
        ''' columns in the getter, setter and overload.
        ''' </summary>
        Public Property W_IIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W_IIAccColumn), dt760_155.W_IIAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_155.W_IIAccColumn), Value, dt760_155.W_IIAccColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property W_IIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W_IIAccColumn), dt760_155.W_IIAccColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property W_IIAccDaVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W_IIAccDaVersColumn), dt760_155.W_IIAccDaVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_155.W_IIAccDaVersColumn), Value, dt760_155.W_IIAccDaVersColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property W_IIAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W_IIAccDaVersColumn), dt760_155.W_IIAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' W_IrpCre reads through GetFieldDec with False, unless the overload below is used.
        ''' </summary>
        Public Property W_IrpCre() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W_IrpCreColumn), dt760_155.W_IrpCreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_155.W_IrpCreColumn), Value, dt760_155.W_IrpCreColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The flagged read of W_IrpCre, returning GetFieldDec's result for the caller's
        ''' bolNegative.
        ''' </summary>
        Public ReadOnly Property W_IrpCre(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W_IrpCreColumn), dt760_155.W_IrpCreColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' W2_DaVersare has only the read-write form. Its getter passes False, and no overload next
        ''' to it accepts a sign flag.
        ''' </summary>
        Public Property W2_DaVersare() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.W2_DaVersareColumn), dt760_155.W2_DaVersareColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The written value goes to SetField unchecked, like the other Decimal setters.
                Me.SetField(Me(Me.dt760_155.W2_DaVersareColumn), Value, dt760_155.W2_DaVersareColumn.ColumnName)
            End Set
        End Property


    End Class
#End Region

End Class
