' Typed accessors for the rows of the 760_155 table in the ds760_Obbligatori data set. Each
' property reads or writes one column by passing two things to helpers inherited from the base row
' type: the row's current cell, looked up through the DataColumn objects exposed by dt760_155, and
' that column's name. Long and Decimal columns come in pairs: a read-write property whose getter
' always passes False as the flag, and a read-only overload of the same name that lets the caller
' choose the flag. Short columns act as combo selections, and their setters store a value only
' after checking it against a fixed list.
Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_155Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' This declaration is read-only and needs the flag on every read. X_IrpCre_Magg below also
        ''' has a parameterless read-write form, but this column has only this overload here.
        ''' </summary>
        Public ReadOnly Property X_IrpCre(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Me(column) fetches the row's current cell as Object. The column object and the
                ' ColumnName both come from the same dt760_155 member, so the name handed to the
                ' helper always matches the cell that was read.
                Return Me.GetFieldDec(Me(Me.dt760_155.X_IrpCreColumn), Me.dt760_155.X_IrpCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The getter fixes the flag at False, so row.X_CreIRESDaRX_Magg and
        ''' row.X_CreIRESDaRX_Magg(False) make identical helper calls. Visual Basic tells the two
        ''' apart only by their parameter lists.
        ''' </summary>
        Public Property X_CreIRESDaRX_Magg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.X_CreIRESDaRX_MaggColumn), Me.dt760_155.X_CreIRESDaRX_MaggColumn.ColumnName, False)
            End Get
            Set
                ' Of Long fixes the type handed to SetField. As in every setter of this class, the
                ' column name travels with the value.
                Me.SetField(Of Long)(Me(Me.dt760_155.X_CreIRESDaRX_MaggColumn), value, Me.dt760_155.X_CreIRESDaRX_MaggColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload only forwards bolNegative to GetFieldlong. Bridator effect depends entirely on
        ''' that helper.
        ''' </summary>
        Public ReadOnly Property X_CreIRESDaRX_Magg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.X_CreIRESDaRX_MaggColumn), Me.dt760_155.X_CreIRESDaRX_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Short columns are read through GetFieldShort, which takes no flag, so none of them has a
        ''' bolNegative overload.
        ''' </summary>
        Public Property X_CalcCredIRES_Magg() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_155.X_CalcCredIRES_MaggColumn), Me.dt760_155.X_CalcCredIRES_MaggColumn.ColumnName)
            End Get
            Set
                ' The check is a substring test on the decimal text of value. For example, 1 gives
                ' "1", which is found, so it is stored. 3 gives "3" and -1 gives "-1", which are
                ' not found. 12 gives "12", which is not found because the pipes separate the
                ' allowed digits. A Short's text never contains a pipe, so in effect only 0, 1 and
                ' 2 pass.
                If Not "0|1|2".Contains(value.ToString) Then
                    ' A disallowed value only raises a message box. No exception is thrown, the
                    ' column keeps bridator previous value, and the caller carries on as if the
                    ' assignment worked.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna X_CalcCredIRES_Magg della tabella 760_155", value.ToString))
                Else
                    ' This line is reached only after the check passes, so a rejected value never
                    ' reaches SetField.
                    Me.SetField(Of Short)(Me(Me.dt760_155.X_CalcCredIRES_MaggColumn), value, Me.dt760_155.X_CalcCredIRES_MaggColumn.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same Long pattern: a read-write property with the flag fixed at False, plus a
        ''' flag-taking overload below.
        ''' </summary>
        Public Property X_CreDimAcc_Magg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.X_CreDimAcc_MaggColumn), Me.dt760_155.X_CreDimAcc_MaggColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_155.X_CreDimAcc_MaggColumn), value, Me.dt760_155.X_CreDimAcc_MaggColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This reads the same column as the property above. Passing True instead of False changes
        ''' only the argument given to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property X_CreDimAcc_Magg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.X_CreDimAcc_MaggColumn), Me.dt760_155.X_CreDimAcc_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Another combo column, but this one allows five choices instead of three.
        ''' </summary>
        Public Property X_Calc_Acconti_Magg() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_155.X_Calc_Acconti_MaggColumn), Me.dt760_155.X_Calc_Acconti_MaggColumn.ColumnName)
            End Get
            Set
                ' Allowed values are 0 through 4. For example, 4 is stored, while 5 gives "5",
                ' which is absent from the list, so only the message appears.
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    ' The message names both the column and the table, so the user can tell which
                    ' combo refused the value. It shows the same ToString text that the check
                    ' used.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna X_Calc_Acconti_Magg della tabella 760_155", value.ToString))
                Else
                    Me.SetField(Of Short)(Me(Me.dt760_155.X_Calc_Acconti_MaggColumn), value, Me.dt760_155.X_Calc_Acconti_MaggColumn.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Long column with the usual pair: this read-write form and a read-only flag overload.
        ''' </summary>
        Public Property X_ImpSogIrpeg_Magg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.X_ImpSogIrpeg_MaggColumn), Me.dt760_155.X_ImpSogIrpeg_MaggColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_155.X_ImpSogIrpeg_MaggColumn), value, Me.dt760_155.X_ImpSogIrpeg_MaggColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_ImpSogIrpeg_Magg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.X_ImpSogIrpeg_MaggColumn), Me.dt760_155.X_ImpSogIrpeg_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal columns follow the Long pattern but use GetFieldDec and SetField(Of Decimal).
        ''' </summary>
        Public Property X_Acc98_Magg() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_Acc98_MaggColumn), Me.dt760_155.X_Acc98_MaggColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_155.X_Acc98_MaggColumn), value, Me.dt760_155.X_Acc98_MaggColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_Acc98_Magg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_Acc98_MaggColumn), Me.dt760_155.X_Acc98_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Like the other Decimal pairs, the parameterless getter is equivalent to calling the
        ''' overload with False.
        ''' </summary>
        Public Property X_Acc1_Magg() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_Acc1_MaggColumn), Me.dt760_155.X_Acc1_MaggColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_155.X_Acc1_MaggColumn), value, Me.dt760_155.X_Acc1_MaggColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_Acc1_Magg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_Acc1_MaggColumn), Me.dt760_155.X_Acc1_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This column is distinct from X_Acc1_Magg and has its own column object, so writing one
        ''' leaves the other unchanged.
        ''' </summary>
        Public Property X_Acc1_2004Imp_Magg() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_Acc1_2004Imp_MaggColumn), Me.dt760_155.X_Acc1_2004Imp_MaggColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_155.X_Acc1_2004Imp_MaggColumn), value, Me.dt760_155.X_Acc1_2004Imp_MaggColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_Acc1_2004Imp_Magg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_Acc1_2004Imp_MaggColumn), Me.dt760_155.X_Acc1_2004Imp_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal pair, with the same read rules as X_Acc1_Magg.
        ''' </summary>
        Public Property X_Acc2_Magg() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_Acc2_MaggColumn), Me.dt760_155.X_Acc2_MaggColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_155.X_Acc2_MaggColumn), value, Me.dt760_155.X_Acc2_MaggColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_Acc2_Magg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_Acc2_MaggColumn), Me.dt760_155.X_Acc2_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This column is separate from X_Acc2_Magg, even though both share the X_Acc2 prefix.
        ''' </summary>
        Public Property X_Acc2_2004Imp_Magg() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_Acc2_2004Imp_MaggColumn), Me.dt760_155.X_Acc2_2004Imp_MaggColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_155.X_Acc2_2004Imp_MaggColumn), value, Me.dt760_155.X_Acc2_2004Imp_MaggColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_Acc2_2004Imp_Magg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_Acc2_2004Imp_MaggColumn), Me.dt760_155.X_Acc2_2004Imp_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike X_IrpCre near the top, this column has both a read-write form and a flag-taking
        ''' read-only form.
        ''' </summary>
        Public Property X_IrpCre_Magg() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_IrpCre_MaggColumn), Me.dt760_155.X_IrpCre_MaggColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_155.X_IrpCre_MaggColumn), value, Me.dt760_155.X_IrpCre_MaggColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_IrpCre_Magg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_IrpCre_MaggColumn), Me.dt760_155.X_IrpCre_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' String columns take no flag and have no overload. Here the setter passes the given
        ''' string to SetField without any check.
        ''' </summary>
        Public Property I_CodReg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_155.I_CodRegColumn), Me.dt760_155.I_CodRegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_155.I_CodRegColumn), value, Me.dt760_155.I_CodRegColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same string pattern as I_CodReg, bound to its own column.
        ''' </summary>
        Public Property I_DesReg_Irap() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_155.I_DesReg_IrapColumn), Me.dt760_155.I_DesReg_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_155.I_DesReg_IrapColumn), value, Me.dt760_155.I_DesReg_IrapColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The I_ columns follow the same conventions as the X_ ones: the parameterless getter
        ''' passes False, and the overload passes the caller's flag.
        ''' </summary>
        Public Property I_CreIrap() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.I_CreIrapColumn), Me.dt760_155.I_CreIrapColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_155.I_CreIrapColumn), value, Me.dt760_155.I_CreIrapColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_CreIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.I_CreIrapColumn), Me.dt760_155.I_CreIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This Short combo column is read without a flag, like the other Short columns.
        ''' </summary>
        Public Property I_CalcCredIRAP() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_155.I_CalcCredIRAPColumn), Me.dt760_155.I_CalcCredIRAPColumn.ColumnName)
            End Get
            Set
                ' The allowed list is the same as for X_CalcCredIRES_Magg: 0, 1 and 2. Each setter
                ' has its own literal, though, so changing one list does not change the other.
                If Not "0|1|2".Contains(value.ToString) Then
                    ' A rejected value only shows this message. The row keeps its earlier value
                    ' and the setter returns normally.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna I_CalcCredIRAP della tabella 760_155", value.ToString))
                Else
                    Me.SetField(Of Short)(Me(Me.dt760_155.I_CalcCredIRAPColumn), value, Me.dt760_155.I_CalcCredIRAPColumn.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Long pair again. Reads through this property always use the False flag.
        ''' </summary>
        Public Property I_CreDimAcc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.I_CreDimAccColumn), Me.dt760_155.I_CreDimAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_155.I_CreDimAccColumn), value, Me.dt760_155.I_CreDimAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_CreDimAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.I_CreDimAccColumn), Me.dt760_155.I_CreDimAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This combo column, like X_Calc_Acconti_Magg, allows the five values 0 through 4.
        ''' </summary>
        Public Property I_FlagCalcAcc_Rid() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_155.I_FlagCalcAcc_RidColumn), Me.dt760_155.I_FlagCalcAcc_RidColumn.ColumnName)
            End Get
            Set
                ' For example, 0 passes as "0", while 10 fails because "10" is not a substring of
                ' the list.
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna I_FlagCalcAcc_Rid della tabella 760_155", value.ToString))
                Else
                    Me.SetField(Of Short)(Me(Me.dt760_155.I_FlagCalcAcc_RidColumn), value, Me.dt760_155.I_FlagCalcAcc_RidColumn.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last Long pair of the row class. The read-write form stores through
        ''' SetField(Of Long).
        ''' </summary>
        Public Property I_ImpAcconto_Rid() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.I_ImpAcconto_RidColumn), Me.dt760_155.I_ImpAcconto_RidColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_155.I_ImpAcconto_RidColumn), value, Me.dt760_155.I_ImpAcconto_RidColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The read-only overload of I_ImpAcconto_Rid forwards the caller's flag to GetFieldlong
        ''' for the same column.
        ''' </summary>
        Public ReadOnly Property I_ImpAcconto_Rid(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.I_ImpAcconto_RidColumn), Me.dt760_155.I_ImpAcconto_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
