Option Strict Off
Option Explicit On

Partial Public Class ds760_040
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_040Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Prorietà wrapper sulle colonne..."

        ''' <summary>
        ''' Me.Item with a DataColumn argument is the DataRow indexer, which throws
        ''' ArgumentException when that column belongs to another table, so Me.dt760_040 must be the
        ''' table holding this row for either Dividendi accessor to work.
        ''' </summary>
        Public Property Dividendi() As Long
            Get
                ' Passing False makes this getter return exactly what Dividendi(False) returns.
                ' Keep the two calls identical apart from the flag, and keep the same pairing for
                ' every amount below.
                Return GetFieldlong(Me.Item(Me.dt760_040.DividendiColumn), Me.dt760_040.DividendiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Me.Item is read before SetField runs, so on a row whose RowState is Deleted the
                ' setter throws just as the getter does. Under Option Strict Off, a Double or
                ' Decimal assigned to this Long property is rounded to even first, so 2.5 is
                ' stored as 2 and 3.5 as 4.
                SetField(Me.Item(Me.dt760_040.DividendiColumn), value, Me.dt760_040.DividendiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloading by parameter lets one name serve as both Dividendi and Dividendi(flag). This
        ''' overload is read-only, so the flag changes only how the stored amount is read, never
        ''' what is written.
        ''' </summary>
        Public ReadOnly Property Dividendi(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell value and the column name both come from the same column object. Change
                ' them together, or GetFieldlong receives a value and a name that do not match. A
                ' DBNull cell is passed over unconverted, and what it yields depends on
                ' GetFieldlong.
                Return GetFieldlong(Me.Item(Me.dt760_040.DividendiColumn), Me.dt760_040.DividendiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AmmBeniMatImm repeats the two-member shape of Dividendi: the parameterless form reads
        ''' and writes, the form taking a flag only reads, and both reach the same cell.
        ''' </summary>
        Public Property AmmBeniMatImm() As Long
            Get
                ' GetFieldlong takes cell value, column name and flag in that order, whereas
                ' SetField takes cell value, new value and column name; copying a line between
                ' getter and setter means reordering the arguments, not just renaming the call.
                Return GetFieldlong(Me.Item(Me.dt760_040.AmmBeniMatImmColumn), Me.dt760_040.AmmBeniMatImmColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter reads the current cell before writing, so SetField receives the old
                ' value alongside the new one; what is done with the old value is decided inside
                ' SetField, not here.
                SetField(Me.Item(Me.dt760_040.AmmBeniMatImmColumn), value, Me.dt760_040.AmmBeniMatImmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB chooses between the two AmmBeniMatImm members by argument list alone: AmmBeniMatImm
        ''' binds to the read/write form and AmmBeniMatImm(True) to this read-only one, so removing
        ''' either changes which call sites compile.
        ''' </summary>
        Public ReadOnly Property AmmBeniMatImm(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.AmmBeniMatImmColumn), Me.dt760_040.AmmBeniMatImmColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AltreSpesAmm, spelled without the e, is a column of its own; AltreSpeseAmm further down
        ''' follows the same accessor pattern on a different column.
        ''' </summary>
        Public Property AltreSpesAmm() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.AltreSpesAmmColumn), Me.dt760_040.AltreSpesAmmColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Because value is typed Long, a caller who assigns Nothing hands SetField 0
                ' rather than DBNull, so this property cannot by itself mark the cell as empty.
                SetField(Me.Item(Me.dt760_040.AltreSpesAmmColumn), value, Me.dt760_040.AltreSpesAmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Writes to this column go only through the parameterless AltreSpesAmm above, since this
        ''' form has no setter.
        ''' </summary>
        Public ReadOnly Property AltreSpesAmm(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.AltreSpesAmmColumn), Me.dt760_040.AltreSpesAmmColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RettDeterCredc1 uses RettDeterCredc1Column throughout; mixing it up with
        ''' RettDeterCredColumn would silently read or write the neighbouring amount without raising
        ''' any error.
        ''' </summary>
        Public Property RettDeterCredc1() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.RettDeterCredc1Column), Me.dt760_040.RettDeterCredc1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' A Double such as 1E19 exceeds Long.MaxValue (9,223,372,036,854,775,807), so the
                ' implicit conversion to value throws OverflowException before this line runs and
                ' the cell is left as it was.
                SetField(Me.Item(Me.dt760_040.RettDeterCredc1Column), value, Me.dt760_040.RettDeterCredc1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RettDeterCredc1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.RettDeterCredc1Column), Me.dt760_040.RettDeterCredc1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RettDeterCred and RettDeterCredc1 read separate columns, and neither is derived from the
        ''' other here.
        ''' </summary>
        Public Property RettDeterCred() As Long
            Get
                ' ColumnName is read on each call rather than cached, so if the column is renamed
                ' while the program runs, the name passed to GetFieldlong follows the new name.
                Return GetFieldlong(Me.Item(Me.dt760_040.RettDeterCredColumn), Me.dt760_040.RettDeterCredColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Same write path as every other amount: old cell, new Long and column name,
                ' handed over in one SetField call.
                SetField(Me.Item(Me.dt760_040.RettDeterCredColumn), value, Me.dt760_040.RettDeterCredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RettDeterCred(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.RettDeterCredColumn), Me.dt760_040.RettDeterCredColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The column object for InteressiNetti is fetched afresh through Me.dt760_040 on every get
        ''' and set, so the row holds no column reference of its own.
        ''' </summary>
        Public Property InteressiNetti() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.InteressiNettiColumn), Me.dt760_040.InteressiNettiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Assigning the value already in the cell still goes through SetField; any check
                ' for an unchanged value would have to live there, not in this wrapper.
                SetField(Me.Item(Me.dt760_040.InteressiNettiColumn), value, Me.dt760_040.InteressiNettiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property InteressiNetti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.InteressiNettiColumn), Me.dt760_040.InteressiNettiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Two properties share the name RisCommProv, so Type.GetProperty("RisCommProv") without
        ''' parameter types raises AmbiguousMatchException; code that finds these amounts by
        ''' reflection has to pass the parameter types.
        ''' </summary>
        Public Property RisCommProv() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.RisCommProvColumn), Me.dt760_040.RisCommProvColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_040.RisCommProvColumn), value, Me.dt760_040.RisCommProvColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RisCommProv(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.RisCommProvColumn), Me.dt760_040.RisCommProvColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Every amount here needs its matching Column member reachable through Me.dt760_040; if
        ''' that member is missing or renamed, CostiProdBanc and its overload stop compiling
        ''' together.
        ''' </summary>
        Public Property CostiProdBanc() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.CostiProdBancColumn), Me.dt760_040.CostiProdBancColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_040.CostiProdBancColumn), value, Me.dt760_040.CostiProdBancColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiProdBanc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.CostiProdBancColumn), Me.dt760_040.CostiProdBancColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like every amount in this region, RisNettoRedisMon is a 64-bit whole number, so
        ''' fractional amounts cannot be kept through this property.
        ''' </summary>
        Public Property RisNettoRedisMon() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.RisNettoRedisMonColumn), Me.dt760_040.RisNettoRedisMonColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_040.RisNettoRedisMonColumn), value, Me.dt760_040.RisNettoRedisMonColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RisNettoRedisMon(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.RisNettoRedisMonColumn), Me.dt760_040.RisNettoRedisMonColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AmmimmmatImmBanc is bridator own column, separate from AmmBeniMatImm and AmmBeniStru.
        ''' </summary>
        Public Property AmmimmmatImmBanc() As Long
            Get
                ' The column object appears twice in the call, once for the cell and once for its
                ' name; both must name AmmimmmatImmBancColumn, spelled with three m's as it
                ' stands.
                Return GetFieldlong(Me.Item(Me.dt760_040.AmmimmmatImmBancColumn), Me.dt760_040.AmmimmmatImmBancColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_040.AmmimmmatImmBancColumn), value, Me.dt760_040.AmmimmmatImmBancColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AmmimmmatImmBanc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.AmmimmmatImmBancColumn), Me.dt760_040.AmmimmmatImmBancColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SpeseAmminist, AltreSpesAmm and AltreSpeseAmm are three separate columns, and no total
        ''' among them is computed in this class.
        ''' </summary>
        Public Property SpeseAmminist() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.SpeseAmministColumn), Me.dt760_040.SpeseAmministColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_040.SpeseAmministColumn), value, Me.dt760_040.SpeseAmministColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeseAmminist(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.SpeseAmministColumn), Me.dt760_040.SpeseAmministColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RisConTecRamiDanni and RisConTecRamiVita below are parallel columns; each property
        ''' reaches only its own column, so setting one leaves the other untouched.
        ''' </summary>
        Public Property RisConTecRamiDanni() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.RisConTecRamiDanniColumn), Me.dt760_040.RisConTecRamiDanniColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_040.RisConTecRamiDanniColumn), value, Me.dt760_040.RisConTecRamiDanniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RisConTecRamiDanni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.RisConTecRamiDanniColumn), Me.dt760_040.RisConTecRamiDanniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RisConTecRamiVita() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.RisConTecRamiVitaColumn), Me.dt760_040.RisConTecRamiVitaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_040.RisConTecRamiVitaColumn), value, Me.dt760_040.RisConTecRamiVitaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RisConTecRamiVita(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.RisConTecRamiVitaColumn), Me.dt760_040.RisConTecRamiVitaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Writes to AmmBeniStru go straight to its cell; nothing here cross-checks the value
        ''' against AmmBeniMatImm or AmmimmmatImmBanc.
        ''' </summary>
        Public Property AmmBeniStru() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.AmmBeniStruColumn), Me.dt760_040.AmmBeniStruColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_040.AmmBeniStruColumn), value, Me.dt760_040.AmmBeniStruColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AmmBeniStru(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.AmmBeniStruColumn), Me.dt760_040.AmmBeniStruColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AltreSpeseAmm is a different column from AltreSpesAmm above, not an alias. The names
        ''' differ by one letter, so check which one a caller means.
        ''' </summary>
        Public Property AltreSpeseAmm() As Long
            Get
                ' Both spellings compile against their own column members, so a slip between
                ' AltreSpesAmm and AltreSpeseAmm is not caught by the compiler.
                Return GetFieldlong(Me.Item(Me.dt760_040.AltreSpeseAmmColumn), Me.dt760_040.AltreSpeseAmmColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_040.AltreSpeseAmmColumn), value, Me.dt760_040.AltreSpeseAmmColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltreSpeseAmm(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.AltreSpeseAmmColumn), Me.dt760_040.AltreSpeseAmmColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DividendiAss reads bridator own column and is not computed from Dividendi.
        ''' </summary>
        Public Property DividendiAss() As Long
            Get
                ' DividendiAss passes False here just as the parameterless Dividendi does, reading
                ' its own column in the same way.
                Return GetFieldlong(Me.Item(Me.dt760_040.DividendiAssColumn), Me.dt760_040.DividendiAssColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_040.DividendiAssColumn), value, Me.dt760_040.DividendiAssColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DividendiAss(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.DividendiAssColumn), Me.dt760_040.DividendiAssColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerdDeterCred is stored in bridator own column, apart from RettDeterCred and RettDeterCredc1.
        ''' </summary>
        Public Property PerdDeterCred() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.PerdDeterCredColumn), Me.dt760_040.PerdDeterCredColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_040.PerdDeterCredColumn), value, Me.dt760_040.PerdDeterCredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdDeterCred(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.PerdDeterCredColumn), Me.dt760_040.PerdDeterCredColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Costiart11c1lB is used as written, including the lower-case l before B; the property
        ''' name and the column member name must stay in step.
        ''' </summary>
        Public Property Costiart11c1lB() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.Costiart11c1lBColumn), Me.dt760_040.Costiart11c1lBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_040.Costiart11c1lBColumn), value, Me.dt760_040.Costiart11c1lBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Costiart11c1lB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_040.Costiart11c1lBColumn), Me.dt760_040.Costiart11c1lBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' QuotaIntLeas has no bolNegative overload, so it can only be read with the flag fixed at
        ''' False.
        ''' </summary>
        Public Property QuotaIntLeas() As Long
            Get
                ' Calls written as QuotaIntLeas(True) do not compile, unlike every other amount in
                ' this region, because this name has only the parameterless form.
                Return GetFieldlong(Me.Item(Me.dt760_040.QuotaIntLeasColumn), Me.dt760_040.QuotaIntLeasColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing still goes through SetField, so QuotaIntLeas can be set like the other
                ' amounts even though its read side has a single form.
                SetField(Me.Item(Me.dt760_040.QuotaIntLeasColumn), value, Me.dt760_040.QuotaIntLeasColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class

End Class
