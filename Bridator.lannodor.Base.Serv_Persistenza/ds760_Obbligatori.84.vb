' Exposes the columns of table 760_032 as typed properties on the dataset's row class, so callers
' read and write cells by property instead of by column lookup. Each getter takes the cell through
' the row indexer with the dt760_032 column object and passes it, with the column name, to
' GetFieldShort or GetFieldDec from the base row. Each setter hands the current cell, the new
' value and the column name to SetField. The three Short code columns first check the value
' against a fixed list and show a message box instead of writing when the check fails. Each
' Decimal column also has a read-only overload that forwards a caller-chosen flag, where the plain
' getter always passes False.
Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_032Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' This is a Short code column whose setter accepts only 0 through 6. Reading performs no
        ''' list check; only assignments go through it.
        ''' </summary>
        Public Property CrTaxEtiUtiDimFlag() As Short

            Get
                ' The cell content and the column's name both go to GetFieldShort, which produces
                ' the Short result.
                Return GetFieldShort(Me(Me.dt760_032.CrTaxEtiUtiDimFlagColumn), dt760_032.CrTaxEtiUtiDimFlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' This is a substring test on the text of the value, not a list lookup. It is
                ' exact only while every allowed code is a single digit. For example, 12 is
                ' rejected because "12" never appears between separators, and -1 is rejected
                ' because of bridator sign. If a two-digit code such as 12 were listed, then 1 and 2
                ' would also pass even if they were not listed.
                If Not "0|1|2|3|4|5|6".Contains(value.ToString) Then
                    ' When a value is rejected, the message box is the only outcome. No exception
                    ' is raised, SetField is not reached, the setter returns normally, and the
                    ' column keeps what it held.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CrTaxEtiUtiDimFlag della tabella 760_032", value.ToString))
                Else
                    ' SetField receives the current cell content, the new value and the column
                    ' name. The write happens only on this branch, after the list check has
                    ' passed.
                    SetField(Me(Me.dt760_032.CrTaxEtiUtiDimFlagColumn), value, dt760_032.CrTaxEtiUtiDimFlagColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' This is a Short code column limited to 0, 1 or 2 by the same text test as
        ''' CrTaxEtiUtiDimFlag.
        ''' </summary>
        Public Property RipTributi() As Short

            Get
                Return GetFieldShort(Me(Me.dt760_032.RipTributiColumn), dt760_032.RipTributiColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' For example, assigning 3 gives "3", which does not occur in "0|1|2", so the
                ' message branch runs. Assigning 2 gives "2", which is found, so SetField stores
                ' it.
                If Not "0|1|2".Contains(value.ToString) Then
                    ' The message names the rejected value, the column and table 760_032, so the
                    ' dialog shows which combo refused it.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RipTributi della tabella 760_032", value.ToString))
                Else
                    SetField(Me(Me.dt760_032.RipTributiColumn), value, dt760_032.RipTributiColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' This Decimal column has no range check in its setter. Any Decimal, including zero and
        ''' negatives, goes straight to SetField.
        ''' </summary>
        Public Property TotCreF24() As Decimal

            Get
                ' The parameterless getter always passes False as the third GetFieldDec argument,
                ' so TotCreF24 reads the same as TotCreF24(False).
                Return GetFieldDec(Me(Me.dt760_032.TotCreF24Column), dt760_032.TotCreF24Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_032.TotCreF24Column), value, dt760_032.TotCreF24Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload differs from the plain getter only by forwarding bolNegative to
        ''' GetFieldDec. It has no setter, so writes still go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property TotCreF24(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotCreF24Column), dt760_032.TotCreF24Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This follows the same accessor pattern as TotCreF24: an unchecked setter, a getter fixed
        ''' to False, and a bolNegative overload below.
        ''' </summary>
        Public Property TotCreIrap() As Decimal

            Get
                Return GetFieldDec(Me(Me.dt760_032.TotCreIrapColumn), dt760_032.TotCreIrapColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_032.TotCreIrapColumn), value, dt760_032.TotCreIrapColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Calling TotCreIrap(False) gives the same result as reading TotCreIrap without an
        ''' argument.
        ''' </summary>
        Public ReadOnly Property TotCreIrap(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotCreIrapColumn), dt760_032.TotCreIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is another unchecked Decimal column. Its getter pair follows the same split used by
        ''' every Decimal property in this class: False is fixed in the plain getter, and the
        ''' caller's argument is used in the overload.
        ''' </summary>
        Public Property TotCreCNM() As Decimal

            Get
                Return GetFieldDec(Me(Me.dt760_032.TotCreCNMColumn), dt760_032.TotCreCNMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_032.TotCreCNMColumn), value, dt760_032.TotCreCNMColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotCreCNM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotCreCNMColumn), dt760_032.TotCreCNMColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotCreComp() As Decimal

            Get
                Return GetFieldDec(Me(Me.dt760_032.TotCreCompColumn), dt760_032.TotCreCompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_032.TotCreCompColumn), value, dt760_032.TotCreCompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotCreComp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotCreCompColumn), dt760_032.TotCreCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The three ImpSosRid columns that follow share one shape. Their setters store any Decimal
        ''' without validation, and each has a flag-forwarding read-only twin.
        ''' </summary>
        Public Property ImpSosRidEsPrec() As Decimal

            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSosRidEsPrecColumn), dt760_032.ImpSosRidEsPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_032.ImpSosRidEsPrecColumn), value, dt760_032.ImpSosRidEsPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSosRidEsPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSosRidEsPrecColumn), dt760_032.ImpSosRidEsPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSosRidEsCorr() As Decimal

            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSosRidEsCorrColumn), dt760_032.ImpSosRidEsCorrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_032.ImpSosRidEsCorrColumn), value, dt760_032.ImpSosRidEsCorrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSosRidEsCorr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSosRidEsCorrColumn), dt760_032.ImpSosRidEsCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSosRidRate() As Decimal

            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSosRidRateColumn), dt760_032.ImpSosRidRateColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_032.ImpSosRidRateColumn), value, dt760_032.ImpSosRidRateColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSosRidRate(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSosRidRateColumn), dt760_032.ImpSosRidRateColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is a two-value code column: only 0 and 1 pass, checked against the text "0|1".
        ''' </summary>
        Public Property UtiDich() As Short

            Get
                Return GetFieldShort(Me(Me.dt760_032.UtiDichColumn), dt760_032.UtiDichColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' For example, assigning 1 gives "1", which is found in "0|1", so it is stored.
                ' Assigning 5 gives "5", which is not found, so only the message appears and the
                ' cell is left as it was.
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna UtiDich della tabella 760_032", value.ToString))
                Else
                    SetField(Me(Me.dt760_032.UtiDichColumn), value, dt760_032.UtiDichColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' From here to the end of the row class, the Decimal columns carry no setter validation,
        ''' unlike the three Short code columns.
        ''' </summary>
        Public Property SalIrpeg() As Decimal

            Get
                Return GetFieldDec(Me(Me.dt760_032.SalIrpegColumn), dt760_032.SalIrpegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_032.SalIrpegColumn), value, dt760_032.SalIrpegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SalIrpeg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.SalIrpegColumn), dt760_032.SalIrpegColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SalIrap() As Decimal

            Get
                Return GetFieldDec(Me(Me.dt760_032.SalIrapColumn), dt760_032.SalIrapColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_032.SalIrapColumn), value, dt760_032.SalIrapColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SalIrap(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.SalIrapColumn), dt760_032.SalIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Ac1Irpeg and Ac1Irap below repeat the unchecked pair. The plain getter passes False, and
        ''' the overload passes the caller's flag.
        ''' </summary>
        Public Property Ac1Irpeg() As Decimal

            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac1IrpegColumn), dt760_032.Ac1IrpegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_032.Ac1IrpegColumn), value, dt760_032.Ac1IrpegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac1Irpeg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac1IrpegColumn), dt760_032.Ac1IrpegColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Ac1Irap() As Decimal

            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac1IrapColumn), dt760_032.Ac1IrapColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_032.Ac1IrapColumn), value, dt760_032.Ac1IrapColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac1Irap(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac1IrapColumn), dt760_032.Ac1IrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ImpSosAgr stores whatever Decimal is assigned. A caller who needs a flag other than
        ''' False must use the overload, since the plain getter cannot take one.
        ''' </summary>
        Public Property ImpSosAgr() As Decimal

            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSosAgrColumn), dt760_032.ImpSosAgrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_032.ImpSosAgrColumn), value, dt760_032.ImpSosAgrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSosAgr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSosAgrColumn), dt760_032.ImpSosAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' EccVersTS and EccAgrRU follow the same pattern. Both their getters read their own column
        ''' through GetFieldDec, and their setters go through SetField with no check.
        ''' </summary>
        Public Property EccVersTS() As Decimal

            Get
                Return GetFieldDec(Me(Me.dt760_032.EccVersTSColumn), dt760_032.EccVersTSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_032.EccVersTSColumn), value, dt760_032.EccVersTSColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccVersTS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.EccVersTSColumn), dt760_032.EccVersTSColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property EccAgrRU() As Decimal

            Get
                Return GetFieldDec(Me(Me.dt760_032.EccAgrRUColumn), dt760_032.EccAgrRUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_032.EccAgrRUColumn), value, dt760_032.EccAgrRUColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccAgrRU(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.EccAgrRUColumn), dt760_032.EccAgrRUColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSosQ8() As Decimal

            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSosQ8Column), dt760_032.ImpSosQ8Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_032.ImpSosQ8Column), value, dt760_032.ImpSosQ8Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the last flag-forwarding overload. Like the others, it reads the same cell as
        ''' the property above it and differs only in the third GetFieldDec argument.
        ''' </summary>
        Public ReadOnly Property ImpSosQ8(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSosQ8Column), dt760_032.ImpSosQ8Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
