' Typed accessors for one row of ds760_072. Each property reads or writes a single column: it
' indexes the row with a column object from dt760_072 and hands that cell value and the column's
' name to GetFieldlong, GetFieldShort or SetField in DataRowBase. Every Long column except
' CR_RisFinC1 has a read-write property that always reads with bolNegative False, plus a read-only
' overload that forwards the caller's bolNegative. The two Short flag columns each have one
' read-write property. No accessor touches any column but its own, so related values are separate
' state. Option Strict Off allows implicit narrowing and late binding in the whole file, and
' Option Explicit On still requires declared variables.
Option Strict Off
Option Explicit On

Partial Public Class ds760_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-only and setter-free. The caller's bolNegative goes straight to GetFieldlong with
        ''' the current cell value and the column name. What the flag changes is decided inside
        ''' GetFieldlong, not here.
        ''' </summary>
        Public Overloads ReadOnly Property CR_RisFinC1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.CR_RisFinC1Column), Me.dt760_072.CR_RisFinC1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This name is spelled with a lowercase "flag", while CR_ValoreC2_Flag uses "Flag". Each
        ''' property is bound to bridator own column object, so code that builds these names by pattern
        ''' must match each spelling as written.
        ''' </summary>
        Public Property CR_RisFinC2_flag() As Short
            Get
                ' GetFieldShort takes no bolNegative argument, so each Short flag column has one
                ' read-write property and no read-only overload.
                Return MyBase.GetFieldShort(Me(Me.dt760_072.CR_RisFinC2_flagColumn), Me.dt760_072.CR_RisFinC2_flagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Under Option Strict Off a caller may pass an Integer here. It narrows to Short
                ' implicitly, and with VB's default overflow checks a value outside -32768 to
                ' 32767 raises OverflowException before SetField runs.
                MyBase.SetField(Me(Me.dt760_072.CR_RisFinC2_flagColumn), Value, Me.dt760_072.CR_RisFinC2_flagColumn.ColumnName)
            End Set
        End Property

        Public Overloads Property CR_RisFinC2() As Long
            Get
                ' Passing False means CR_RisFinC2 and CR_RisFinC2(False) make the identical
                ' GetFieldlong call and return the same Long. Only CR_RisFinC2(True) can give a
                ' different result.
                Return MyBase.GetFieldlong(Me(Me.dt760_072.CR_RisFinC2Column), Me.dt760_072.CR_RisFinC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long reaches SetField unchanged. This setter does no range or sign handling,
                ' unlike the read side's bolNegative, and it leaves every other column of the row
                ' as it was.
                MyBase.SetField(Me(Me.dt760_072.CR_RisFinC2Column), Value, Me.dt760_072.CR_RisFinC2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The bolNegative overload is read-only, so all writes go through the parameterless
        ''' property. Bridator setter hands the value to SetField with no bolNegative argument.
        ''' </summary>
        Public Overloads ReadOnly Property CR_RisFinC2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.CR_RisFinC2Column), Me.dt760_072.CR_RisFinC2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each call looks up the column object twice, once to index the row and once for its
        ''' ColumnName. This keeps both arguments describing the same column; a changed column
        ''' reference must change both places.
        ''' </summary>
        Public Overloads Property CR_ValoreC1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.CR_ValoreC1Column), Me.dt760_072.CR_ValoreC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_072.CR_ValoreC1Column), Value, Me.dt760_072.CR_ValoreC1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CR_ValoreC1(True) and CR_ValoreC1(False) differ only in the third argument handed to
        ''' GetFieldlong. The stored cell is the same either way, because this getter never writes.
        ''' </summary>
        Public Overloads ReadOnly Property CR_ValoreC1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.CR_ValoreC1Column), Me.dt760_072.CR_ValoreC1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read through GetFieldShort and written through the same SetField the Long setters use.
        ''' Setting this flag does not change CR_RisFinC2_flag or any Long column.
        ''' </summary>
        Public Property CR_ValoreC2_Flag() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_072.CR_ValoreC2_FlagColumn), Me.dt760_072.CR_ValoreC2_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(Me.dt760_072.CR_ValoreC2_FlagColumn), Value, Me.dt760_072.CR_ValoreC2_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CR_ValoreC2 follows the CR_ValoreC1 shape exactly. For example, after CR_ValoreC2 = 250,
        ''' both CR_ValoreC2 and CR_ValoreC2(False) read the cell through GetFieldlong with False.
        ''' </summary>
        Public Overloads Property CR_ValoreC2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.CR_ValoreC2Column), Me.dt760_072.CR_ValoreC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_072.CR_ValoreC2Column), Value, Me.dt760_072.CR_ValoreC2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is a read-only overload, so the compiler rejects an assignment to
        ''' CR_ValoreC2(True). Writes must use the parameterless property above.
        ''' </summary>
        Public Overloads ReadOnly Property CR_ValoreC2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.CR_ValoreC2Column), Me.dt760_072.CR_ValoreC2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each _Bil property has the same accessors as bridator _Fis counterpart and writes only bridator
        ''' own column.
        ''' </summary>
        Public Overloads Property PerditaCrediti_Bil() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.PerditaCrediti_BilColumn), Me.dt760_072.PerditaCrediti_BilColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_072.PerditaCrediti_BilColumn), Value, Me.dt760_072.PerditaCrediti_BilColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerditaCrediti_Bil(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.PerditaCrediti_BilColumn), Me.dt760_072.PerditaCrediti_BilColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _Fis property matches its _Bil counterpart call for call, with only the column
        ''' object different. Copying one to the other is a plain get followed by a set, with no
        ''' conversion in between.
        ''' </summary>
        Public Overloads Property PerditaCrediti_Fis() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.PerditaCrediti_FisColumn), Me.dt760_072.PerditaCrediti_FisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_072.PerditaCrediti_FisColumn), Value, Me.dt760_072.PerditaCrediti_FisColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerditaCrediti_Fis(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.PerditaCrediti_FisColumn), Me.dt760_072.PerditaCrediti_FisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the other _Bil properties here, UtilFondo_Bil has no _Fis partner beside it. Its
        ''' value is read and written only through this pair of accessors.
        ''' </summary>
        Public Overloads Property UtilFondo_Bil() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.UtilFondo_BilColumn), Me.dt760_072.UtilFondo_BilColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_072.UtilFondo_BilColumn), Value, Me.dt760_072.UtilFondo_BilColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property UtilFondo_Bil(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.UtilFondo_BilColumn), Me.dt760_072.UtilFondo_BilColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerdNoRil_Bil and PerdNoRil_Fis use the same two-accessor shape. Neither setter reads or
        ''' adjusts the other, so a caller that needs both updated must set each one.
        ''' </summary>
        Public Overloads Property PerdNoRil_Bil() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.PerdNoRil_BilColumn), Me.dt760_072.PerdNoRil_BilColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_072.PerdNoRil_BilColumn), Value, Me.dt760_072.PerdNoRil_BilColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerdNoRil_Bil(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.PerdNoRil_BilColumn), Me.dt760_072.PerdNoRil_BilColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property PerdNoRil_Fis() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.PerdNoRil_FisColumn), Me.dt760_072.PerdNoRil_FisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_072.PerdNoRil_FisColumn), Value, Me.dt760_072.PerdNoRil_FisColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerdNoRil_Fis(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.PerdNoRil_FisColumn), Me.dt760_072.PerdNoRil_FisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerditaDed has three stored columns: _Bil, _Fis and _Diff. For instance, after
        ''' PerditaDed_Bil = 100 and PerditaDed_Fis = 60, PerditaDed_Diff still reads whatever was
        ''' stored before until it is set directly.
        ''' </summary>
        Public Overloads Property PerditaDed_Bil() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.PerditaDed_BilColumn), Me.dt760_072.PerditaDed_BilColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_072.PerditaDed_BilColumn), Value, Me.dt760_072.PerditaDed_BilColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerditaDed_Bil(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.PerditaDed_BilColumn), Me.dt760_072.PerditaDed_BilColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads with False in the parameterless getter, like every other Long column here. Code
        ''' that needs the bolNegative behaviour must call PerditaDed_Fis(True) explicitly.
        ''' </summary>
        Public Overloads Property PerditaDed_Fis() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.PerditaDed_FisColumn), Me.dt760_072.PerditaDed_FisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_072.PerditaDed_FisColumn), Value, Me.dt760_072.PerditaDed_FisColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerditaDed_Fis(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.PerditaDed_FisColumn), Me.dt760_072.PerditaDed_FisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerditaDed_Diff is stored and set on bridator own. No setter in this row recomputes it when
        ''' PerditaDed_Bil or PerditaDed_Fis changes, so keeping the three in step is up to the
        ''' caller.
        ''' </summary>
        Public Overloads Property PerditaDed_Diff() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.PerditaDed_DiffColumn), Me.dt760_072.PerditaDed_DiffColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_072.PerditaDed_DiffColumn), Value, Me.dt760_072.PerditaDed_DiffColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerditaDed_Diff(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.PerditaDed_DiffColumn), Me.dt760_072.PerditaDed_DiffColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SvalCred uses the same _Bil, _Fis and _Diff layout as PerditaDed. Each accessor is bound
        ''' to exactly one of the three columns.
        ''' </summary>
        Public Overloads Property SvalCred_Bil() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.SvalCred_BilColumn), Me.dt760_072.SvalCred_BilColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_072.SvalCred_BilColumn), Value, Me.dt760_072.SvalCred_BilColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SvalCred_Bil(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.SvalCred_BilColumn), Me.dt760_072.SvalCred_BilColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property SvalCred_Fis() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.SvalCred_FisColumn), Me.dt760_072.SvalCred_FisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_072.SvalCred_FisColumn), Value, Me.dt760_072.SvalCred_FisColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SvalCred_Fis(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.SvalCred_FisColumn), Me.dt760_072.SvalCred_FisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SvalCred_Diff is a separate stored column. Setting SvalCred_Bil to 500 and SvalCred_Fis
        ''' to 300 leaves SvalCred_Diff at its previous value unless this setter is also called.
        ''' </summary>
        Public Overloads Property SvalCred_Diff() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.SvalCred_DiffColumn), Me.dt760_072.SvalCred_DiffColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_072.SvalCred_DiffColumn), Value, Me.dt760_072.SvalCred_DiffColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SvalCred_Diff(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.SvalCred_DiffColumn), Me.dt760_072.SvalCred_DiffColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SvalCredFin repeats the SvalCred layout on its own columns. Writing SvalCredFin_Bil
        ''' leaves SvalCred_Bil untouched, and the reverse holds too.
        ''' </summary>
        Public Overloads Property SvalCredFin_Bil() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.SvalCredFin_BilColumn), Me.dt760_072.SvalCredFin_BilColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_072.SvalCredFin_BilColumn), Value, Me.dt760_072.SvalCredFin_BilColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SvalCredFin_Bil(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.SvalCredFin_BilColumn), Me.dt760_072.SvalCredFin_BilColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As with the other _Fis setters, the value goes to SetField as given. Any relation to
        ''' SvalCredFin_Bil is not enforced anywhere in this row.
        ''' </summary>
        Public Overloads Property SvalCredFin_Fis() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.SvalCredFin_FisColumn), Me.dt760_072.SvalCredFin_FisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_072.SvalCredFin_FisColumn), Value, Me.dt760_072.SvalCredFin_FisColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SvalCredFin_Fis(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.SvalCredFin_FisColumn), Me.dt760_072.SvalCredFin_FisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SvalCredFin_Diff is also written only through bridator own setter. It does not follow changes
        ''' to SvalCredFin_Bil or SvalCredFin_Fis.
        ''' </summary>
        Public Overloads Property SvalCredFin_Diff() As Long
            Get
                ' Reads with False like the other parameterless getters. SvalCredFin_Diff
                ' therefore always equals SvalCredFin_Diff(False).
                Return MyBase.GetFieldlong(Me(Me.dt760_072.SvalCredFin_DiffColumn), Me.dt760_072.SvalCredFin_DiffColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_072.SvalCredFin_DiffColumn), Value, Me.dt760_072.SvalCredFin_DiffColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The last bolNegative overload. Like each of them it only reads, so calling it with True
        ''' or False any number of times leaves the stored cell unchanged.
        ''' </summary>
        Public Overloads ReadOnly Property SvalCredFin_Diff(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_072.SvalCredFin_DiffColumn), Me.dt760_072.SvalCredFin_DiffColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
