' Gives the nested row type typed read and write access to nineteen columns of its table. Each
' property reads or writes one column through the row's default indexer, using the column object
' exposed by dt760_289. Getters go through a GetField helper chosen by the property type, and
' setters go through SetField. Both receive the indexed value together with that column's
' ColumnName. Every Int64 property and the one Decimal property also has a read-only overload that
' takes a bolNegative flag and forwards it to the getter. The two overloads read the same column,
' so a value written through the plain setter is what both forms read back.
Partial Public Class ds760_289
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_289Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The parameterless form is the one that can be assigned, because the overload with
        ''' bolNegative is ReadOnly; any write to this column has to go through here.
        ''' </summary>
        Public Property NE2_EccImpEstPrec() As Int64
            Get
                ' Passing False here makes a plain read the same call as the overload with the
                ' flag set to False; for example, row.NE2_EccImpEstPrec and
                ' row.NE2_EccImpEstPrec(False) reach GetFieldlong with identical arguments.
                Return GetFieldlong(Me(dt760_289.NE2_EccImpEstPrecColumn), dt760_289.NE2_EccImpEstPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The column and bridator name are taken from the same DataColumn on every call.
                ' Renaming the column in the table therefore changes the name passed here with no
                ' edit to this file.
                SetField(Me(dt760_289.NE2_EccImpEstPrecColumn), value, dt760_289.NE2_EccImpEstPrecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB tells this overload apart from the read/write one by its parameter list alone, so a
        ''' caller writing row.NE2_EccImpEstPrec(True) reaches this getter.
        ''' </summary>
        Public ReadOnly Property NE2_EccImpEstPrec(ByVal bolNegative As Boolean) As Int64
            Get
                ' The caller's flag is passed through unchanged as the third argument; this is the
                ' only difference from the plain getter above.
                Return GetFieldlong(Me(dt760_289.NE2_EccImpEstPrecColumn), dt760_289.NE2_EccImpEstPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Follows the same pair pattern as the property above: a read/write form that fixes the
        ''' flag to False, plus a read-only form that forwards it.
        ''' </summary>
        Public Property NE2_CrEccEstPrec() As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE2_CrEccEstPrecColumn), dt760_289.NE2_CrEccEstPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The setter takes no flag, so bolNegative can only affect what reads return and
                ' never what is stored.
                SetField(Me(dt760_289.NE2_CrEccEstPrecColumn), value, dt760_289.NE2_CrEccEstPrecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads the same column as NE2_CrEccEstPrec without arguments; only the forwarded flag can
        ''' make the results differ.
        ''' </summary>
        Public ReadOnly Property NE2_CrEccEstPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE2_CrEccEstPrecColumn), dt760_289.NE2_CrEccEstPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each Int64 column repeats this shape, so adding a column means copying both the
        ''' read/write and the read-only blocks and pointing them at the new column object.
        ''' </summary>
        Public Property NE2_EccImpNazRes() As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE2_EccImpNazResColumn), dt760_289.NE2_EccImpNazResColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_289.NE2_EccImpNazResColumn), value, dt760_289.NE2_EccImpNazResColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Both overloads must name the same column object; if one is edited and the other is not,
        ''' reads through the two forms would silently come from different columns.
        ''' </summary>
        Public ReadOnly Property NE2_EccImpNazRes(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE2_EccImpNazResColumn), dt760_289.NE2_EccImpNazResColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The getter and setter index the row with the same column object, which keeps reads and
        ''' writes on one field.
        ''' </summary>
        Public Property NE2_EccImpEstRes() As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE2_EccImpEstResColumn), dt760_289.NE2_EccImpEstResColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_289.NE2_EccImpEstResColumn), value, dt760_289.NE2_EccImpEstResColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged overload reads the same column as the NE2_EccImpEstRes getter above, passing
        ''' the caller's flag instead of False.
        ''' </summary>
        Public ReadOnly Property NE2_EccImpEstRes(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE2_EccImpEstResColumn), dt760_289.NE2_EccImpEstResColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Last Int64 column of the NE2 group; it keeps the same pair of plain and flagged
        ''' accessors.
        ''' </summary>
        Public Property NE2_Debito() As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE2_DebitoColumn), dt760_289.NE2_DebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_289.NE2_DebitoColumn), value, dt760_289.NE2_DebitoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' For example, row.NE2_Debito(True) calls GetFieldlong with True, while row.NE2_Debito
        ''' calls it with False.
        ''' </summary>
        Public ReadOnly Property NE2_Debito(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE2_DebitoColumn), dt760_289.NE2_DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Unlike the Int64 columns, this Int16 property has no flagged overload, and its getter
        ''' passes only the indexed value and the column name.
        ''' </summary>
        Public Property NE2_CreInd() As Int16
            Get
                ' GetFieldShort takes two arguments, so there is no bolNegative flag to forward
                ' for this column.
                Return GetFieldShort(Me(dt760_289.NE2_CreIndColumn), dt760_289.NE2_CreIndColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_289.NE2_CreIndColumn), value, dt760_289.NE2_CreIndColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String columns use GetFieldString with two arguments and, like NE2_CreInd, have no
        ''' read-only overload.
        ''' </summary>
        Public Property NE3_CodEst() As String
            Get
                Return GetFieldString(Me(dt760_289.NE3_CodEstColumn), dt760_289.NE3_CodEstColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_289.NE3_CodEstColumn), value, dt760_289.NE3_CodEstColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Declared as String, so callers get back whatever text the column holds, through the same
        ''' two-argument getter as NE3_CodEst.
        ''' </summary>
        Public Property NE3_Anno() As String
            Get
                Return GetFieldString(Me(dt760_289.NE3_AnnoColumn), dt760_289.NE3_AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_289.NE3_AnnoColumn), value, dt760_289.NE3_AnnoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' First Int64 column of the NE3 group; it has the same pair of accessors as the NE2 Int64
        ''' columns.
        ''' </summary>
        Public Property NE3_ReddEst() As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE3_ReddEstColumn), dt760_289.NE3_ReddEstColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_289.NE3_ReddEstColumn), value, dt760_289.NE3_ReddEstColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards the caller's flag in place of the False used by the plain NE3_ReddEst getter.
        ''' </summary>
        Public ReadOnly Property NE3_ReddEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE3_ReddEstColumn), dt760_289.NE3_ReddEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same plain-plus-flagged layout; the setter writes through the row indexer with the
        ''' column's own name.
        ''' </summary>
        Public Property NE3_ImpEst() As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE3_ImpEstColumn), dt760_289.NE3_ImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_289.NE3_ImpEstColumn), value, dt760_289.NE3_ImpEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE3_ImpEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE3_ImpEstColumn), dt760_289.NE3_ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Both accessors of this property read the same column, so a write through the setter is
        ''' seen by either form.
        ''' </summary>
        Public Property NE3_ReddComp() As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE3_ReddCompColumn), dt760_289.NE3_ReddCompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_289.NE3_ReddCompColumn), value, dt760_289.NE3_ReddCompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE3_ReddComp(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE3_ReddCompColumn), dt760_289.NE3_ReddCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Follows the Int64 pattern unchanged; only the column object differs from its neighbours.
        ''' </summary>
        Public Property NE3_CrArt165() As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE3_CrArt165Column), dt760_289.NE3_CrArt165Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_289.NE3_CrArt165Column), value, dt760_289.NE3_CrArt165Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE3_CrArt165(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE3_CrArt165Column), dt760_289.NE3_CrArt165Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same read/write plus read-only flagged pair as the other Int64 columns.
        ''' </summary>
        Public Property NE3_ImpLorda() As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE3_ImpLordaColumn), dt760_289.NE3_ImpLordaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_289.NE3_ImpLordaColumn), value, dt760_289.NE3_ImpLordaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE3_ImpLorda(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE3_ImpLordaColumn), dt760_289.NE3_ImpLordaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The only Decimal column here, read through GetFieldDec; unlike the Int16 and String
        ''' columns, it keeps the three-argument getter and so accepts the flag.
        ''' </summary>
        Public Property NE3_Aliquota() As Decimal
            Get
                ' False is fixed here in the same way as in the Int64 getters, so row.NE3_Aliquota
                ' matches row.NE3_Aliquota(False).
                Return GetFieldDec(Me(dt760_289.NE3_AliquotaColumn), dt760_289.NE3_AliquotaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_289.NE3_AliquotaColumn), value, dt760_289.NE3_AliquotaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged Decimal overload forwards bolNegative to GetFieldDec just as the Int64
        ''' overloads forward it to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property NE3_Aliquota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_289.NE3_AliquotaColumn), dt760_289.NE3_AliquotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Int64 pattern resumes here after the Decimal column.
        ''' </summary>
        Public Property NE3_EccImpNaz() As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE3_EccImpNazColumn), dt760_289.NE3_EccImpNazColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_289.NE3_EccImpNazColumn), value, dt760_289.NE3_EccImpNazColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE3_EccImpNaz(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE3_EccImpNazColumn), dt760_289.NE3_EccImpNazColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Uses its own column object, distinct from that of NE2_EccImpEstPrec, so the two
        ''' properties read and write separate fields.
        ''' </summary>
        Public Property NE3_EccImpEst() As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE3_EccImpEstColumn), dt760_289.NE3_EccImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_289.NE3_EccImpEstColumn), value, dt760_289.NE3_EccImpEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE3_EccImpEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE3_EccImpEstColumn), dt760_289.NE3_EccImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same accessor pair, bound to the NE3_EccImpNazPrecColumn object for both reading and
        ''' writing.
        ''' </summary>
        Public Property NE3_EccImpNazPrec() As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE3_EccImpNazPrecColumn), dt760_289.NE3_EccImpNazPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_289.NE3_EccImpNazPrecColumn), value, dt760_289.NE3_EccImpNazPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE3_EccImpNazPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE3_EccImpNazPrecColumn), dt760_289.NE3_EccImpNazPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same accessor pair; the setter stores the value as given, and only reads can take a
        ''' flag.
        ''' </summary>
        Public Property NE3_EccImpNazNeg() As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE3_EccImpNazNegColumn), dt760_289.NE3_EccImpNazNegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_289.NE3_EccImpNazNegColumn), value, dt760_289.NE3_EccImpNazNegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE3_EccImpNazNeg(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE3_EccImpNazNegColumn), dt760_289.NE3_EccImpNazNegColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Last column of the row, still following the Int64 pair pattern.
        ''' </summary>
        Public Property NE3_CrEccNazPrec() As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE3_CrEccNazPrecColumn), dt760_289.NE3_CrEccNazPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_289.NE3_CrEccNazPrecColumn), value, dt760_289.NE3_CrEccNazPrecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with every flagged overload here, this one is ReadOnly, so assignments must use
        ''' NE3_CrEccNazPrec without arguments.
        ''' </summary>
        Public ReadOnly Property NE3_CrEccNazPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_289.NE3_CrEccNazPrecColumn), dt760_289.NE3_CrEccNazPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class


End Class
