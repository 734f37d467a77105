' Exposes each decimal amount of one ds760_032 row as a typed property tied to one column of
' dt760_032. Every read hands GetFieldDec the row's current value for that column and the column's
' name. Every write hands SetField the current value, the new decimal and the same name, so the
' base row class handles the conversion and storage in both directions. Every amount except the
' last comes as a pair: a read-write property and a read-only overload that forwards bolNegative
' as a third argument to GetFieldDec. The properties keep no state of their own, so they can be
' read or set in any order.
Partial Public Class ds760_032
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The column object and its name both come from dt760_032.ImpSos21_Q09_3Column, in the
        ''' getter and in the setter. If one argument is edited and the other is not, the value and
        ''' the name handed to the base class would describe different columns.
        ''' </summary>
        Public Property ImpSos21_Q09_3() As Decimal
            Get
                ' Me(column) fetches the raw field stored in this row, and turning it into a
                ' Decimal is left entirely to GetFieldDec.
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q09_3Column), dt760_032.ImpSos21_Q09_3Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                ' The row is indexed before the call, so SetField receives the field's current
                ' value as its first argument, then the new amount, then the column name, the same
                ' order every setter in this class uses.
                SetField(Me(dt760_032.ImpSos21_Q09_3Column), value, dt760_032.ImpSos21_Q09_3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only the flag differs from the plain getter. The column and bridator name are the same ones
        ''' the plain getter uses. In Visual Basic, ImpSos21_Q09_3 without an argument binds to the
        ''' plain property and ImpSos21_Q09_3(True) binds to this one.
        ''' </summary>
        Public ReadOnly Property ImpSos21_Q09_3(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Nothing is written to the row here, and the flag is passed through unchanged, so
                ' its whole effect on the returned amount is decided inside GetFieldDec.
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q09_3Column), dt760_032.ImpSos21_Q09_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos21_Q14_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q14_3Column), dt760_032.ImpSos21_Q14_3Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.ImpSos21_Q14_3Column), value, dt760_032.ImpSos21_Q14_3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is ReadOnly, an assignment such as ImpSos21_Q14_3(True) = x does
        ''' not compile. Writes must go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property ImpSos21_Q14_3(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Whether ImpSos21_Q14_3(False) returns the same amount as ImpSos21_Q14_3 depends
                ' on how GetFieldDec treats its two-argument and three-argument calls, not on
                ' anything in this class.
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q14_3Column), dt760_032.ImpSos21_Q14_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos21_Q19_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q19_3Column), dt760_032.ImpSos21_Q19_3Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.ImpSos21_Q19_3Column), value, dt760_032.ImpSos21_Q19_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSos21_Q19_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q19_3Column), dt760_032.ImpSos21_Q19_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This amount has bridator own column, separate from ImpSos21_Q19_3, so setting one never
        ''' changes the other.
        ''' </summary>
        Public Property ImpSos21_Q19_3Ires() As Decimal
            Get
                ' Both arguments reference ImpSos21_Q19_3IresColumn and not ImpSos21_Q19_3Column.
                ' Mixing the two references in either argument would read one amount under the
                ' other's name.
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q19_3IresColumn), dt760_032.ImpSos21_Q19_3IresColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.ImpSos21_Q19_3IresColumn), value, dt760_032.ImpSos21_Q19_3IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSos21_Q19_3Ires(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Uses the same flag pass-through as the other overloads, applied to the Ires
                ' column only.
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q19_3IresColumn), dt760_032.ImpSos21_Q19_3IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos21_Q24_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q24_3Column), dt760_032.ImpSos21_Q24_3Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.ImpSos21_Q24_3Column), value, dt760_032.ImpSos21_Q24_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSos21_Q24_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q24_3Column), dt760_032.ImpSos21_Q24_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos21_Q52_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q52_3Column), dt760_032.ImpSos21_Q52_3Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                ' No range or sign check happens in this accessor, so any Decimal, negative
                ' included, goes straight to SetField.
                SetField(Me(dt760_032.ImpSos21_Q52_3Column), value, dt760_032.ImpSos21_Q52_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSos21_Q52_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q52_3Column), dt760_032.ImpSos21_Q52_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos21_Q58_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q58_3Column), dt760_032.ImpSos21_Q58_3Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.ImpSos21_Q58_3Column), value, dt760_032.ImpSos21_Q58_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSos21_Q58_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q58_3Column), dt760_032.ImpSos21_Q58_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each Get reads the row afresh instead of keeping a copy in the class, so a read after a
        ''' set reflects whatever SetField stored.
        ''' </summary>
        Public Property ImpSos21_Q60_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q60_3Column), dt760_032.ImpSos21_Q60_3Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.ImpSos21_Q60_3Column), value, dt760_032.ImpSos21_Q60_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSos21_Q60_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q60_3Column), dt760_032.ImpSos21_Q60_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos21_Q61_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q61_3Column), dt760_032.ImpSos21_Q61_3Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.ImpSos21_Q61_3Column), value, dt760_032.ImpSos21_Q61_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSos21_Q61_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q61_3Column), dt760_032.ImpSos21_Q61_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpSos21_Q92_3_Sup and ImpSos21_Q92_3_Inf are stored in two separate columns. Each is
        ''' read and written on bridator own.
        ''' </summary>
        Public Property ImpSos21_Q92_3_Sup() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q92_3_SupColumn), dt760_032.ImpSos21_Q92_3_SupColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.ImpSos21_Q92_3_SupColumn), value, dt760_032.ImpSos21_Q92_3_SupColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSos21_Q92_3_Sup(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q92_3_SupColumn), dt760_032.ImpSos21_Q92_3_SupColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos21_Q92_3_Inf() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q92_3_InfColumn), dt760_032.ImpSos21_Q92_3_InfColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.ImpSos21_Q92_3_InfColumn), value, dt760_032.ImpSos21_Q92_3_InfColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSos21_Q92_3_Inf(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Uses the same flag pass-through as the _Sup overload, reading only
                ' ImpSos21_Q92_3_InfColumn.
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q92_3_InfColumn), dt760_032.ImpSos21_Q92_3_InfColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos21_Q102_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q102_3Column), dt760_032.ImpSos21_Q102_3Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.ImpSos21_Q102_3Column), value, dt760_032.ImpSos21_Q102_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSos21_Q102_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q102_3Column), dt760_032.ImpSos21_Q102_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos21_Q103_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q103_3Column), dt760_032.ImpSos21_Q103_3Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.ImpSos21_Q103_3Column), value, dt760_032.ImpSos21_Q103_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSos21_Q103_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q103_3Column), dt760_032.ImpSos21_Q103_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos21_Q110_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q110_3Column), dt760_032.ImpSos21_Q110_3Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.ImpSos21_Q110_3Column), value, dt760_032.ImpSos21_Q110_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSos21_Q110_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_Q110_3Column), dt760_032.ImpSos21_Q110_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _Giu and _Nov amounts sit in two columns of their own, so a caller needing both must
        ''' read or set each property separately, and neither is computed from the other.
        ''' </summary>
        Public Property ImpSos21_MIII_3_Giu() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_MIII_3_GiuColumn), dt760_032.ImpSos21_MIII_3_GiuColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.ImpSos21_MIII_3_GiuColumn), value, dt760_032.ImpSos21_MIII_3_GiuColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSos21_MIII_3_Giu(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_MIII_3_GiuColumn), dt760_032.ImpSos21_MIII_3_GiuColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos21_MIII_3_Nov() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_MIII_3_NovColumn), dt760_032.ImpSos21_MIII_3_NovColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.ImpSos21_MIII_3_NovColumn), value, dt760_032.ImpSos21_MIII_3_NovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSos21_MIII_3_Nov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos21_MIII_3_NovColumn), dt760_032.ImpSos21_MIII_3_NovColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TR3IIIRataTot_21 and TR3IIIRataTot_Com_21 are separate columns. Setting this total
        ''' neither derives nor updates the _Com_ amount, and setting that amount does not change
        ''' this one.
        ''' </summary>
        Public Property TR3IIIRataTot_21() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_21Column), dt760_032.TR3IIIRataTot_21Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.TR3IIIRataTot_21Column), value, dt760_032.TR3IIIRataTot_21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR3IIIRataTot_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_21Column), dt760_032.TR3IIIRataTot_21Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike every other amount declared above, this one has no overload taking bolNegative in
        ''' this class. A call such as TR3IIIRataTot_Com_21(True) therefore has no property here to
        ''' bind to.
        ''' </summary>
        Public Property TR3IIIRataTot_Com_21() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_Com_21Column), dt760_032.TR3IIIRataTot_Com_21Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                ' As with the other setters, the value already stored under
                ' TR3IIIRataTot_Com_21Column is passed first, then the new amount, then the
                ' column's name.
                SetField(Me(dt760_032.TR3IIIRataTot_Com_21Column), value, dt760_032.TR3IIIRataTot_Com_21Column.ColumnName)
            End Set
        End Property
    End Class

End Class
