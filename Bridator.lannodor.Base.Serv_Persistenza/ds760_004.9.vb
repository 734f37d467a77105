Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_004
    Inherits DataSetBase

    Partial Public Class _760_004Row
        Inherits DataRowBase

        ''' <summary>
        ''' The Boolean goes unchanged to GetFieldlong, and that helper alone decides how it changes
        ''' the returned value. This form has no setter.
        ''' </summary>
        Public Overloads ReadOnly Property PerdPart_c2(ByVal bolNegative As Boolean) As Long

            Get
                ' The cell and the column name both come from the same column object. When copying
                ' this line for another field, change both, or the helper will get a value and a
                ' name that do not match.
                Return GetFieldlong(Me(Me.dt760_004.PerdPart_c2Column), dt760_004.PerdPart_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each amount comes as a pair: this read/write form and a read-only form of the same name
        ''' that takes a Boolean. VB picks between them by argument list, so PerdPart_TOT and
        ''' PerdPart_TOT(True) read the same column through different overloads.
        ''' </summary>
        Public Property PerdPart_TOT() As Long

            Get
                ' Without the flag, any handling of an empty or stored value is the rule of
                ' GetFieldlong, not of this property.
                Return GetFieldlong(Me(Me.dt760_004.PerdPart_TOTColumn), dt760_004.PerdPart_TOTColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' Every setter stores bridator Long only through SetField, together with the cell and
                ' the column name. Whatever SetField checks or converts therefore applies to every
                ' amount written here.
                SetField(Me(Me.dt760_004.PerdPart_TOTColumn), value, dt760_004.PerdPart_TOTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This reads the same cell and name as the plain getter above, so both forms always read
        ''' one column and differ only in the flag passed on.
        ''' </summary>
        Public ReadOnly Property PerdPart_TOT(ByVal bolNegative As Boolean) As Long

            Get
                ' PerdPart_TOT is read from its own column and is not summed from any other amount
                ' in this class, so it changes only when it is written. Assigning to
                ' PerdPart_TOT(True) does not compile, because this overload is ReadOnly.
                Return GetFieldlong(Me(Me.dt760_004.PerdPart_TOTColumn), dt760_004.PerdPart_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The same getter, setter and flagged-reader pattern repeats for each amount below. When
        ''' renaming a column, change every reference to it in all three places.
        ''' </summary>
        Public Property PerditeNoComp() As Long

            Get
                ' Me.dt760_004 and dt760_004 name the same field, so using both forms in one call
                ' changes nothing. Both resolve to the same column object when the call runs.
                Return GetFieldlong(Me(Me.dt760_004.PerditeNoCompColumn), dt760_004.PerditeNoCompColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' No field in this class holds the amount. Each getter indexes the cell again on
                ' every call, so the value written here is the one both overloads pass on next.
                SetField(Me(Me.dt760_004.PerditeNoCompColumn), value, dt760_004.PerditeNoCompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Two properties with one name may differ only in their parameter list. A second read-only
        ''' form under this name that also takes one Boolean would clash with this one at compile
        ''' time.
        ''' </summary>
        Public ReadOnly Property PerditeNoComp(ByVal bolNegative As Boolean) As Long

            Get
                ' DataRow's indexer rejects a column object that belongs to another table. These
                ' getters and setters therefore depend on dt760_004 pointing at the table this row
                ' lives in.
                Return GetFieldlong(Me(Me.dt760_004.PerditeNoCompColumn), dt760_004.PerditeNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Declaration order plays no part in choosing an overload. The compiler matches on
        ''' arguments alone, so these pairs can be reordered or regrouped.
        ''' </summary>
        Public Property ReddLordo_c2() As Long

            Get
                ' On a row marked Deleted, the indexer throws DeletedRowInaccessibleException
                ' before GetFieldlong is reached. Code that walks the rows must skip deleted ones
                ' before reading.
                Return GetFieldlong(Me(Me.dt760_004.ReddLordo_c2Column), dt760_004.ReddLordo_c2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' A caller compiled with Option Strict Off may assign a Double here. VB narrows it
                ' to Long with banker's rounding, so 2.5 arrives as 2 and 3.5 as 4 before SetField
                ' runs.
                SetField(Me(Me.dt760_004.ReddLordo_c2Column), value, dt760_004.ReddLordo_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is passed ByVal. A caller's variable is left as it was, and one flag value can
        ''' be reused across several of these reads.
        ''' </summary>
        Public ReadOnly Property ReddLordo_c2(ByVal bolNegative As Boolean) As Long

            Get
                ' ReddLordo_c2(False) and plain ReddLordo_c2 reach different GetFieldlong
                ' overloads. Whether they return the same number is decided there, not here.
                Return GetFieldlong(Me(Me.dt760_004.ReddLordo_c2Column), dt760_004.ReddLordo_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdNoCompIll() As Long

            Get
                ' An unset cell comes back from the indexer as DBNull.Value, not Nothing.
                ' GetFieldlong receives that object and decides what Long to return for it.
                Return GetFieldlong(Me(Me.dt760_004.PerdNoCompIllColumn), dt760_004.PerdNoCompIllColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' The setter also works on a detached row from NewRow, before the row joins a
                ' table. The cell holds its default or DBNull until a value is set.
                SetField(Me(Me.dt760_004.PerdNoCompIllColumn), value, dt760_004.PerdNoCompIllColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdNoCompIll(ByVal bolNegative As Boolean) As Long

            Get
                ' PerdNoCompIll, PerditeNoComp, ConPerdNoComp and ImpPerdNoComp index four
                ' distinct columns. Nothing in this class derives one from another.
                Return GetFieldlong(Me(Me.dt760_004.PerdNoCompIllColumn), dt760_004.PerdNoCompIllColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLib_c1() As Long

            Get
                ' ErogLib_c1 and ErogLib_c2 are separate columns. Writing one leaves the other
                ' untouched, and no code here keeps them in step.
                Return GetFieldlong(Me(Me.dt760_004.ErogLib_c1Column), dt760_004.ErogLib_c1Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_004.ErogLib_c1Column), value, dt760_004.ErogLib_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLib_c1(ByVal bolNegative As Boolean) As Long

            Get
                ' The column name comes from the column object on every call, so renaming the
                ' column in the table changes what is passed here without editing this line.
                Return GetFieldlong(Me(Me.dt760_004.ErogLib_c1Column), dt760_004.ErogLib_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLib_c2() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_004.ErogLib_c2Column), dt760_004.ErogLib_c2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' Arguments are evaluated left to right. The cell is read first, and only then is
                ' the column name fetched from the same column object.
                SetField(Me(Me.dt760_004.ErogLib_c2Column), value, dt760_004.ErogLib_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLib_c2(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(Me.dt760_004.ErogLib_c2Column), dt760_004.ErogLib_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ProvEse_c1() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_004.ProvEse_c1Column), dt760_004.ProvEse_c1Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' The same _c1 and _c2 split holds for ProvEse. Each half is stored and read on
                ' its own.
                SetField(Me(Me.dt760_004.ProvEse_c1Column), value, dt760_004.ProvEse_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ProvEse_c1(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(Me.dt760_004.ProvEse_c1Column), dt760_004.ProvEse_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ProvEse_c2() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_004.ProvEse_c2Column), dt760_004.ProvEse_c2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_004.ProvEse_c2Column), value, dt760_004.ProvEse_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ProvEse_c2(ByVal bolNegative As Boolean) As Long

            Get
                ' The flagged reader never writes. Calling it any number of times leaves the row's
                ' state as it was.
                Return GetFieldlong(Me(Me.dt760_004.ProvEse_c2Column), dt760_004.ProvEse_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdTrasfLim() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_004.PerdTrasfLimColumn), dt760_004.PerdTrasfLimColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' PerdTrasfLim and PerdTrasfPiena are independent Long cells. Arithmetic that
                ' combines them is checked by VB by default, so adding two values near
                ' Long.MaxValue (9,223,372,036,854,775,807) throws OverflowException instead of
                ' wrapping.
                SetField(Me(Me.dt760_004.PerdTrasfLimColumn), value, dt760_004.PerdTrasfLimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdTrasfLim(ByVal bolNegative As Boolean) As Long

            Get
                ' Both Boolean values are accepted. True and False differ only in how GetFieldlong
                ' treats the cell, and that treatment is not set here.
                Return GetFieldlong(Me(Me.dt760_004.PerdTrasfLimColumn), dt760_004.PerdTrasfLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdTrasfPiena() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_004.PerdTrasfPienaColumn), dt760_004.PerdTrasfPienaColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_004.PerdTrasfPienaColumn), value, dt760_004.PerdTrasfPienaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdTrasfPiena(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(Me.dt760_004.PerdTrasfPienaColumn), dt760_004.PerdTrasfPienaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ACE_SP() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_004.ACE_SPColumn), dt760_004.ACE_SPColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' As with every amount here, the column object indexes the row and also supplies
                ' the name, so a single reference change per line is enough to retarget it.
                SetField(Me(Me.dt760_004.ACE_SPColumn), value, dt760_004.ACE_SPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ACE_SP(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(Me.dt760_004.ACE_SPColumn), dt760_004.ACE_SPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddPerd_EncSpPf() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_004.ReddPerd_EncSpPfColumn), dt760_004.ReddPerd_EncSpPfColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' The underscore in ReddPerd_EncSpPf is part of the property name and matches the
                ' column property ReddPerd_EncSpPfColumn used on this line.
                SetField(Me(Me.dt760_004.ReddPerd_EncSpPfColumn), value, dt760_004.ReddPerd_EncSpPfColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddPerd_EncSpPf(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(Me.dt760_004.ReddPerd_EncSpPfColumn), dt760_004.ReddPerd_EncSpPfColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSost() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_004.ImpSostColumn), dt760_004.ImpSostColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_004.ImpSostColumn), value, dt760_004.ImpSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSost(ByVal bolNegative As Boolean) As Long

            Get
                ' The value is Long, so Integer and Short values widen without loss. Only narrower
                ' targets on the caller's side can lose digits.
                Return GetFieldlong(Me(Me.dt760_004.ImpSostColumn), dt760_004.ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ConiugalePF() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_004.ConiugalePFColumn), dt760_004.ConiugalePFColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' A write changes the in-memory cell only. This class holds no save logic, so
                ' storing the change elsewhere depends on code that reads the row later.
                SetField(Me(Me.dt760_004.ConiugalePFColumn), value, dt760_004.ConiugalePFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ConiugalePF(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(Me.dt760_004.ConiugalePFColumn), dt760_004.ConiugalePFColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddImprPF() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_004.ReddImprPFColumn), dt760_004.ReddImprPFColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_004.ReddImprPFColumn), value, dt760_004.ReddImprPFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddImprPF(ByVal bolNegative As Boolean) As Long

            Get
                ' The flagged and plain reads of ReddImprPF differ only in the flag passed to
                ' GetFieldlong, so a change to one column reference must be made in both getters.
                Return GetFieldlong(Me(Me.dt760_004.ReddImprPFColumn), dt760_004.ReddImprPFColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ConReddMin() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_004.ConReddMinColumn), dt760_004.ConReddMinColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' ConReddMin and ImprReddMin are separate columns. Setting one has no effect on
                ' the other, and no minimum is enforced here.
                SetField(Me(Me.dt760_004.ConReddMinColumn), value, dt760_004.ConReddMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ConReddMin(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(Me.dt760_004.ConReddMinColumn), dt760_004.ConReddMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImprReddMin() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_004.ImprReddMinColumn), dt760_004.ImprReddMinColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_004.ImprReddMinColumn), value, dt760_004.ImprReddMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImprReddMin(ByVal bolNegative As Boolean) As Long

            Get
                ' Reading never fails on a zero amount. Zero is an ordinary Long, and only what
                ' GetFieldlong does with the flag can change it.
                Return GetFieldlong(Me(Me.dt760_004.ImprReddMinColumn), dt760_004.ImprReddMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ConPerdNoComp() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_004.ConPerdNoCompColumn), dt760_004.ConPerdNoCompColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_004.ConPerdNoCompColumn), value, dt760_004.ConPerdNoCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ConPerdNoComp(ByVal bolNegative As Boolean) As Long

            Get
                ' This is the last flagged reader in this class, and it follows the same
                ' single-line pattern as the ones above it.
                Return GetFieldlong(Me(Me.dt760_004.ConPerdNoCompColumn), dt760_004.ConPerdNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter and setter must name the same column. A mismatch would write one field and
        ''' read back another.
        ''' </summary>
        Public Property ImpPerdNoComp() As Long

            Get
                ' Reading back just after a write returns whatever GetFieldlong makes of the
                ' stored cell, so the result may differ from the Long that was passed in if
                ' SetField converts it.
                Return GetFieldlong(Me(Me.dt760_004.ImpPerdNoCompColumn), dt760_004.ImpPerdNoCompColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' The cell is the only state this setter touches. The row class holds nothing else
                ' that must be updated alongside it.
                SetField(Me(Me.dt760_004.ImpPerdNoCompColumn), value, dt760_004.ImpPerdNoCompColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
