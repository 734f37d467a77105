Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_004
    Inherits DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_004Row
        Inherits DataRowBase

        ''' <summary>
        ''' This attribute makes the debugger step over the getter. Only the flagged overloads carry
        ''' it, so stepping into a parameterless getter still stops inside it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AlloggiSociali(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell is read through the DataRow indexer. Once the row has been deleted, the
                ' indexer throws DeletedRowInaccessibleException, and this applies to every getter
                ' and setter in the class.
                Return GetFieldlong(Me(dt760_004.AlloggiSocialiColumn), dt760_004.AlloggiSocialiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This property is overloaded by parameter with the read-only form below.
        ''' DedAutoEntroComune() reads and writes, while DedAutoEntroComune(flag) only reads. An
        ''' assignment always binds to this parameterless form.
        ''' </summary>
        Public Property DedAutoEntroComune() As Long
            Get
                ' This getter passes False, so it returns the same value as the flagged overload
                ' called with False. If the default flag here changes, callers of the two forms
                ' will see different values.
                Return GetFieldlong(Me(dt760_004.DedAutoEntroComuneColumn), dt760_004.DedAutoEntroComuneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the cell's current value, read through the indexer, ahead of
                ' the new Long and the column name. The same column object both indexes the cell
                ' and supplies that name.
                SetField(Me(dt760_004.DedAutoEntroComuneColumn), Value, dt760_004.DedAutoEntroComuneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off, a numeric argument converts to Boolean without a cast.
        ''' DedAutoEntroComune(1) therefore binds to this overload with the flag set to True, and
        ''' DedAutoEntroComune(0) binds to it with the flag set to False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DedAutoEntroComune(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag reaches GetFieldlong unchanged and this getter adds no logic of its
                ' own. Any difference between DedAutoEntroComune(True) and
                ' DedAutoEntroComune(False) therefore comes from GetFieldlong alone.
                Return GetFieldlong(Me(dt760_004.DedAutoEntroComuneColumn), dt760_004.DedAutoEntroComuneColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This Short column is read through GetFieldShort, which takes no negative flag. Unlike
        ''' the Long and Decimal fields, it has no flagged overload.
        ''' </summary>
        Public Property FlagDedRegione() As Short
            Get
                ' A null cell comes back from the DataRow indexer as DBNull.Value, not Nothing,
                ' and is handed to GetFieldShort as it is. What the property then returns for it
                ' is decided inside GetFieldShort.
                Return GetFieldShort(Me(dt760_004.FlagDedRegioneColumn), dt760_004.FlagDedRegioneColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Under Option Strict Off, FlagDedRegione = 40000 compiles. Converting 40000 to
                ' Short overflows its limit of 32767, so OverflowException is thrown before
                ' SetField runs.
                SetField(Me(dt760_004.FlagDedRegioneColumn), Value, dt760_004.FlagDedRegioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off, a fractional value assigned here is converted to Long with
        ''' round-half-to-even. For example, 2.5 is stored as 2 and 3.5 as 4, so the setter never
        ''' sees the fraction.
        ''' </summary>
        Public Property DedAutoRegione() As Long
            Get
                ' The DataRow indexer returns the default row version. Between BeginEdit and
                ' EndEdit, this getter therefore reads the proposed value, not the original one.
                Return GetFieldlong(Me(dt760_004.DedAutoRegioneColumn), dt760_004.DedAutoRegioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Nothing in this setter compares the new value with the current one. Assigning
                ' the same number again still goes through SetField.
                SetField(Me(dt760_004.DedAutoRegioneColumn), Value, dt760_004.DedAutoRegioneColumn.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DedAutoRegione(ByVal bolNegative As Boolean) As Long
            Get
                ' Because a numeric argument converts to Boolean, DedAutoRegione(2) and
                ' DedAutoRegione(-1) both read with the flag True. Only zero gives False.
                Return GetFieldlong(Me(dt760_004.DedAutoRegioneColumn), dt760_004.DedAutoRegioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddEsenteZFU() As Long
            Get
                ' Nothing is cached on the row object, and each read fetches the cell afresh. A
                ' change made straight through the DataRow indexer shows on the next read of this
                ' property.
                Return GetFieldlong(Me(dt760_004.ReddEsenteZFUColumn), dt760_004.ReddEsenteZFUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' A Long covers -9,223,372,036,854,775,808 to 9,223,372,036,854,775,807. A value
                ' outside that range fails at conversion, before SetField is called.
                SetField(Me(dt760_004.ReddEsenteZFUColumn), Value, dt760_004.ReddEsenteZFUColumn.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ReddEsenteZFU(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is the only input that varies between calls to this overload. The cell
                ' and column name come from the same dt760_004 member as in the read-write form,
                ' so both forms read the same cell.
                Return GetFieldlong(Me(dt760_004.ReddEsenteZFUColumn), dt760_004.ReddEsenteZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddZFUDicuiColl() As Long
            Get
                ' If the column object does not belong to this row's table, the DataRow indexer
                ' throws ArgumentException before GetFieldlong is reached.
                Return GetFieldlong(Me(dt760_004.ReddZFUDicuiCollColumn), dt760_004.ReddZFUDicuiCollColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The cell value passed to SetField is read before the write, so it still holds
                ' the value from before this assignment.
                SetField(Me(dt760_004.ReddZFUDicuiCollColumn), Value, dt760_004.ReddZFUDicuiCollColumn.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ReddZFUDicuiColl(ByVal bolNegative As Boolean) As Long
            Get
                ' With Option Strict Off, a non-Boolean argument is converted at the call. A
                ' string such as "True" converts, while "abc" throws InvalidCastException before
                ' the getter runs.
                Return GetFieldlong(Me(dt760_004.ReddZFUDicuiCollColumn), dt760_004.ReddZFUDicuiCollColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String fields have no flagged overload. Their text moves to and from the column only
        ''' through GetFieldString and SetField.
        ''' </summary>
        Public Property FontiRinno() As String
            Get
                ' GetFieldString receives the raw cell, which may be DBNull.Value. The string that
                ' comes back for a null cell is decided there, not in this property.
                Return GetFieldString(Me(dt760_004.FontiRinnoColumn), dt760_004.FontiRinnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Assigning a number compiles under Option Strict Off and is converted to text
                ' first. For example, FontiRinno = 12 passes the string "12" to SetField.
                SetField(Me(dt760_004.FontiRinnoColumn), Value, dt760_004.FontiRinnoColumn.ColumnName)
            End Set
        End Property

        Public Property RicaviRinno() As Long
            Get
                Return GetFieldlong(Me(dt760_004.RicaviRinnoColumn), dt760_004.RicaviRinnoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Every setter in this class writes only through SetField. The DataRow indexer is
                ' used here just to read the current cell.
                SetField(Me(dt760_004.RicaviRinnoColumn), Value, dt760_004.RicaviRinnoColumn.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RicaviRinno(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_004.RicaviRinnoColumn), dt760_004.RicaviRinnoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DedRinno() As Long
            Get
                ' The getter and setter name the same column. A value written through DedRinno
                ' reads back through GetFieldlong with the flag False.
                Return GetFieldlong(Me(dt760_004.DedRinnoColumn), dt760_004.DedRinnoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_004.DedRinnoColumn), Value, dt760_004.DedRinnoColumn.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DedRinno(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_004.DedRinnoColumn), dt760_004.DedRinnoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RegForfSucc() As String
            Get
                Return GetFieldString(Me(dt760_004.RegForfSuccColumn), dt760_004.RegForfSuccColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' A Nothing string is passed to SetField unchanged, so how it is stored is decided
                ' there.
                SetField(Me(dt760_004.RegForfSuccColumn), Value, dt760_004.RegForfSuccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the only Decimal field in the row, and it is read through GetFieldDec instead of
        ''' GetFieldlong. The property can therefore carry a fractional part, which the Long fields
        ''' cannot.
        ''' </summary>
        Public Property RitBonifici() As Decimal
            Get
                Return GetFieldDec(Me(dt760_004.RitBonificiColumn), dt760_004.RitBonificiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Under Option Strict Off, assigning a Double such as 0.1 converts it implicitly
                ' to Decimal. The fractional part reaches SetField, whereas the Long setters round
                ' it away.
                SetField(Me(dt760_004.RitBonificiColumn), Value, dt760_004.RitBonificiColumn.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RitBonifici(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag goes to GetFieldDec, not GetFieldlong. A change to the Long helper
                ' leaves this field's reads unaffected.
                Return GetFieldDec(Me(dt760_004.RitBonificiColumn), dt760_004.RitBonificiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AV_ImposteEstereC1() As Long
            Get
                ' The column object is taken from dt760_004 twice per call, once to index the cell
                ' and once for its ColumnName. Both refer to the same column.
                Return GetFieldlong(Me(dt760_004.AV_ImposteEstereC1Column), dt760_004.AV_ImposteEstereC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_004.AV_ImposteEstereC1Column), Value, dt760_004.AV_ImposteEstereC1Column.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AV_ImposteEstereC1(ByVal bolNegative As Boolean) As Long
            Get
                ' Because this overload is ReadOnly, a statement such as AV_ImposteEstereC1(True)
                ' = 5 is rejected by the compiler. Writes must use the parameterless form.
                Return GetFieldlong(Me(dt760_004.AV_ImposteEstereC1Column), dt760_004.AV_ImposteEstereC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod01() As String
            Get
                Return GetFieldString(Me(dt760_004.VarDimCod01Column), dt760_004.VarDimCod01Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' A String assignment is not converted on the way in. The text is given to
                ' SetField exactly as the caller passed it.
                SetField(Me(dt760_004.VarDimCod01Column), Value, dt760_004.VarDimCod01Column.ColumnName)
            End Set
        End Property

        Public Property VarDimCod02() As String
            Get
                Return GetFieldString(Me(dt760_004.VarDimCod02Column), dt760_004.VarDimCod02Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_004.VarDimCod02Column), Value, dt760_004.VarDimCod02Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This follows the same pattern as the other Long fields: the read-write form passes
        ''' False, and the read-only overload below lets the caller choose the flag.
        ''' </summary>
        Public Property VarDimVal02() As Long
            Get
                Return GetFieldlong(Me(dt760_004.VarDimVal02Column), dt760_004.VarDimVal02Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_004.VarDimVal02Column), Value, dt760_004.VarDimVal02Column.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VarDimVal02(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_004.VarDimVal02Column), dt760_004.VarDimVal02Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod03() As String
            Get
                Return GetFieldString(Me(dt760_004.VarDimCod03Column), dt760_004.VarDimCod03Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_004.VarDimCod03Column), Value, dt760_004.VarDimCod03Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal03() As Long
            Get
                Return GetFieldlong(Me(dt760_004.VarDimVal03Column), dt760_004.VarDimVal03Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning an Integer such as 5 widens to Long without any loss, so no rounding
                ' or overflow can occur on that path.
                SetField(Me(dt760_004.VarDimVal03Column), Value, dt760_004.VarDimVal03Column.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VarDimVal03(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_004.VarDimVal03Column), dt760_004.VarDimVal03Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod04() As String
            Get
                Return GetFieldString(Me(dt760_004.VarDimCod04Column), dt760_004.VarDimCod04Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' As with the other String setters, the current cell is read through the indexer
                ' before SetField runs. That read throws for a deleted row even when the new text
                ' is Nothing.
                SetField(Me(dt760_004.VarDimCod04Column), Value, dt760_004.VarDimCod04Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal04() As Long
            Get
                Return GetFieldlong(Me(dt760_004.VarDimVal04Column), dt760_004.VarDimVal04Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_004.VarDimVal04Column), Value, dt760_004.VarDimVal04Column.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VarDimVal04(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_004.VarDimVal04Column), dt760_004.VarDimVal04Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod05() As String
            Get
                Return GetFieldString(Me(dt760_004.VarDimCod05Column), dt760_004.VarDimCod05Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_004.VarDimCod05Column), Value, dt760_004.VarDimCod05Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal05() As Long
            Get
                Return GetFieldlong(Me(dt760_004.VarDimVal05Column), dt760_004.VarDimVal05Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Under Option Strict Off, VarDimVal05 = "123" converts the string to 123 before
                ' SetField. A string such as "12a" throws InvalidCastException instead.
                SetField(Me(dt760_004.VarDimVal05Column), Value, dt760_004.VarDimVal05Column.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VarDimVal05(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_004.VarDimVal05Column), dt760_004.VarDimVal05Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod06() As String
            Get
                Return GetFieldString(Me(dt760_004.VarDimCod06Column), dt760_004.VarDimCod06Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_004.VarDimCod06Column), Value, dt760_004.VarDimCod06Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal06() As Long
            Get
                Return GetFieldlong(Me(dt760_004.VarDimVal06Column), dt760_004.VarDimVal06Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Half-way values round to the even neighbour here. For example, 7.5 is stored as
                ' 8 and 6.5 as 6.
                SetField(Me(dt760_004.VarDimVal06Column), Value, dt760_004.VarDimVal06Column.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VarDimVal06(ByVal bolNegative As Boolean) As Long
            Get
                ' Each flagged overload in this class differs from its read-write twin only in the
                ' last argument to the helper. The cell and the column name passed are identical.
                Return GetFieldlong(Me(dt760_004.VarDimVal06Column), dt760_004.VarDimVal06Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
