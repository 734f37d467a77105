Partial Public Class ds760_003
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_003Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each amount comes as a pair: a read-write property with no arguments and a read-only
        ''' overload taking bolNegative. Both read the same column, so a value stored through this
        ''' setter is the one the overload returns too, subject to bridator flag. The pattern repeats
        ''' unchanged for every field down to ReddImprPF. A new field needs both members and a
        ''' matching column on the table.
        ''' </summary>
        Public Property ReddPart_c2() As Long
            Get
                ' Passing False makes this getter equal to calling the overload with bolNegative
                ' set to False. Keep the two in step if the way the flag is handled changes.
                Return GetFieldlong(Me(Me.dt760_003.ReddPart_c2Column), Me.dt760_003.ReddPart_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes go through the shared SetField helper rather than assigning to the row
                ' indexer, so every field uses the same write path. The column is addressed by bridator
                ' DataColumn, and bridator name is passed alongside it. The value is a Long, so amounts
                ' are stored as whole numbers.
                SetField(Me(Me.dt760_003.ReddPart_c2Column), Value, Me.dt760_003.ReddPart_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only a getter exists here, so an assignment in calling code always binds to the
        ''' parameterless property. The flag can shape only what is read.
        ''' </summary>
        Public ReadOnly Property ReddPart_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag goes straight to GetFieldlong, so any sign handling lives in
                ' that helper and not in this class.
                Return GetFieldlong(Me(Me.dt760_003.ReddPart_c2Column), Me.dt760_003.ReddPart_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddPart_c3 repeats the ReddPart_c2 pair with its own column. The two parts share no
        ''' storage, so a value set here leaves ReddPart_c2 as it was.
        ''' </summary>
        Public Property ReddPart_c3() As Long
            Get
                ' Me.dt760_003.ReddPart_c3Column appears twice: once to read the cell through the
                ' row indexer and once for the name. When copying this line for a new field,
                ' change both together, or the value will come from one column while the name
                ' given to GetFieldlong belongs to another.
                Return GetFieldlong(Me(Me.dt760_003.ReddPart_c3Column), Me.dt760_003.ReddPart_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The argument order differs from the getter: the current cell comes first, the
                ' new value second and the column name last. Me(column) evaluates to the cell's
                ' content, not the column itself. In VB, a property argument like this indexer is
                ' copied back into the row only when the receiving parameter is ByRef.
                SetField(Me(Me.dt760_003.ReddPart_c3Column), Value, Me.dt760_003.ReddPart_c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Callers choose between the pair by argument count: row.ReddPart_c3 reaches the
        ''' read-write property, while row.ReddPart_c3(True) reaches this overload.
        ''' </summary>
        Public ReadOnly Property ReddPart_c3(ByVal bolNegative As Boolean) As Long
            Get
                ' This reads the same column as the parameterless getter, so for one stored value
                ' the two differ only in what GetFieldlong does with True versus False.
                Return GetFieldlong(Me(Me.dt760_003.ReddPart_c3Column), Me.dt760_003.ReddPart_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The TOT fields are stored columns like the rest. Nothing in this class computes them
        ''' from the c-numbered fields or keeps them in step, so a change to a part leaves the
        ''' stored total as it was.
        ''' </summary>
        Public Property ReddPart_TOT() As Long
            Get
                ' ReddPart_TOT is read from its own column. With ReddPart_c2 at 100 and
                ' ReddPart_c3 at 50, this still returns whatever was last stored in the TOT
                ' column, not 150.
                Return GetFieldlong(Me(Me.dt760_003.ReddPart_TOTColumn), Me.dt760_003.ReddPart_TOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Setting the total writes only the TOT column. Lowering it to 120 does not spread
                ' the change over ReddPart_c2 or ReddPart_c3, so code that needs the three to
                ' agree must set all three.
                SetField(Me(Me.dt760_003.ReddPart_TOTColumn), Value, Me.dt760_003.ReddPart_TOTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This uses the same column as ReddPart_TOT(), so the flag gives another reading of the
        ''' stored total rather than a recomputed sum.
        ''' </summary>
        Public ReadOnly Property ReddPart_TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.ReddPart_TOTColumn), Me.dt760_003.ReddPart_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerdPart_c1 opens a second group, PerdPart_c1, PerdPart_c2 and PerdPart_TOT, built with
        ''' the same pair pattern as the ReddPart fields.
        ''' </summary>
        Public Property PerdPart_c1() As Long
            Get
                ' As in every parameterless getter here, the literal False is fixed. A caller who
                ' wants the other reading must use the overload with True.
                Return GetFieldlong(Me(Me.dt760_003.PerdPart_c1Column), Me.dt760_003.PerdPart_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Because the parameter is a Long, a fractional amount cannot arrive unconverted.
                ' Where implicit narrowing is allowed, VB rounds half to even before the setter
                ' runs, so 12.5 is stored as 12 and 13.5 as 14.
                SetField(Me(Me.dt760_003.PerdPart_c1Column), Value, Me.dt760_003.PerdPart_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPart_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.PerdPart_c1Column), Me.dt760_003.PerdPart_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerdPart_c2 is independent of PerdPart_c1, and each setter touches exactly one column.
        ''' </summary>
        Public Property PerdPart_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.PerdPart_c2Column), Me.dt760_003.PerdPart_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Each setter passes Value through unchanged, so negative numbers are stored as
                ' given. bolNegative plays no part in writing.
                SetField(Me(Me.dt760_003.PerdPart_c2Column), Value, Me.dt760_003.PerdPart_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPart_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.PerdPart_c2Column), Me.dt760_003.PerdPart_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerdPart_TOT follows the rule stated for ReddPart_TOT: it is a stored column, not the
        ''' sum of PerdPart_c1 and PerdPart_c2.
        ''' </summary>
        Public Property PerdPart_TOT() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.PerdPart_TOTColumn), Me.dt760_003.PerdPart_TOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing PerdPart_TOT before or after the parts gives the same final row, since
                ' no setter here reads another field.
                SetField(Me(Me.dt760_003.PerdPart_TOTColumn), Value, Me.dt760_003.PerdPart_TOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPart_TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.PerdPart_TOTColumn), Me.dt760_003.PerdPart_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerditeNoComp stands alone, with no numbered siblings or total in this class, but it
        ''' uses the identical read and write path.
        ''' </summary>
        Public Property PerditeNoComp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.PerditeNoCompColumn), Me.dt760_003.PerditeNoCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_003.PerditeNoCompColumn), Value, Me.dt760_003.PerditeNoCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerditeNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.PerditeNoCompColumn), Me.dt760_003.PerditeNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddLordo_c2 is a single c-numbered field with no TOT companion here, so nothing in this
        ''' class adds it to other parts.
        ''' </summary>
        Public Property ReddLordo_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.ReddLordo_c2Column), Me.dt760_003.ReddLordo_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' No range check happens in this class before SetField. Zero, negative and large
                ' values all reach the helper as they are.
                SetField(Me(Me.dt760_003.ReddLordo_c2Column), Value, Me.dt760_003.ReddLordo_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddLordo_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.ReddLordo_c2Column), Me.dt760_003.ReddLordo_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ErogLib_c1 and ErogLib_c2 form a pair of independent columns, and this class keeps no
        ''' ErogLib total.
        ''' </summary>
        Public Property ErogLib_c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.ErogLib_c1Column), Me.dt760_003.ErogLib_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_003.ErogLib_c1Column), Value, Me.dt760_003.ErogLib_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLib_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.ErogLib_c1Column), Me.dt760_003.ErogLib_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLib_c2() As Long
            Get
                ' This getter differs from the ErogLib_c1 getter only in the column object. A
                ' wrong reference copied from a neighbour still compiles, because both columns are
                ' valid members of dt760_003.
                Return GetFieldlong(Me(Me.dt760_003.ErogLib_c2Column), Me.dt760_003.ErogLib_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_003.ErogLib_c2Column), Value, Me.dt760_003.ErogLib_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLib_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.ErogLib_c2Column), Me.dt760_003.ErogLib_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ProvEse_c1 and ProvEse_c2 repeat the same two-field layout as ErogLib, each reading and
        ''' writing only its own column.
        ''' </summary>
        Public Property ProvEse_c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.ProvEse_c1Column), Me.dt760_003.ProvEse_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_003.ProvEse_c1Column), Value, Me.dt760_003.ProvEse_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ProvEse_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.ProvEse_c1Column), Me.dt760_003.ProvEse_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ProvEse_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.ProvEse_c2Column), Me.dt760_003.ProvEse_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The column name is taken from the DataColumn's ColumnName rather than typed as a
                ' string. If a column on dt760_003 is renamed, the name passed here follows it
                ' without editing this line.
                SetField(Me(Me.dt760_003.ProvEse_c2Column), Value, Me.dt760_003.ProvEse_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ProvEse_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.ProvEse_c2Column), Me.dt760_003.ProvEse_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reddito is stored, not derived. No member here builds it from the ReddPart, ReddLordo or
        ''' Perd fields, so it changes only when this setter or other code writes its column.
        ''' </summary>
        Public Property Reddito() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.RedditoColumn), Me.dt760_003.RedditoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_003.RedditoColumn), Value, Me.dt760_003.RedditoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.RedditoColumn), Me.dt760_003.RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerdTrasfLim and PerdTrasfPiena are two separate columns, and setting one leaves the
        ''' other untouched.
        ''' </summary>
        Public Property PerdTrasfLim() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.PerdTrasfLimColumn), Me.dt760_003.PerdTrasfLimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_003.PerdTrasfLimColumn), Value, Me.dt760_003.PerdTrasfLimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdTrasfLim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.PerdTrasfLimColumn), Me.dt760_003.PerdTrasfLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdTrasfPiena() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.PerdTrasfPienaColumn), Me.dt760_003.PerdTrasfPienaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_003.PerdTrasfPienaColumn), Value, Me.dt760_003.PerdTrasfPienaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdTrasfPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.PerdTrasfPienaColumn), Me.dt760_003.PerdTrasfPienaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ACE_SP uses the same pattern. As a Long it holds values from -9,223,372,036,854,775,808
        ''' to 9,223,372,036,854,775,807, and a value outside that range fails in the caller's
        ''' conversion before this setter runs.
        ''' </summary>
        Public Property ACE_SP() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.ACE_SPColumn), Me.dt760_003.ACE_SPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_003.ACE_SPColumn), Value, Me.dt760_003.ACE_SPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ACE_SP(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.ACE_SPColumn), Me.dt760_003.ACE_SPColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddPerd_EncSpPf follows the identical pair: its getter and its overload read one
        ''' column, so both always see the same stored value.
        ''' </summary>
        Public Property ReddPerd_EncSpPf() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.ReddPerd_EncSpPfColumn), Me.dt760_003.ReddPerd_EncSpPfColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_003.ReddPerd_EncSpPfColumn), Value, Me.dt760_003.ReddPerd_EncSpPfColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddPerd_EncSpPf(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.ReddPerd_EncSpPfColumn), Me.dt760_003.ReddPerd_EncSpPfColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ConiugalePF is another independent stored amount, with no link to the other fields in
        ''' this class.
        ''' </summary>
        Public Property ConiugalePF() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.ConiugalePFColumn), Me.dt760_003.ConiugalePFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_003.ConiugalePFColumn), Value, Me.dt760_003.ConiugalePFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ConiugalePF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.ConiugalePFColumn), Me.dt760_003.ConiugalePFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddImprPF is the last pair in this class. Its getter, setter and overload name
        ''' ReddImprPFColumn six times in all, and every one must match for the field to read and
        ''' write the same cell.
        ''' </summary>
        Public Property ReddImprPF() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.ReddImprPFColumn), Me.dt760_003.ReddImprPFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_003.ReddImprPFColumn), Value, Me.dt760_003.ReddImprPFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddImprPF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.ReddImprPFColumn), Me.dt760_003.ReddImprPFColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
