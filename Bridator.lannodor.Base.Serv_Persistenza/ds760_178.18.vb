' Typed accessors for the columns of one row of the `dt760_178` table. Each getter reads the cell
' through the `DataRow` indexer with the column object held on `dt760_178`, then hands that raw
' value and the column's name to a base-class helper: `GetFieldlong`, `GetFieldShort` or
' `GetFieldString`, matched to the property type. Each setter hands the current cell value, the
' new value and the same name to `SetField(Of T)`. All state lives in the row's cells and the
' table's column objects, so the row must belong to a table that owns these columns, or the
' indexer throws `ArgumentException`. `Option Strict Off` lets the `Object` returned by the
' indexer flow into the helpers without explicit casts.
Option Strict Off
Option Explicit On

Partial Public Class ds760_178
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
    Partial Public Class _760_178Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
        ''' <summary>
        ''' Only a read-only form of `S502TotSpesa` with the flag is declared here, so it cannot be
        ''' assigned through this overload. `bolNegative` is passed unchanged as the helper's third
        ''' argument, so how the sign is treated is decided entirely inside `GetFieldlong`, not in
        ''' this class.
        ''' </summary>
        Public ReadOnly Property S502TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                ' The same column object is used twice: as the indexer key that fetches the raw
                ' cell value and, by bridator ColumnName, as the name passed to the helper. Both must
                ' point at the same column, or the value read and the name reported will disagree.
                Return Me.GetFieldlong(Me(Me.dt760_178.S502TotSpesaColumn), Me.dt760_178.S502TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
		
        ''' <summary>
        ''' Visual Basic allows properties to be overloaded by parameter list, so this parameterless
        ''' read-write form coexists with the read-only form below. Its getter hard-codes `False` as
        ''' the flag, so reading `row.S502SpesaMan` passes exactly the same arguments as
        ''' `row.S502SpesaMan(False)`.
        ''' </summary>
        Public Property S502SpesaMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S502SpesaManColumn), Me.dt760_178.S502SpesaManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter never assigns the cell itself. It gives `SetField` the cell's current
                ' content, the new value and the column name, so any write, change check or error
                ' report happens in the base class.
                Me.SetField(Of Long)(Me(Me.dt760_178.S502SpesaManColumn), value, Me.dt760_178.S502SpesaManColumn.ColumnName)
            End Set
        End Property
		
        ''' <summary>
        ''' Callers who need the helper called with the flag set to `True` must use this overload.
        ''' Because it has no setter, an assignment always resolves to the parameterless form above.
        ''' </summary>
        Public ReadOnly Property S502SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S502SpesaManColumn), Me.dt760_178.S502SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
		
        ''' <summary>
        ''' Same read-write/read-only pairing as `S502SpesaMan`, bound to `S502DetrazColumn`. Both
        ''' overloads must keep pointing at the same column so the two readings of one cell stay
        ''' consistent.
        ''' </summary>
        Public Property S502Detraz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S502DetrazColumn), Me.dt760_178.S502DetrazColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_178.S502DetrazColumn), value, Me.dt760_178.S502DetrazColumn.ColumnName)
            End Set
        End Property
		
        Public ReadOnly Property S502Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S502DetrazColumn), Me.dt760_178.S502DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
		
        ''' <summary>
        ''' `Short` columns use `GetFieldShort`, which takes no sign flag, and none of the `Short`
        ''' properties here has a `bolNegative` overload.
        ''' </summary>
        Public Property S502RateAnn() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S502RateAnnColumn), Me.dt760_178.S502RateAnnColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The type argument fixes the value handed over as `Short`. A caller assigning an
                ' `Integer` such as 40000 fails with an `OverflowException` in its own implicit
                ' narrowing conversion before `SetField` is reached, because 40000 exceeds 32767.
                Me.SetField(Of Short)(Me(Me.dt760_178.S502RateAnnColumn), value, Me.dt760_178.S502RateAnnColumn.ColumnName)
            End Set
        End Property
		
        ''' <summary>
        ''' `S502RataN` follows the same `Short` pattern as `S502RateAnn`, on its own column. All
        ''' columns are passed as the same type, so pointing one at the other's column would still
        ''' compile; check the column name on every edit.
        ''' </summary>
        Public Property S502RataN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S502RataNColumn), Me.dt760_178.S502RataNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_178.S502RataNColumn), value, Me.dt760_178.S502RataNColumn.ColumnName)
            End Set
        End Property
		
        ''' <summary>
        ''' `S502ImpRata` is the last `Long` field of the S502 group and has the usual parameterless
        ''' read-write form that reads with the flag set to `False`.
        ''' </summary>
        Public Property S502ImpRata() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S502ImpRataColumn), Me.dt760_178.S502ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_178.S502ImpRataColumn), value, Me.dt760_178.S502ImpRataColumn.ColumnName)
            End Set
        End Property
		
        Public ReadOnly Property S502ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S502ImpRataColumn), Me.dt760_178.S502ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
		
        ''' <summary>
        ''' String columns go through `GetFieldString` with no flag. Whatever the cell holds,
        ''' including a database null, is passed raw, and its handling is left to that helper.
        ''' </summary>
        Public Property S503Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S503AnnoColumn), Me.dt760_178.S503AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_178.S503AnnoColumn), value, Me.dt760_178.S503AnnoColumn.ColumnName)
            End Set
        End Property
		
        ''' <summary>
        ''' The S503 block repeats one fixed sequence of columns: `Anno` (`String`), `Periodo`
        ''' (`Short`), `TotSpesa`, `SpesaMan` and `Detraz` (`Long`, each paired with a flag
        ''' overload), `RateAnn` and `RataN` (`Short`), and `ImpRata` (`Long` with a flag overload).
        ''' </summary>
        Public Property S503Periodo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S503PeriodoColumn), Me.dt760_178.S503PeriodoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_178.S503PeriodoColumn), value, Me.dt760_178.S503PeriodoColumn.ColumnName)
            End Set
        End Property
		
        ''' <summary>
        ''' Unlike the S502 group above, where only the flag form of `TotSpesa` is declared, S503
        ''' gives `TotSpesa` both the read-write form and the flag overload.
        ''' </summary>
        Public Property S503TotSpesa() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S503TotSpesaColumn), Me.dt760_178.S503TotSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_178.S503TotSpesaColumn), value, Me.dt760_178.S503TotSpesaColumn.ColumnName)
            End Set
        End Property
		
        Public ReadOnly Property S503TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S503TotSpesaColumn), Me.dt760_178.S503TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
		
        Public Property S503SpesaMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S503SpesaManColumn), Me.dt760_178.S503SpesaManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_178.S503SpesaManColumn), value, Me.dt760_178.S503SpesaManColumn.ColumnName)
            End Set
        End Property
		
        ''' <summary>
        ''' The flag overloads in every group differ from their parameterless twin only in
        ''' forwarding `bolNegative` instead of `False`; both must name the same column.
        ''' </summary>
        Public ReadOnly Property S503SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S503SpesaManColumn), Me.dt760_178.S503SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
		
        Public Property S503Detraz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S503DetrazColumn), Me.dt760_178.S503DetrazColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_178.S503DetrazColumn), value, Me.dt760_178.S503DetrazColumn.ColumnName)
            End Set
        End Property
		
        Public ReadOnly Property S503Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S503DetrazColumn), Me.dt760_178.S503DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
		
        Public Property S503RateAnn() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S503RateAnnColumn), Me.dt760_178.S503RateAnnColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_178.S503RateAnnColumn), value, Me.dt760_178.S503RateAnnColumn.ColumnName)
            End Set
        End Property
		
        Public Property S503RataN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S503RataNColumn), Me.dt760_178.S503RataNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_178.S503RataNColumn), value, Me.dt760_178.S503RataNColumn.ColumnName)
            End Set
        End Property
		
        ''' <summary>
        ''' This closes the S503 group. Every S503 property reads and writes only `S503`-prefixed
        ''' columns.
        ''' </summary>
        Public Property S503ImpRata() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S503ImpRataColumn), Me.dt760_178.S503ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_178.S503ImpRataColumn), value, Me.dt760_178.S503ImpRataColumn.ColumnName)
            End Set
        End Property
		
        Public ReadOnly Property S503ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S503ImpRataColumn), Me.dt760_178.S503ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
		
        ''' <summary>
        ''' The S504 group mirrors S503 column for column. When the pattern changes (helper, flag or
        ''' type), the same change has to be applied to each group, since nothing shared enforces
        ''' it.
        ''' </summary>
        Public Property S504Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S504AnnoColumn), Me.dt760_178.S504AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_178.S504AnnoColumn), value, Me.dt760_178.S504AnnoColumn.ColumnName)
            End Set
        End Property
		
        Public Property S504Periodo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S504PeriodoColumn), Me.dt760_178.S504PeriodoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_178.S504PeriodoColumn), value, Me.dt760_178.S504PeriodoColumn.ColumnName)
            End Set
        End Property
		
        Public Property S504TotSpesa() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S504TotSpesaColumn), Me.dt760_178.S504TotSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_178.S504TotSpesaColumn), value, Me.dt760_178.S504TotSpesaColumn.ColumnName)
            End Set
        End Property
		
        ''' <summary>
        ''' Read-only flag overload for `S504TotSpesa`. Like the others, it cannot be assigned and
        ''' resolves only when an argument is supplied.
        ''' </summary>
        Public ReadOnly Property S504TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S504TotSpesaColumn), Me.dt760_178.S504TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
		
        Public Property S504SpesaMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S504SpesaManColumn), Me.dt760_178.S504SpesaManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_178.S504SpesaManColumn), value, Me.dt760_178.S504SpesaManColumn.ColumnName)
            End Set
        End Property
		
        Public ReadOnly Property S504SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S504SpesaManColumn), Me.dt760_178.S504SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
		
        Public Property S504Detraz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S504DetrazColumn), Me.dt760_178.S504DetrazColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_178.S504DetrazColumn), value, Me.dt760_178.S504DetrazColumn.ColumnName)
            End Set
        End Property
		
        Public ReadOnly Property S504Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S504DetrazColumn), Me.dt760_178.S504DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
		
        ''' <summary>
        ''' `S504RateAnn` and `S504RataN` are both `Short` and use the flagless helper, so values
        ''' above 32767 cannot be represented in these properties.
        ''' </summary>
        Public Property S504RateAnn() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S504RateAnnColumn), Me.dt760_178.S504RateAnnColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_178.S504RateAnnColumn), value, Me.dt760_178.S504RateAnnColumn.ColumnName)
            End Set
        End Property
		
        Public Property S504RataN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S504RataNColumn), Me.dt760_178.S504RataNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_178.S504RataNColumn), value, Me.dt760_178.S504RataNColumn.ColumnName)
            End Set
        End Property
		
        ''' <summary>
        ''' `Long` setter for `S504ImpRata`. The flag only affects reading, never what `SetField`
        ''' receives.
        ''' </summary>
        Public Property S504ImpRata() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S504ImpRataColumn), Me.dt760_178.S504ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_178.S504ImpRataColumn), value, Me.dt760_178.S504ImpRataColumn.ColumnName)
            End Set
        End Property
		
        Public ReadOnly Property S504ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S504ImpRataColumn), Me.dt760_178.S504ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
		
        ''' <summary>
        ''' The S505 group starts with the same `Anno` and `Periodo` pair as the earlier groups.
        ''' </summary>
        Public Property S505Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S505AnnoColumn), Me.dt760_178.S505AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_178.S505AnnoColumn), value, Me.dt760_178.S505AnnoColumn.ColumnName)
            End Set
        End Property
		
        ''' <summary>
        ''' `S505Periodo` uses the `Short` accessors like the other `Periodo` fields. Its setter
        ''' passes the column name, so errors raised in `SetField` can identify this column.
        ''' </summary>
        Public Property S505Periodo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S505PeriodoColumn), Me.dt760_178.S505PeriodoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_178.S505PeriodoColumn), value, Me.dt760_178.S505PeriodoColumn.ColumnName)
            End Set
        End Property
		
    End Class
	
End Class
