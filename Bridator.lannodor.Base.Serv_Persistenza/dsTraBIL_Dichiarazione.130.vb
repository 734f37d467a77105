' Gives typed access to the 17 columns of one BIL_008 row in the dsTraBIL_Dichiarazione data set.
' Each column has a read-write property and a read-only overload that takes bolNegative. Every
' getter fetches the raw cell through the row's default indexer, using the column object from
' dtBIL_008. It then passes that cell, the column name and a flag to the base-row helper, which is
' GetFieldDec for AliqIrap and GetFieldlong for all other columns. Every setter passes the new
' value and the column name to SetField. No property reads another, so they can be called in any
' order, and totals are never computed here.
Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_008Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The getter is the bolNegative overload below with the flag fixed at False, so
        ''' RisPrimaImpIres and RisPrimaImpIres(False) return the same value.
        ''' </summary>
        Public Property RisPrimaImpIres() As Long
            Get
                ' The cell value and the column name both come from the same column object, so
                ' GetFieldlong always receives a matching pair.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.RisPrimaImpIresColumn), Me.dtBIL_008.RisPrimaImpIresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' Writes go through SetField with the column name, the same way the getter reads;
                ' a direct assignment to Me(column) would bypass the base-class helper.
                Me.SetField(Me(Me.dtBIL_008.RisPrimaImpIresColumn), value, Me.dtBIL_008.RisPrimaImpIresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload differs from the property above only by its parameter list and has no
        ''' setter, so all writes to this column must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property RisPrimaImpIres(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded as the third argument with no logic of its own here, so
                ' any effect of the flag lies entirely inside GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.RisPrimaImpIresColumn), Me.dtBIL_008.RisPrimaImpIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property OnFiscIres() As Long
            Get
                ' The column is looked up on dtBIL_008 on every access and is not cached in the
                ' row.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.OnFiscIresColumn), Me.dtBIL_008.OnFiscIresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.OnFiscIresColumn), value, Me.dtBIL_008.OnFiscIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property OnFiscIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.OnFiscIresColumn), Me.dtBIL_008.OnFiscIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DiffAumIres() As Long
            Get
                ' DiffAumIres and DiffDimIres are separate columns; nothing in this class derives
                ' one from the other or checks their sign.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.DiffAumIresColumn), Me.dtBIL_008.DiffAumIresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.DiffAumIresColumn), value, Me.dtBIL_008.DiffAumIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiffAumIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.DiffAumIresColumn), Me.dtBIL_008.DiffAumIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DiffDimIres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.DiffDimIresColumn), Me.dtBIL_008.DiffDimIresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.DiffDimIresColumn), value, Me.dtBIL_008.DiffDimIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiffDimIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.DiffDimIresColumn), Me.dtBIL_008.DiffDimIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RisImpDiffIres() As Long
            Get
                ' RisImpDiffIres is stored, not computed from RisPrimaImpIres and the two Diff
                ' columns. Setting those columns leaves this one unchanged, so callers must write
                ' it themselves.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.RisImpDiffIresColumn), Me.dtBIL_008.RisImpDiffIresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.RisImpDiffIresColumn), value, Me.dtBIL_008.RisImpDiffIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RisImpDiffIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.RisImpDiffIresColumn), Me.dtBIL_008.RisImpDiffIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpIres() As Long
            Get
                ' ImpIres is likewise read from its own column and is never recalculated by these
                ' properties.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.ImpIresColumn), Me.dtBIL_008.ImpIresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.ImpIresColumn), value, Me.dtBIL_008.ImpIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.ImpIresColumn), Me.dtBIL_008.ImpIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SalIrap() As Long
            Get
                ' SalIrap starts the IRAP block, which follows the same pattern as the IRES
                ' columns above: a default flag of False and one column per property.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.SalIrapColumn), Me.dtBIL_008.SalIrapColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.SalIrapColumn), value, Me.dtBIL_008.SalIrapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SalIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.SalIrapColumn), Me.dtBIL_008.SalIrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the only Decimal field in the row; every other amount is a Long. Keep the type,
        ''' and the GetFieldDec call, when changing this property, or a rate would lose bridator
        ''' fractional part.
        ''' </summary>
        Public Property AliqIrap() As Decimal
            Get
                ' The only change from the Long pattern is GetFieldDec in place of GetFieldlong;
                ' the column name and the False default are passed in the same way.
                Return Me.GetFieldDec(Me(Me.dtBIL_008.AliqIrapColumn), Me.dtBIL_008.AliqIrapColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' With Option Strict Off, AliqIrap = 3.9 also compiles: the Double literal is
                ' implicitly converted to Decimal before it reaches SetField.
                Me.SetField(Me(Me.dtBIL_008.AliqIrapColumn), value, Me.dtBIL_008.AliqIrapColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload returns Decimal to match the plain property; changing the type of one
        ''' without the other would make the two forms return different types.
        ''' </summary>
        Public ReadOnly Property AliqIrap(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtBIL_008.AliqIrapColumn), Me.dtBIL_008.AliqIrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property OnFiscIrap() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.OnFiscIrapColumn), Me.dtBIL_008.OnFiscIrapColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.OnFiscIrapColumn), value, Me.dtBIL_008.OnFiscIrapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property OnFiscIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.OnFiscIrapColumn), Me.dtBIL_008.OnFiscIrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DiffAumIrap() As Long
            Get
                ' DiffAumIrap and DiffDimIrap mirror the IRES pair and are stored independently of
                ' each other.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.DiffAumIrapColumn), Me.dtBIL_008.DiffAumIrapColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.DiffAumIrapColumn), value, Me.dtBIL_008.DiffAumIrapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiffAumIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.DiffAumIrapColumn), Me.dtBIL_008.DiffAumIrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DiffDimIrap() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.DiffDimIrapColumn), Me.dtBIL_008.DiffDimIrapColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.DiffDimIrapColumn), value, Me.dtBIL_008.DiffDimIrapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiffDimIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.DiffDimIrapColumn), Me.dtBIL_008.DiffDimIrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SalIrapDiff() As Long
            Get
                ' SalIrapDiff is stored independently of SalIrap and of the two IRAP Diff columns,
                ' so writing any of those leaves it as it was.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.SalIrapDiffColumn), Me.dtBIL_008.SalIrapDiffColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.SalIrapDiffColumn), value, Me.dtBIL_008.SalIrapDiffColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SalIrapDiff(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.SalIrapDiffColumn), Me.dtBIL_008.SalIrapDiffColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpIrap() As Long
            Get
                ' ImpIrap, like ImpIres, must be set explicitly, because no setter here updates
                ' it.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.ImpIrapColumn), Me.dtBIL_008.ImpIrapColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.ImpIrapColumn), value, Me.dtBIL_008.ImpIrapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.ImpIrapColumn), Me.dtBIL_008.ImpIrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From here on the IRES amounts follow the IRAP block. Property order does not affect
        ''' storage, because each value is addressed by bridator own column object.
        ''' </summary>
        Public Property ImpIncrIres() As Long
            Get
                ' Same flow as the earlier Long columns: the plain getter passes False, and the
                ' overload passes the caller's flag through.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.ImpIncrIresColumn), Me.dtBIL_008.ImpIncrIresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.ImpIncrIresColumn), value, Me.dtBIL_008.ImpIncrIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpIncrIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.ImpIncrIresColumn), Me.dtBIL_008.ImpIncrIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpUtIres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.ImpUtIresColumn), Me.dtBIL_008.ImpUtIresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.ImpUtIresColumn), value, Me.dtBIL_008.ImpUtIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpUtIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.ImpUtIresColumn), Me.dtBIL_008.ImpUtIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpEscluseIres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.ImpEscluseIresColumn), Me.dtBIL_008.ImpEscluseIresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' With Option Strict Off, assigning a Decimal such as 1500.6D here compiles. The
                ' value is converted to Long, giving 1501, before SetField sees it, so any
                ' fraction is lost at this point.
                Me.SetField(Me(Me.dtBIL_008.ImpEscluseIresColumn), value, Me.dtBIL_008.ImpEscluseIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpEscluseIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.ImpEscluseIresColumn), Me.dtBIL_008.ImpEscluseIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotImpIres() As Long
            Get
                ' TotImpIres is the last column and is not computed from ImpIncrIres, ImpUtIres or
                ' ImpEscluseIres here, so a caller that changes any of those must also set
                ' TotImpIres.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotImpIresColumn), Me.dtBIL_008.TotImpIresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.TotImpIresColumn), value, Me.dtBIL_008.TotImpIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotImpIres(ByVal bolNegative As Boolean) As Long
            Get
                ' As with every overload in this row, this one only reads, and the flag has no
                ' effect beyond what GetFieldlong does with it.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotImpIresColumn), Me.dtBIL_008.TotImpIresColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class
End Class
