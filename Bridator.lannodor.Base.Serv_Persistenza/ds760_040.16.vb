' Typed accessors for one data row of the 760_040 table, held inside the ds760_040 dataset class.
' Each getter reads the current cell through the row indexer and passes that value, together with
' the column name, to a helper inherited from DataRowBase: GetFieldString, GetFieldShort or
' GetFieldlong. Each setter hands the new value and the column name to SetField. Only IS35Sez3,
' IS35Sez4 and IS35Sez5 check a value before writing, and they accept only 0 to 5. Every Int64
' column also has a read-only overload that forwards a bolNegative flag to GetFieldlong. The
' properties share no state beyond the row's own cells, so they can be called in any order.
Partial Public Class ds760_040
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_040Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' IS35Cod2 is a text column with no setter check, so any string, including Nothing, goes
        ''' straight to SetField.
        ''' </summary>
        Public Property IS35Cod2() As String
            Get
                ' The getter passes both the cell value, fetched by column object, and the column
                ' name, so the conversion happens inside GetFieldString. The other accessors in
                ' this class use the same value-plus-name pattern.
                Return GetFieldString(Me(dt760_040.IS35Cod2Column), dt760_040.IS35Cod2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_040.IS35Cod2Column), Value, dt760_040.IS35Cod2Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' IS35Sez3, IS35Sez4 and IS35Sez5 are the only columns here whose setters restrict input.
        ''' Their getters read through GetFieldShort with no range check at this level.
        ''' </summary>
        Public Property IS35Sez3() As Int16
            Get
                Return GetFieldShort(Me(dt760_040.IS35Sez3Column), dt760_040.IS35Sez3Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The check is a substring search in the literal, not a list lookup. An Int16
                ' prints only digits and an optional minus sign, and the only digit substrings of
                ' "0|1|2|3|4|5" are single digits, so exactly 0 to 5 pass. For example, 3 gives
                ' "3", which is found. 10 gives "10", which is not found because the bars split
                ' the digits. -1 gives "-1", which is also not found. To allow a two-digit code
                ' such as 12, the literal needs a separate "12" entry, because "1|2" does not
                ' contain it.
                If Not _
                 "0|1|2|3|4|5".Contains(Value.ToString()) Then
                    ' A refused value only shows a modal message box and then returns normally
                    ' without writing. The column keeps bridator previous value, and the caller gets no
                    ' exception or result that reveals the refusal.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna IS35Sez3 della tabella 760_040", Value.ToString()))
                Else
                    ' This line is reached only for 0 to 5, and the Int16 is handed to SetField
                    ' unchanged.
                    SetField(Me(dt760_040.IS35Sez3Column), Value, dt760_040.IS35Sez3Column.ColumnName)
                End If
            End Set
        End Property


        Public Property IS35Cod3() As String
            Get
                Return GetFieldString(Me(dt760_040.IS35Cod3Column), dt760_040.IS35Cod3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_040.IS35Cod3Column), Value, dt760_040.IS35Cod3Column.ColumnName)
            End Set
        End Property


        Public Property IS35Sez4() As Int16
            Get
                Return GetFieldShort(Me(dt760_040.IS35Sez4Column), dt760_040.IS35Sez4Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' This applies the same 0 to 5 substring rule as IS35Sez3; only the column named
                ' in the message differs.
                If Not _
                 "0|1|2|3|4|5".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna IS35Sez4 della tabella 760_040", Value.ToString()))
                Else
                    SetField(Me(dt760_040.IS35Sez4Column), Value, dt760_040.IS35Sez4Column.ColumnName)
                End If
            End Set
        End Property


        Public Property IS35Cod4() As String
            Get
                Return GetFieldString(Me(dt760_040.IS35Cod4Column), dt760_040.IS35Cod4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_040.IS35Cod4Column), Value, dt760_040.IS35Cod4Column.ColumnName)
            End Set
        End Property


        Public Property IS35Sez5() As Int16
            Get
                Return GetFieldShort(Me(dt760_040.IS35Sez5Column), dt760_040.IS35Sez5Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' This is the same 0 to 5 rule again. When another Sez column is added, its
                ' literal, its column object and the column name in the message must be kept in
                ' step by hand.
                If Not _
                 "0|1|2|3|4|5".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna IS35Sez5 della tabella 760_040", Value.ToString()))
                Else
                    SetField(Me(dt760_040.IS35Sez5Column), Value, dt760_040.IS35Sez5Column.ColumnName)
                End If
            End Set
        End Property


        Public Property IS35Cod5() As String
            Get
                Return GetFieldString(Me(dt760_040.IS35Cod5Column), dt760_040.IS35Cod5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_040.IS35Cod5Column), Value, dt760_040.IS35Cod5Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The Int64 columns come in pairs: this read/write property and a read-only overload with
        ''' the same name that takes bolNegative. The plain getter is that overload with the flag
        ''' fixed to False, so IS38Tot and IS38Tot(False) return the same value.
        ''' </summary>
        Public Property IS38Tot() As Int64
            Get
                ' False is the default flag. How the flag changes the result is decided inside
                ' GetFieldlong, not here.
                Return GetFieldlong(Me(dt760_040.IS38TotColumn), dt760_040.IS38TotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Writes take no flag and no validation, so any Int64, including a negative one,
                ' goes to SetField. The flag affects reads only.
                SetField(Me(dt760_040.IS38TotColumn), Value, dt760_040.IS38TotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload differs from the read/write property only by its parameter list. It has no
        ''' setter, so every write goes through the parameterless property.
        ''' </summary>
        Public ReadOnly Property IS38Tot(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_040.IS38TotColumn), dt760_040.IS38TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' QuotaGeieIS and UltDedGEIEIS differ in letter case but bind separate column objects, so
        ''' changing one leaves the other untouched.
        ''' </summary>
        Public Property QuotaGeieIS() As Int64
            Get
                Return GetFieldlong(Me(dt760_040.QuotaGeieISColumn), dt760_040.QuotaGeieISColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_040.QuotaGeieISColumn), Value, dt760_040.QuotaGeieISColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuotaGeieIS(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_040.QuotaGeieISColumn), dt760_040.QuotaGeieISColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property UltDedGEIEIS() As Int64
            Get
                Return GetFieldlong(Me(dt760_040.UltDedGEIEISColumn), dt760_040.UltDedGEIEISColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_040.UltDedGEIEISColumn), Value, dt760_040.UltDedGEIEISColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UltDedGEIEIS(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_040.UltDedGEIEISColumn), dt760_040.UltDedGEIEISColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotAgAccZFU and TotAgevZFU are separate columns. Nothing here derives one from the other
        ''' or from any other column, so any consistency between these totals is up to callers.
        ''' </summary>
        Public Property TotAgAccZFU() As Int64
            Get
                Return GetFieldlong(Me(dt760_040.TotAgAccZFUColumn), dt760_040.TotAgAccZFUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_040.TotAgAccZFUColumn), Value, dt760_040.TotAgAccZFUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotAgAccZFU(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_040.TotAgAccZFUColumn), dt760_040.TotAgAccZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotAgevZFU() As Int64
            Get
                Return GetFieldlong(Me(dt760_040.TotAgevZFUColumn), dt760_040.TotAgevZFUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_040.TotAgevZFUColumn), Value, dt760_040.TotAgevZFUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotAgevZFU(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_040.TotAgevZFUColumn), dt760_040.TotAgevZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreAceIV() As Int64
            Get
                Return GetFieldlong(Me(dt760_040.CreAceIVColumn), dt760_040.CreAceIVColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_040.CreAceIVColumn), Value, dt760_040.CreAceIVColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The caller's flag is forwarded unchanged, so CreAceIV(False) equals the parameterless
        ''' getter.
        ''' </summary>
        Public ReadOnly Property CreAceIV(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_040.CreAceIVColumn), dt760_040.CreAceIVColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreAceIII() As Int64
            Get
                Return GetFieldlong(Me(dt760_040.CreAceIIIColumn), dt760_040.CreAceIIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_040.CreAceIIIColumn), Value, dt760_040.CreAceIIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreAceIII(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_040.CreAceIIIColumn), dt760_040.CreAceIIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreAceII() As Int64
            Get
                Return GetFieldlong(Me(dt760_040.CreAceIIColumn), dt760_040.CreAceIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_040.CreAceIIColumn), Value, dt760_040.CreAceIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreAceII(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_040.CreAceIIColumn), dt760_040.CreAceIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreAceI() As Int64
            Get
                Return GetFieldlong(Me(dt760_040.CreAceIColumn), dt760_040.CreAceIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_040.CreAceIColumn), Value, dt760_040.CreAceIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreAceI(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_040.CreAceIColumn), dt760_040.CreAceIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CreAceCorr follows the same paired pattern as the other CreAce columns. Its overload
        ''' below is the only way to read it with a flag other than False.
        ''' </summary>
        Public Property CreAceCorr() As Int64
            Get
                Return GetFieldlong(Me(dt760_040.CreAceCorrColumn), dt760_040.CreAceCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_040.CreAceCorrColumn), Value, dt760_040.CreAceCorrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreAceCorr(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_040.CreAceCorrColumn), dt760_040.CreAceCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The CreRes period amounts are independent columns as well, each read and written only
        ''' through bridator own column.
        ''' </summary>
        Public Property CreResIVPeriodo() As Int64
            Get
                Return GetFieldlong(Me(dt760_040.CreResIVPeriodoColumn), dt760_040.CreResIVPeriodoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_040.CreResIVPeriodoColumn), Value, dt760_040.CreResIVPeriodoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the CreAce pairs, only this overload lets a caller choose the flag. Reading
        ''' CreResIVPeriodo without arguments always uses False.
        ''' </summary>
        Public ReadOnly Property CreResIVPeriodo(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_040.CreResIVPeriodoColumn), dt760_040.CreResIVPeriodoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreResIIIPeriodo() As Int64
            Get
                Return GetFieldlong(Me(dt760_040.CreResIIIPeriodoColumn), dt760_040.CreResIIIPeriodoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_040.CreResIIIPeriodoColumn), Value, dt760_040.CreResIIIPeriodoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreResIIIPeriodo(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_040.CreResIIIPeriodoColumn), dt760_040.CreResIIIPeriodoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreResIIPeriodo() As Int64
            Get
                Return GetFieldlong(Me(dt760_040.CreResIIPeriodoColumn), dt760_040.CreResIIPeriodoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_040.CreResIIPeriodoColumn), Value, dt760_040.CreResIIPeriodoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreResIIPeriodo(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_040.CreResIIPeriodoColumn), dt760_040.CreResIIPeriodoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreResIPeriodo() As Int64
            Get
                Return GetFieldlong(Me(dt760_040.CreResIPeriodoColumn), dt760_040.CreResIPeriodoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' The write has no check, so a period amount of zero or a negative one is stored
                ' the same way as any other Int64.
                SetField(Me(dt760_040.CreResIPeriodoColumn), Value, dt760_040.CreResIPeriodoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreResIPeriodo(ByVal bolNegative As Boolean) As Int64
            Get
                ' Each getter takes its value from a column object and its name from that same
                ' object's ColumnName. A new column pair must reference one column in both places,
                ' or the value read and the name reported would disagree.
                Return GetFieldlong(Me(dt760_040.CreResIPeriodoColumn), dt760_040.CreResIPeriodoColumn.ColumnName, bolNegative)
            End Get
        End Property


    End Class

End Class
