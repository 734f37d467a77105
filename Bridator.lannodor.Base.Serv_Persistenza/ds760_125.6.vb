' Gives a dataset row typed Long properties, so callers read and write each amount by name instead
' of looking up columns. Every field has the same pair of members. The read/write property's
' getter calls GetFieldlong with the flag set to False, and its setter hands the cell, the new
' value and the column name to SetField. The read-only overload takes bolNegative and passes it
' unchanged to GetFieldlong. Every column object comes from dt760_125. No property reads or writes
' any column but its own, so callers can use them in any order.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_125
    Inherits DataSetBase
    Partial Public Class _760_125Row
        Inherits DataRowBase

        ''' <summary>
        ''' Option Strict Off lets a caller assign a Double, Decimal or String to this Long
        ''' property, and VB converts it before the setter runs. The conversion rounds half to even,
        ''' so 12.5 is stored as 12 and 13.5 as 14. A value outside the Long range raises an
        ''' OverflowException at the call site.
        ''' </summary>
        Public Property S_CredImpRU() As Long
            Get
                ' The getter always passes False as the third argument. So row.S_CredImpRU and
                ' row.S_CredImpRU(False) hand GetFieldlong the same arguments and return the same
                ' number.
                Return GetFieldlong(Me.Item(dt760_125.S_CredImpRUColumn), dt760_125.S_CredImpRUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The column object and bridator ColumnName are both passed and must name the same
                ' column. When copying this pattern for a new field, change all three references
                ' together. If one is left pointing at another column, the value lands in one
                ' column while the name reported to SetField belongs to another.
                SetField(Me.Item(dt760_125.S_CredImpRUColumn), Value, dt760_125.S_CredImpRUColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload differs from the property above only in its Boolean parameter, and VB
        ''' chooses it whenever an argument is given. For example, row.S_CredImpRU(True) reaches
        ''' GetFieldlong with bolNegative = True, while row.S_CredImpRU reaches it with False.
        ''' </summary>
        Public ReadOnly Property S_CredImpRU(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is passed on without being changed, and both forms read the same cell.
                ' Any difference in the result comes from GetFieldlong alone.
                Return GetFieldlong(Me.Item(dt760_125.S_CredImpRUColumn), dt760_125.S_CredImpRUColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_ImpAnt() As Long
            Get
                ' Me.Item is looked up again on every read and the row caches nothing. So a value
                ' written through the setter, or directly into the column, is what the next read
                ' returns.
                Return GetFieldlong(Me.Item(dt760_125.S_ImpAntColumn), dt760_125.S_ImpAntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter does no checking of its own. Zero, negative values and Long.MinValue
                ' all go to SetField unchanged, and the sign flag exists only on the read side.
                SetField(Me.Item(dt760_125.S_ImpAntColumn), Value, dt760_125.S_ImpAntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_ImpAnt(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.S_ImpAntColumn), dt760_125.S_ImpAntColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_ImpDiff() As Long
            Get
                ' ColumnName is read from the column object on each call instead of being kept
                ' here. If the column on dt760_125 is renamed, the name passed to GetFieldlong and
                ' SetField changes with no edit in this accessor.
                Return GetFieldlong(Me.Item(dt760_125.S_ImpDiffColumn), dt760_125.S_ImpDiffColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_125.S_ImpDiffColumn), Value, dt760_125.S_ImpDiffColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' To add a field, copy both members of a pair like this one. Without the parameterless
        ''' form the field cannot be assigned, and without the Boolean form it cannot be read with
        ''' the flag.
        ''' </summary>
        Public ReadOnly Property S_ImpDiff(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.S_ImpDiffColumn), dt760_125.S_ImpDiffColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S_ReddRid and S_PerdRid are separate columns. Each accessor reads only bridator own column,
        ''' and nothing here adds them together or keeps them in step.
        ''' </summary>
        Public Property S_ReddRid() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.S_ReddRidColumn), dt760_125.S_ReddRidColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_125.S_ReddRidColumn), Value, dt760_125.S_ReddRidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_ReddRid(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.S_ReddRidColumn), dt760_125.S_ReddRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_PerdRid() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.S_PerdRidColumn), dt760_125.S_PerdRidColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Both accessors of S_PerdRid use one cell. If 300 is written here, a later
                ' S_PerdRid(True) returns whatever GetFieldlong makes of 300 with the flag set,
                ' not a separately stored figure.
                SetField(Me.Item(dt760_125.S_PerdRidColumn), Value, dt760_125.S_PerdRidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_PerdRid(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.S_PerdRidColumn), dt760_125.S_PerdRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_Aiuto() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.S_AiutoColumn), dt760_125.S_AiutoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' S_Aiuto ends the S_ group. The order of the properties has no effect, because
                ' each pair works only on its own column and none calls another.
                SetField(Me.Item(dt760_125.S_AiutoColumn), Value, dt760_125.S_AiutoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_Aiuto(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.S_AiutoColumn), dt760_125.S_AiutoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Q_ group follows the same pair pattern as the S_ group. Bridator amounts are Long, so
        ''' they hold whole values only, and any fraction must be rounded or dropped before
        ''' assignment.
        ''' </summary>
        Public Property Q_PatrNetto() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.Q_PatrNettoColumn), dt760_125.Q_PatrNettoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' VB checks integer overflow by default, so a total that a caller builds in Long
                ' arithmetic, such as Long.MaxValue + 1, throws before this setter is reached.
                ' Nothing is wrapped or stored in that case.
                SetField(Me.Item(dt760_125.Q_PatrNettoColumn), Value, dt760_125.Q_PatrNettoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_PatrNetto(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.Q_PatrNettoColumn), dt760_125.Q_PatrNettoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q_Perdita has bridator own column. No accessor here derives it from Q_PatrNetto or any other
        ''' field, so callers must set every amount explicitly.
        ''' </summary>
        Public Property Q_Perdita() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.Q_PerditaColumn), dt760_125.Q_PerditaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_125.Q_PerditaColumn), Value, dt760_125.Q_PerditaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_Perdita(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.Q_PerditaColumn), dt760_125.Q_PerditaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q_ReddMin() As Long
            Get
                ' The getter passes the stored cell value itself as the first argument. Turning it
                ' into a Long, including when the cell is empty, is done inside GetFieldlong, not
                ' here.
                Return GetFieldlong(Me.Item(dt760_125.Q_ReddMinColumn), dt760_125.Q_ReddMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_125.Q_ReddMinColumn), Value, dt760_125.Q_ReddMinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_ReddMin(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.Q_ReddMinColumn), dt760_125.Q_ReddMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q_PerdNoComp() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.Q_PerdNoCompColumn), dt760_125.Q_PerdNoCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_125.Q_PerdNoCompColumn), Value, dt760_125.Q_PerdNoCompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_PerdNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.Q_PerdNoCompColumn), dt760_125.Q_PerdNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q_ReddImp() As Long
            Get
                ' The getter and its overload differ only in the third argument. If the column
                ' this amount reads from is changed, change it in both members, or they will read
                ' different cells.
                Return GetFieldlong(Me.Item(dt760_125.Q_ReddImpColumn), dt760_125.Q_ReddImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_125.Q_ReddImpColumn), Value, dt760_125.Q_ReddImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_ReddImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.Q_ReddImpColumn), dt760_125.Q_ReddImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q_EccSoci() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.Q_EccSociColumn), dt760_125.Q_EccSociColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_125.Q_EccSociColumn), Value, dt760_125.Q_EccSociColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_EccSoci(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.Q_EccSociColumn), dt760_125.Q_EccSociColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q_RitAcc() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.Q_RitAccColumn), dt760_125.Q_RitAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Each assignment goes straight to SetField. Setting several Q_ amounts one after
                ' another makes one SetField call per amount, in the order the caller writes them.
                SetField(Me.Item(dt760_125.Q_RitAccColumn), Value, dt760_125.Q_RitAccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_RitAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.Q_RitAccColumn), dt760_125.Q_RitAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q_RedEst() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.Q_RedEstColumn), dt760_125.Q_RedEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_125.Q_RedEstColumn), Value, dt760_125.Q_RedEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_RedEst(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.Q_RedEstColumn), dt760_125.Q_RedEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q_ImpPagEst() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.Q_ImpPagEstColumn), dt760_125.Q_ImpPagEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_125.Q_ImpPagEstColumn), Value, dt760_125.Q_ImpPagEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_ImpPagEst(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload has no setter, so code such as row.Q_ImpPagEst(True) = 5 does not
                ' compile. Assign through row.Q_ImpPagEst instead.
                Return GetFieldlong(Me.Item(dt760_125.Q_ImpPagEstColumn), dt760_125.Q_ImpPagEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q_AccVers() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.Q_AccVersColumn), dt760_125.Q_AccVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_125.Q_AccVersColumn), Value, dt760_125.Q_AccVersColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_AccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.Q_AccVersColumn), dt760_125.Q_AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q_AccCed() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.Q_AccCedColumn), dt760_125.Q_AccCedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_125.Q_AccCedColumn), Value, dt760_125.Q_AccCedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_AccCed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.Q_AccCedColumn), dt760_125.Q_AccCedColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q_CreImpFondi and Q_CreImpImpEst follow the same rule: each must be written through bridator
        ''' own setter, and reading one with the flag set does not touch the other.
        ''' </summary>
        Public Property Q_CreImpFondi() As Long
            Get
                ' Reading this property does not change the row, because the getter only looks up
                ' the cell and calls GetFieldlong. In each pair, the setter is the only member
                ' that passes anything to SetField.
                Return GetFieldlong(Me.Item(dt760_125.Q_CreImpFondiColumn), dt760_125.Q_CreImpFondiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_125.Q_CreImpFondiColumn), Value, dt760_125.Q_CreImpFondiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_CreImpFondi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.Q_CreImpFondiColumn), dt760_125.Q_CreImpFondiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q_CreImpImpEst() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_125.Q_CreImpImpEstColumn), dt760_125.Q_CreImpImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_125.Q_CreImpImpEstColumn), Value, dt760_125.Q_CreImpImpEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_CreImpImpEst(ByVal bolNegative As Boolean) As Long
            Get
                ' The row has 19 amounts: six in the S_ group and thirteen in the Q_ group. Each
                ' one is backed by a single column of dt760_125 and exposed through one read/write
                ' property and one read-only overload.
                Return GetFieldlong(Me.Item(dt760_125.Q_CreImpImpEstColumn), dt760_125.Q_CreImpImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
