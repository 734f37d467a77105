Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_032
    Inherits DataSetBase

    Partial Public Class _760_032Row
        Inherits DataRowBase
        ''' <summary>
        ''' Each column from here on gets two members with the same name, told apart by their
        ''' parameters: a read/write property with no arguments, and a read-only one taking the
        ''' flag. A call such as row.ImpSos22_Q19_2 binds to the first and row.ImpSos22_Q19_2(True)
        ''' to the second.
        ''' </summary>
        Public Property ImpSos22_Q19_2() As Decimal
            Get
                ' The parameterless getter always passes False. Reading through it gives the same
                ' result as calling the flagged form with False, and code that needs the other
                ' behaviour must use the overload below.
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q19_2Column), dt760_032.ImpSos22_Q19_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The column name is read from the column object instead of being written as a
                ' literal. Renaming the column in the table definition therefore keeps the name
                ' passed here in step with the column actually written.
                SetField(Of Decimal)(Me(dt760_032.ImpSos22_Q19_2Column), value, dt760_032.ImpSos22_Q19_2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Because this overload is ReadOnly it cannot be the target of an assignment, so
        ''' ImpSos22_Q19_2(True) = x does not compile and every write to this column goes through
        ''' the parameterless property above.
        ''' </summary>
        Public ReadOnly Property ImpSos22_Q19_2(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag reaches GetFieldDec unchanged. This row applies no sign rule of its
                ' own, so whatever True does to the returned Decimal is decided entirely in the
                ' base class.
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q19_2Column), dt760_032.ImpSos22_Q19_2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Q24_2 pair repeats the Q19_2 shape line for line. Only the dt760_032 column object
        ''' differs, and that one object supplies both the cell and the name passed to the base
        ''' helpers.
        ''' </summary>
        Public Property ImpSos22_Q24_2() As Decimal
            Get
                ' Me(column) uses the row's default indexer with a DataColumn. The cell is found
                ' by the column object rather than by a name string or an ordinal, so it does not
                ' depend on the column's position in the table.
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q24_2Column), dt760_032.ImpSos22_Q24_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The explicit Of Decimal fixes the helper's type argument. With Option Strict
                ' Off, a Double or Integer assigned to the property is converted to Decimal before
                ' this call and keeps its fraction, so 12.35 arrives as 12.35 and is not rounded
                ' the way the Int64 amounts of this row would round it.
                SetField(Of Decimal)(Me(dt760_032.ImpSos22_Q24_2Column), value, dt760_032.ImpSos22_Q24_2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' In this file each flagged getter differs from its plain twin only by forwarding
        ''' bolNegative in place of False. A caller passing False therefore gets exactly what the
        ''' plain getter returns.
        ''' </summary>
        Public ReadOnly Property ImpSos22_Q24_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q24_2Column), dt760_032.ImpSos22_Q24_2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each pair names its column six times: twice in the plain getter, twice in the setter and
        ''' twice in the flagged getter. When copying a pair for a new column, replace all six
        ''' references.
        ''' </summary>
        Public Property ImpSos22_Q52_2() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q52_2Column), dt760_032.ImpSos22_Q52_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' If a copied pair kept another column's reference here, this value would be
                ' written to the wrong cell while a different name was passed to SetField. The
                ' compiler would not catch this, because both references are valid members of
                ' dt760_032.
                SetField(Of Decimal)(Me(dt760_032.ImpSos22_Q52_2Column), value, dt760_032.ImpSos22_Q52_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos22_Q52_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q52_2Column), dt760_032.ImpSos22_Q52_2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' RQ58_3 and RQ58_2 are separate columns with their own accessors. Setting one leaves the
        ''' other unchanged, and the same holds for the RQ60 and RQ61 pairs below.
        ''' </summary>
        Public Property ImpSos22_RQ58_3() As Decimal
            Get
                ' The getter reads only the _3 column. No code in this row falls back to RQ58_2 or
                ' otherwise consults it.
                Return GetFieldDec(Me(dt760_032.ImpSos22_RQ58_3Column), dt760_032.ImpSos22_RQ58_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Only this cell is passed to SetField. When both _3 and _2 need new values, each
                ' must be set on its own, and the order does not matter because neither setter
                ' reads the other.
                SetField(Of Decimal)(Me(dt760_032.ImpSos22_RQ58_3Column), value, dt760_032.ImpSos22_RQ58_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos22_RQ58_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_RQ58_3Column), dt760_032.ImpSos22_RQ58_3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' RQ58_2 is declared after RQ58_3, against numeric order. Declaration order has no effect
        ''' on which member a call binds to, so only the suffix in the name selects the column.
        ''' </summary>
        Public Property ImpSos22_RQ58_2() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_RQ58_2Column), dt760_032.ImpSos22_RQ58_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt760_032.ImpSos22_RQ58_2Column), value, dt760_032.ImpSos22_RQ58_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos22_RQ58_2(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Both overloads read the same cell. Any difference between RQ58_2 and
                ' RQ58_2(True) therefore comes only from how GetFieldDec uses the flag, never from
                ' a second column.
                Return GetFieldDec(Me(dt760_032.ImpSos22_RQ58_2Column), dt760_032.ImpSos22_RQ58_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSos22_RQ60_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_RQ60_3Column), dt760_032.ImpSos22_RQ60_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The value goes to SetField exactly as given, with no rounding or scaling in this
                ' row, so a value such as 10.125 reaches the base helper unchanged.
                SetField(Of Decimal)(Me(dt760_032.ImpSos22_RQ60_3Column), value, dt760_032.ImpSos22_RQ60_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos22_RQ60_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_RQ60_3Column), dt760_032.ImpSos22_RQ60_3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSos22_RQ60_2() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_RQ60_2Column), dt760_032.ImpSos22_RQ60_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The first argument is the cell's current content, so SetField receives the old
                ' value alongside the new one. This row never checks whether the value actually
                ' changed.
                SetField(Of Decimal)(Me(dt760_032.ImpSos22_RQ60_2Column), value, dt760_032.ImpSos22_RQ60_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos22_RQ60_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_RQ60_2Column), dt760_032.ImpSos22_RQ60_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSos22_RQ61_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_RQ61_3Column), dt760_032.ImpSos22_RQ61_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt760_032.ImpSos22_RQ61_3Column), value, dt760_032.ImpSos22_RQ61_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos22_RQ61_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_RQ61_3Column), dt760_032.ImpSos22_RQ61_3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSos22_RQ61_2() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_RQ61_2Column), dt760_032.ImpSos22_RQ61_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt760_032.ImpSos22_RQ61_2Column), value, dt760_032.ImpSos22_RQ61_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos22_RQ61_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_RQ61_2Column), dt760_032.ImpSos22_RQ61_2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The _Sup and _Inf variants of Q92_2 map to two distinct columns. A value stored through
        ''' one is not visible through the other.
        ''' </summary>
        Public Property ImpSos22_Q92_2_Sup() As Decimal
            Get
                ' Nothing here compares _Sup with _Inf. Keeping the two values consistent with
                ' each other is left to the caller.
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q92_2_SupColumn), dt760_032.ImpSos22_Q92_2_SupColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt760_032.ImpSos22_Q92_2_SupColumn), value, dt760_032.ImpSos22_Q92_2_SupColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos22_Q92_2_Sup(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q92_2_SupColumn), dt760_032.ImpSos22_Q92_2_SupColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSos22_Q92_2_Inf() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q92_2_InfColumn), dt760_032.ImpSos22_Q92_2_InfColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt760_032.ImpSos22_Q92_2_InfColumn), value, dt760_032.ImpSos22_Q92_2_InfColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos22_Q92_2_Inf(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q92_2_InfColumn), dt760_032.ImpSos22_Q92_2_InfColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSos22_Q100_2() As Decimal
            Get
                ' Q100_2 returns to the plain Q-numbered shape after the _Sup/_Inf pair, with the
                ' same False default and the same lookup by column object.
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q100_2Column), dt760_032.ImpSos22_Q100_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt760_032.ImpSos22_Q100_2Column), value, dt760_032.ImpSos22_Q100_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos22_Q100_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q100_2Column), dt760_032.ImpSos22_Q100_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSos22_Q110_2() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q110_2Column), dt760_032.ImpSos22_Q110_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Every Int64 value fits in Decimal without loss. An Int64 amount from this row,
                ' such as I_Ecc, assigned here therefore arrives exact, for example
                ' 9223372036854775807 stays 9223372036854775807.
                SetField(Of Decimal)(Me(dt760_032.ImpSos22_Q110_2Column), value, dt760_032.ImpSos22_Q110_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos22_Q110_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q110_2Column), dt760_032.ImpSos22_Q110_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSos22_MII_2_Nov() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_MII_2_NovColumn), dt760_032.ImpSos22_MII_2_NovColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt760_032.ImpSos22_MII_2_NovColumn), value, dt760_032.ImpSos22_MII_2_NovColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos22_MII_2_Nov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_MII_2_NovColumn), dt760_032.ImpSos22_MII_2_NovColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This and the two TR3 totals below follow the same get/set pattern as the ImpSos22
        ''' columns, with the same field reference and the same False default in the plain getter.
        ''' </summary>
        Public Property RT105IIRata_22_Nov() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.RT105IIRata_22_NovColumn), dt760_032.RT105IIRata_22_NovColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt760_032.RT105IIRata_22_NovColumn), value, dt760_032.RT105IIRata_22_NovColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RT105IIRata_22_Nov(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Because the flag is an ordinary Boolean argument, a variable can be passed in
                ' place of a literal. The overload is chosen at compile time, while the value of
                ' the flag can come from runtime state.
                Return GetFieldDec(Me(dt760_032.RT105IIRata_22_NovColumn), dt760_032.RT105IIRata_22_NovColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR3IIRataTot_22() As Decimal
            Get
                ' Although the name suggests a total, this getter only reads the stored cell. It
                ' adds up no ImpSos22 columns, so the value is whatever was last set or loaded.
                Return GetFieldDec(Me(dt760_032.TR3IIRataTot_22Column), dt760_032.TR3IIRataTot_22Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt760_032.TR3IIRataTot_22Column), value, dt760_032.TR3IIRataTot_22Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IIRataTot_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IIRataTot_22Column), dt760_032.TR3IIRataTot_22Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This member is distinct from TR3IIRataTot_22 above and maps to bridator own column. Changing
        ''' one total does not change the other.
        ''' </summary>
        Public Property TR3IIRataTot_Com_22() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IIRataTot_Com_22Column), dt760_032.TR3IIRataTot_Com_22Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt760_032.TR3IIRataTot_Com_22Column), value, dt760_032.TR3IIRataTot_Com_22Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IIRataTot_Com_22(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This getter reads the same TR3IIRataTot_Com_22 cell as the plain property. The
                ' only variation comes from the bolNegative value passed on to GetFieldDec.
                Return GetFieldDec(Me(dt760_032.TR3IIRataTot_Com_22Column), dt760_032.TR3IIRataTot_Com_22Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
