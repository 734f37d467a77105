' Gives typed access to the cells of one row of the table exposed as dt760_093, inside the
' ds760_093 data set. Each column gets a read/write property and a read-only overload that takes a
' Boolean flag. The getters hand the cell value and the column name to a base-class helper:
' GetFieldDec for the RivInt amounts and GetFieldlong for the whole-number ones. The setters pass
' the new value to SetField. The row keeps no state of its own, so both overloads of a name read
' the same cell. Indexing the row with Me(column) requires that the column belong to this row's
' table.
Imports Bridator.Framework.Base

Partial Public Class ds760_093
    Inherits Serv_DefBase.DataSetBase


    Partial Public Class _760_093Row
        Inherits Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This accessor is read-only, so IRAP cannot be written through it. The flag goes
        ''' unchanged as the third argument of GetFieldlong. IRAP is read as a Long, like the Cre
        ''' fields below and unlike the Decimal RivInt fields that follow.
        ''' </summary>
        Public ReadOnly Property IRAP(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.IRAPColumn), dt760_093.IRAPColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RivIntCod09 and the three RivInt properties after it use GetFieldDec and SetField with
        ''' Decimal, so fractional amounts are kept. The fields from CreRiv on go through
        ''' GetFieldlong instead.
        ''' </summary>
        Public Property RivIntCod09() As Decimal
            Get
                Return GetFieldDec(Me(dt760_093.RivIntCod09Column), dt760_093.RivIntCod09Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                ' The write itself happens in the base helper, which receives the current cell,
                ' the new value and the column name. This property adds no logic of its own.
                SetField(Me(dt760_093.RivIntCod09Column), Value, dt760_093.RivIntCod09Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB chooses the overload by the argument list. Writing row.RivIntCod09 uses the
        ''' read/write form, and row.RivIntCod09(True) uses this read-only one. Both read
        ''' RivIntCod09Column, so they differ only in the flag given to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property RivIntCod09(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_093.RivIntCod09Column), dt760_093.RivIntCod09Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RivIntCod50() As Decimal
            Get
                ' The column object supplies both the cell, through Me(...), and its ColumnName.
                ' If the column passed in is changed, both must still come from the same column.
                Return GetFieldDec(Me(dt760_093.RivIntCod50Column), dt760_093.RivIntCod50Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_093.RivIntCod50Column), Value, dt760_093.RivIntCod50Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RivIntCod50(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_093.RivIntCod50Column), dt760_093.RivIntCod50Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RivIntCodVS follows the same pattern. The getter, the setter and the flagged getter must
        ''' all name RivIntCodVSColumn, or writes would land in a cell the getter never reads.
        ''' </summary>
        Public Property RivIntCodVS() As Decimal
            Get
                Return GetFieldDec(Me(dt760_093.RivIntCodVSColumn), dt760_093.RivIntCodVSColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_093.RivIntCodVSColumn), Value, dt760_093.RivIntCodVSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RivIntCodVS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_093.RivIntCodVSColumn), dt760_093.RivIntCodVSColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RivIntCodTS() As Decimal
            Get
                Return GetFieldDec(Me(dt760_093.RivIntCodTSColumn), dt760_093.RivIntCodTSColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_093.RivIntCodTSColumn), Value, dt760_093.RivIntCodTSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the flagged form for RivIntCodTS, the last Decimal field. Whatever GetFieldDec
        ''' does with the flag decides how this value differs from the parameterless read.
        ''' </summary>
        Public ReadOnly Property RivIntCodTS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_093.RivIntCodTSColumn), dt760_093.RivIntCodTSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From here on the fields are whole-number amounts read with GetFieldlong. Changing one to
        ''' Decimal means changing bridator getter, setter and flagged overload together so all three
        ''' agree on the type.
        ''' </summary>
        Public Property CreRiv() As Long
            Get
                Return GetFieldlong(Me(dt760_093.CreRivColumn), dt760_093.CreRivColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.CreRivColumn), Value, dt760_093.CreRivColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Both CreRiv overloads read CreRivColumn, so a value stored through the setter is what
        ''' this flagged read starts from before GetFieldlong applies the flag.
        ''' </summary>
        Public ReadOnly Property CreRiv(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.CreRivColumn), dt760_093.CreRivColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreImpRes() As Long
            Get
                Return GetFieldlong(Me(dt760_093.CreImpResColumn), dt760_093.CreImpResColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.CreImpResColumn), Value, dt760_093.CreImpResColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreImpRes(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.CreImpResColumn), dt760_093.CreImpResColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CreImpF24 is a separate column from CreImpRes. Setting one leaves the other as it was.
        ''' </summary>
        Public Property CreImpF24() As Long
            Get
                Return GetFieldlong(Me(dt760_093.CreImpF24Column), dt760_093.CreImpF24Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.CreImpF24Column), Value, dt760_093.CreImpF24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreImpF24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.CreImpF24Column), dt760_093.CreImpF24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SezI_TotDiCuiIres holds its own cell. Nothing in this row computes it from the Cre
        ''' fields, so it changes only when assigned directly.
        ''' </summary>
        Public Property SezI_TotDiCuiIres() As Long
            Get
                Return GetFieldlong(Me(dt760_093.SezI_TotDiCuiIresColumn), dt760_093.SezI_TotDiCuiIresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.SezI_TotDiCuiIresColumn), Value, dt760_093.SezI_TotDiCuiIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SezI_TotDiCuiIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.SezI_TotDiCuiIresColumn), dt760_093.SezI_TotDiCuiIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Comp2L, Comp3L and CompL3 properties come in matching sets for CreUti and CreImpRes.
        ''' Each one is bound to its own column.
        ''' </summary>
        Public Property CreUtiComp2L() As Long
            Get
                Return GetFieldlong(Me(dt760_093.CreUtiComp2LColumn), dt760_093.CreUtiComp2LColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.CreUtiComp2LColumn), Value, dt760_093.CreUtiComp2LColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreUtiComp2L(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.CreUtiComp2LColumn), dt760_093.CreUtiComp2LColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreUtiComp3L() As Long
            Get
                Return GetFieldlong(Me(dt760_093.CreUtiComp3LColumn), dt760_093.CreUtiComp3LColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.CreUtiComp3LColumn), Value, dt760_093.CreUtiComp3LColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreUtiComp3L(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.CreUtiComp3LColumn), dt760_093.CreUtiComp3LColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CreUtiCompL3 is not CreUtiComp3L. The names differ only in the order of 3 and L, and
        ''' each one points at its own column. When editing either, check the column reference in
        ''' all three accessors.
        ''' </summary>
        Public Property CreUtiCompL3() As Long
            Get
                Return GetFieldlong(Me(dt760_093.CreUtiCompL3Column), dt760_093.CreUtiCompL3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.CreUtiCompL3Column), Value, dt760_093.CreUtiCompL3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreUtiCompL3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.CreUtiCompL3Column), dt760_093.CreUtiCompL3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CreImpResComp2L parallels CreUtiComp2L but stores a separate column. Writing one does
        ''' not affect the other.
        ''' </summary>
        Public Property CreImpResComp2L() As Long
            Get
                Return GetFieldlong(Me(dt760_093.CreImpResComp2LColumn), dt760_093.CreImpResComp2LColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.CreImpResComp2LColumn), Value, dt760_093.CreImpResComp2LColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreImpResComp2L(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.CreImpResComp2LColumn), dt760_093.CreImpResComp2LColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreImpResComp3L() As Long
            Get
                Return GetFieldlong(Me(dt760_093.CreImpResComp3LColumn), dt760_093.CreImpResComp3LColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.CreImpResComp3LColumn), Value, dt760_093.CreImpResComp3LColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreImpResComp3L(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.CreImpResComp3LColumn), dt760_093.CreImpResComp3LColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CreImpResCompL3 and CreImpResComp3L also differ only in the order of 3 and L. Keep each
        ''' bound to the column whose name matches it exactly.
        ''' </summary>
        Public Property CreImpResCompL3() As Long
            Get
                Return GetFieldlong(Me(dt760_093.CreImpResCompL3Column), dt760_093.CreImpResCompL3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.CreImpResCompL3Column), Value, dt760_093.CreImpResCompL3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreImpResCompL3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.CreImpResCompL3Column), dt760_093.CreImpResCompL3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RU64850 is a whole-number amount stored like the others. Its numeric name is used as it
        ''' stands in both the property and the column.
        ''' </summary>
        Public Property RU64850() As Long
            Get
                Return GetFieldlong(Me(dt760_093.RU64850Column), dt760_093.RU64850Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.RU64850Column), Value, dt760_093.RU64850Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RU64850(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.RU64850Column), dt760_093.RU64850Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CreImpResComp reads and writes bridator own column. Nothing in this row derives it from the
        ''' 2L, 3L or L3 fields, so updating those leaves this value unchanged.
        ''' </summary>
        Public Property CreImpResComp() As Long
            Get
                Return GetFieldlong(Me(dt760_093.CreImpResCompColumn), dt760_093.CreImpResCompColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.CreImpResCompColumn), Value, dt760_093.CreImpResCompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read of CreImpResComp goes through the same GetFieldlong path as every other
        ''' Long field. It returns only this column's cell and sums nothing.
        ''' </summary>
        Public ReadOnly Property CreImpResComp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.CreImpResCompColumn), dt760_093.CreImpResCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U21_c1, U22_c2 and U23_c2 are separate Long columns. U22_c2 and U23_c2 share the c2
        ''' suffix but read and write different cells.
        ''' </summary>
        Public Property U21_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U21_c1Column), dt760_093.U21_c1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.U21_c1Column), Value, dt760_093.U21_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U21_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U21_c1Column), dt760_093.U21_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U22_c2() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U22_c2Column), dt760_093.U22_c2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.U22_c2Column), Value, dt760_093.U22_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is forwarded unchanged to GetFieldlong. Any handling of negative values happens
        ''' there, not in this row.
        ''' </summary>
        Public ReadOnly Property U22_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U22_c2Column), dt760_093.U22_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter and setter of U23_c2 both target U23_c2Column. Changing the column in only
        ''' one of them would make writes and reads use different cells.
        ''' </summary>
        Public Property U23_c2() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U23_c2Column), dt760_093.U23_c2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' This setter passes the value to SetField like every other setter in the row. The
                ' base class performs the write.
                SetField(Me(dt760_093.U23_c2Column), Value, dt760_093.U23_c2Column.ColumnName)
            End Set
        End Property

    End Class

End Class
