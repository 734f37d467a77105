Partial Public Class ds760_044
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_044Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This column is exposed only through this read-only, flag-taking form, with no
        ''' parameterless accessor or setter in this class.
        ''' </summary>
        Public ReadOnly Property PerdPart_TOT(ByVal bolNegative As Boolean) As Long
            Get
                ' Each flag form reads the same column as bridator namesake and passes bolNegative on
                ' to GetFieldlong. No sign handling happens here, so any negation comes from that
                ' helper.
                Return GetFieldlong(Me(Me.dt760_044.PerdPart_TOTColumn), Me.dt760_044.PerdPart_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The properties are overloaded by parameter list. PerditeNoComp() is read/write and
        ''' PerditeNoComp(flag) is read-only, and both address the same column, so a value written
        ''' through the first is what the second reads.
        ''' </summary>
        Public Property PerditeNoComp() As Long
            Get
                ' The getter reads the cell through the row's default indexer, keyed by the
                ' DataColumn object. It then hands that value and the same column object's name to
                ' GetFieldlong, so the value and the name always come from one column. On a row
                ' whose state is Deleted, ADO.NET raises an exception for this read, because a
                ' deleted row has no current version to return.
                Return GetFieldlong(Me(Me.dt760_044.PerditeNoCompColumn), Me.dt760_044.PerditeNoCompColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' Only the read side takes the bolNegative flag. Every setter in this row passes
                ' the value on unchanged, with the cell and the column name.
                SetField(Me(Me.dt760_044.PerditeNoCompColumn), value, Me.dt760_044.PerditeNoCompColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic chooses between this form and the parameterless one by the argument list.
        ''' row.PerditeNoComp can be read or assigned, while row.PerditeNoComp(True) or
        ''' row.PerditeNoComp(False) can only be read. A statement such as row.PerditeNoComp(True) =
        ''' 5 does not compile, because this overload declares no setter.
        ''' </summary>
        Public ReadOnly Property PerditeNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.PerditeNoCompColumn), Me.dt760_044.PerditeNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The _c1, _c2 and _c3 suffixes used across this row mark separate columns, and each has
        ''' its own Column member on dt760_044. A value written to one suffix is not seen through
        ''' another.
        ''' </summary>
        Public Property ReddLordo_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.ReddLordo_c2Column), Me.dt760_044.ReddLordo_c2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' In every accessor the column object appears twice, once inside the indexer and
                ' once for ColumnName. When a new column is added by copying this pattern, both
                ' places must change together. Otherwise one column's cell would travel with
                ' another column's name.
                SetField(Me(Me.dt760_044.ReddLordo_c2Column), value, Me.dt760_044.ReddLordo_c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Both overloads read the same ReddLordo_c2 cell. After row.ReddLordo_c2 = 1500, the plain
        ''' getter passes that cell to GetFieldlong without a flag, and row.ReddLordo_c2(True)
        ''' passes the same cell with True. Any difference between the two results therefore comes
        ''' only from GetFieldlong.
        ''' </summary>
        Public ReadOnly Property ReddLordo_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.ReddLordo_c2Column), Me.dt760_044.ReddLordo_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PerdNoCompIll, PerdNoCompPN and PerditeNoCompPNIll are three separate columns despite
        ''' their similar names. Each accessor is tied to its own Column member, so their values
        ''' never share a cell.
        ''' </summary>
        Public Property PerdNoCompIll() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.PerdNoCompIllColumn), Me.dt760_044.PerdNoCompIllColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_044.PerdNoCompIllColumn), value, Me.dt760_044.PerdNoCompIllColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The order of declaration among overloads has no effect. This read-only form pairs with
        ''' the read/write PerdNoCompPN declared further down.
        ''' </summary>
        Public ReadOnly Property PerdNoCompPN(ByVal bolNegative As Boolean) As Long
            Get
                ' This getter reads the PerdNoCompPN column. It does not read PerdNoCompIll, whose
                ' flag form sits directly below it.
                Return GetFieldlong(Me(Me.dt760_044.PerdNoCompPNColumn), Me.dt760_044.PerdNoCompPNColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This pairs with the read/write PerdNoCompIll declared above. Together they give that
        ''' column a writable form and a flag-taking read form.
        ''' </summary>
        Public ReadOnly Property PerdNoCompIll(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.PerdNoCompIllColumn), Me.dt760_044.PerdNoCompIllColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PerdNoCompPN() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.PerdNoCompPNColumn), Me.dt760_044.PerdNoCompPNColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_044.PerdNoCompPNColumn), value, Me.dt760_044.PerdNoCompPNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This property uses the longer Perdite prefix, while its neighbours use Perd. The
        ''' property name matches its Column member exactly, so callers must spell it as written
        ''' here.
        ''' </summary>
        Public Property PerditeNoCompPNIll() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.PerditeNoCompPNIllColumn), Me.dt760_044.PerditeNoCompPNIllColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_044.PerditeNoCompPNIllColumn), value, Me.dt760_044.PerditeNoCompPNIllColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerditeNoCompPNIll(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.PerditeNoCompPNIllColumn), Me.dt760_044.PerditeNoCompPNIllColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ErogLib_c1 and ErogLib_c2 are separate 64-bit Long columns. Assigning 200 to ErogLib_c1
        ''' leaves ErogLib_c2 as it was.
        ''' </summary>
        Public Property ErogLib_c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.ErogLib_c1Column), Me.dt760_044.ErogLib_c1Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_044.ErogLib_c1Column), value, Me.dt760_044.ErogLib_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ErogLib_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.ErogLib_c1Column), Me.dt760_044.ErogLib_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ErogLib_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.ErogLib_c2Column), Me.dt760_044.ErogLib_c2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_044.ErogLib_c2Column), value, Me.dt760_044.ErogLib_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ErogLib_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.ErogLib_c2Column), Me.dt760_044.ErogLib_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ProvEse_c1 and ProvEse_c2 repeat the read, write and flag-read shape, each bound to its
        ''' own Column member. Code that needs both values must read both properties.
        ''' </summary>
        Public Property ProvEse_c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.ProvEse_c1Column), Me.dt760_044.ProvEse_c1Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_044.ProvEse_c1Column), value, Me.dt760_044.ProvEse_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ProvEse_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.ProvEse_c1Column), Me.dt760_044.ProvEse_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ProvEse_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.ProvEse_c2Column), Me.dt760_044.ProvEse_c2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_044.ProvEse_c2Column), value, Me.dt760_044.ProvEse_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ProvEse_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.ProvEse_c2Column), Me.dt760_044.ProvEse_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is a text column read through GetFieldString, and it is the only column here with
        ''' no flag-taking form.
        ''' </summary>
        Public Property FlagPerdPiena() As String
            Get
                ' FlagPerdPiena is read through GetFieldString rather than GetFieldlong. The
                ' getter returns whatever text that helper yields for the cell, not a number.
                Return GetFieldString(Me(Me.dt760_044.FlagPerdPienaColumn), Me.dt760_044.FlagPerdPienaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField receives a String here, a Long in the numeric setters and a Decimal in
                ' the Rit setters, so it accepts all three value types. Only this property takes
                ' text, because every other setter in the row is typed Long or Decimal.
                SetField(Me(Me.dt760_044.FlagPerdPienaColumn), value, Me.dt760_044.FlagPerdPienaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ReddPerd_EncSpPf and Reddito_ENC_PF, further down, are different columns with different
        ''' Column members. Writing one does not change the other.
        ''' </summary>
        Public Property ReddPerd_EncSpPf() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.ReddPerd_EncSpPfColumn), Me.dt760_044.ReddPerd_EncSpPfColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_044.ReddPerd_EncSpPfColumn), value, Me.dt760_044.ReddPerd_EncSpPfColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddPerd_EncSpPf(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.ReddPerd_EncSpPfColumn), Me.dt760_044.ReddPerd_EncSpPfColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PerdPN is its own column, apart from PerdNoCompPN and the other PN-suffixed columns
        ''' above. Its accessors address only PerdPNColumn.
        ''' </summary>
        Public Property PerdPN() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.PerdPNColumn), Me.dt760_044.PerdPNColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_044.PerdPNColumn), value, Me.dt760_044.PerdPNColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdPN(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.PerdPNColumn), Me.dt760_044.PerdPNColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The setter takes a Long. An Integer argument widens to it without loss, while a Decimal
        ''' or Double argument narrows, and under Option Strict On that narrowing needs an explicit
        ''' conversion.
        ''' </summary>
        Public Property PerditeAnno() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.PerditeAnnoColumn), Me.dt760_044.PerditeAnnoColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_044.PerditeAnnoColumn), value, Me.dt760_044.PerditeAnnoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerditeAnno(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.PerditeAnnoColumn), Me.dt760_044.PerditeAnnoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PerditeComp_c1 through PerditeComp_c3 are three separate Long columns. No property in
        ''' this row combines them, so a caller that wants their total must read and add all three.
        ''' </summary>
        Public Property PerditeComp_c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.PerditeComp_c1Column), Me.dt760_044.PerditeComp_c1Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_044.PerditeComp_c1Column), value, Me.dt760_044.PerditeComp_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerditeComp_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.PerditeComp_c1Column), Me.dt760_044.PerditeComp_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PerditeComp_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.PerditeComp_c2Column), Me.dt760_044.PerditeComp_c2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_044.PerditeComp_c2Column), value, Me.dt760_044.PerditeComp_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerditeComp_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.PerditeComp_c2Column), Me.dt760_044.PerditeComp_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PerditeComp_c3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.PerditeComp_c3Column), Me.dt760_044.PerditeComp_c3Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_044.PerditeComp_c3Column), value, Me.dt760_044.PerditeComp_c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerditeComp_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.PerditeComp_c3Column), Me.dt760_044.PerditeComp_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reddito_ENC_PF keeps the same pair of a read/write form and a flag-taking read form as
        ''' the other Long columns.
        ''' </summary>
        Public Property Reddito_ENC_PF() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.Reddito_ENC_PFColumn), Me.dt760_044.Reddito_ENC_PFColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_044.Reddito_ENC_PFColumn), value, Me.dt760_044.Reddito_ENC_PFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Reddito_ENC_PF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.Reddito_ENC_PFColumn), Me.dt760_044.Reddito_ENC_PFColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' RitPrec and RitProv are Decimal and read through GetFieldDec, unlike the Long amounts
        ''' above. Arithmetic that mixes them with the Long fields is carried out in Decimal.
        ''' </summary>
        Public Property RitPrec() As Decimal
            Get
                ' GetFieldDec returns a Decimal, so any fractional part stored in the cell is kept
                ' rather than rounded to a whole number as a Long would be.
                Return GetFieldDec(Me(Me.dt760_044.RitPrecColumn), Me.dt760_044.RitPrecColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                ' The value reaches SetField as a Decimal, so an amount such as 12.34 passes
                ' through unchanged. Assigning a Long to this property widens to Decimal without
                ' loss.
                SetField(Me(Me.dt760_044.RitPrecColumn), value, Me.dt760_044.RitPrecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This form passes the flag to GetFieldDec, just as the Long forms pass it to
        ''' GetFieldlong. Whether the flag changes the result depends only on that helper.
        ''' </summary>
        Public ReadOnly Property RitPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_044.RitPrecColumn), Me.dt760_044.RitPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Unlike RitPrec, RitProv has no flag-taking read form in this class, so only the plain
        ''' accessor is available for it.
        ''' </summary>
        Public Property RitProv() As Decimal
            Get
                ' RitProv reads its own column, separate from RitPrec, through the same
                ' GetFieldDec helper, so both return Decimal values.
                Return GetFieldDec(Me(Me.dt760_044.RitProvColumn), Me.dt760_044.RitProvColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_044.RitProvColumn), value, Me.dt760_044.RitProvColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
