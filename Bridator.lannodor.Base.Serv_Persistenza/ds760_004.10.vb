' Gives typed Long access to the amount columns of one row in the ds760_004 data set, through the
' nested row class _760_004Row built on DataRowBase. Every property takes its column object from
' dt760_004, indexes this row with it through Me.Item, and hands the cell content and the column
' name to GetFieldlong or SetField. Those two inherited helpers do all conversion and storage, so
' the properties keep no state of their own beyond the row's cells. Each property touches only its
' own column, so the properties can be read or written in any order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_004

    Inherits DataSetBase

    Partial Public Class _760_004Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each amount column is exposed twice: a read/write property with no arguments, and a
        ''' read-only overload taking bolNegative. Visual Basic tells them apart by their
        ''' parameter lists, so both can share one name. In every block both getters and the
        ''' setter must name the same column. The column object picks the cell, and bridator
        ''' ColumnName is passed as a separate argument. A copied block where only one of the
        ''' two is renamed would read or write one cell while passing another column's name.
        ''' </summary>
        Public Property PerdPart_c2_Ires() As Long
            Get
                ' Me.Item(column) is the DataRow indexer taking a DataColumn, so the current cell
                ' content reaches GetFieldlong as Object and the Long conversion happens there. If
                ' the column object belongs to another table, the indexer throws ArgumentException
                ' before GetFieldlong is called.
                Return GetFieldlong(Me.Item(dt760_004.PerdPart_c2_IresColumn), dt760_004.PerdPart_c2_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' The setter checks nothing about value. Any sign or range rule for the stored
                ' amount is applied inside SetField, which also receives the cell's present
                ' content and the column name.
                SetField(Me.Item(dt760_004.PerdPart_c2_IresColumn), value, dt760_004.PerdPart_c2_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' bolNegative is passed to GetFieldlong unchanged and is not inspected here. Bridator
        ''' effect on a negative amount is therefore decided in GetFieldlong, the same way for
        ''' every column in this row. This getter reads the same cell as the plain property, so
        ''' a value stored through the setter is what both forms start from.
        ''' </summary>
        Public ReadOnly Property PerdPart_c2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_004.PerdPart_c2_IresColumn), dt760_004.PerdPart_c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A setter writes only the column named in its own block, so assigning this amount leaves
        ''' the PerdPart_c2_Ires cell and every other cell of the row unchanged.
        ''' </summary>
        Public Property PerdNoCompIll_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_004.PerdNoCompIll_IresColumn), dt760_004.PerdNoCompIll_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_004.PerdNoCompIll_IresColumn), value, dt760_004.PerdNoCompIll_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Because this overload has no setter, a caller writing row.PerdNoCompIll_Ires(True) = x
        ''' gets a compile error. Only the argument-free form can be assigned.
        ''' </summary>
        Public ReadOnly Property PerdNoCompIll_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_004.PerdNoCompIll_IresColumn), dt760_004.PerdNoCompIll_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLib_c1_Ires() As Long
            Get
                ' The DataRow indexer reads the Current version of the cell. On a row that has
                ' been deleted, that read throws DeletedRowInaccessibleException before
                ' GetFieldlong is reached, so both getter forms fail the same way on such rows.
                Return GetFieldlong(Me.Item(dt760_004.ErogLib_c1_IresColumn), dt760_004.ErogLib_c1_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_004.ErogLib_c1_IresColumn), value, dt760_004.ErogLib_c1_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Suppose the cell holds -1200. The plain getter and this overload, called with True or
        ''' with False, all hand -1200 to GetFieldlong. Only the extra flag differs, so any
        ''' difference in their results comes from GetFieldlong.
        ''' </summary>
        Public ReadOnly Property ErogLib_c1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_004.ErogLib_c1_IresColumn), dt760_004.ErogLib_c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ProvEse_c1_Ires() As Long
            Get
                ' The column name is read from ColumnName at every call rather than written as a
                ' literal. If the column is renamed in the table definition, the name passed here
                ' follows it with no edit in this file.
                Return GetFieldlong(Me.Item(dt760_004.ProvEse_c1_IresColumn), dt760_004.ProvEse_c1_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' value is already a Long, so an out-of-range number fails in the caller's
                ' conversion to Long, not here. For example, a Decimal of 1E+19 overflows before
                ' the setter runs.
                SetField(Me.Item(dt760_004.ProvEse_c1_IresColumn), value, dt760_004.ProvEse_c1_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ProvEse_c1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_004.ProvEse_c1_IresColumn), dt760_004.ProvEse_c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdTrasfLim_Ires() As Long
            Get
                ' Each use of dt760_004 here is evaluated as the call runs. If dt760_004 is
                ' Nothing at that point, the access throws NullReferenceException before the row
                ' is touched.
                Return GetFieldlong(Me.Item(dt760_004.PerdTrasfLim_IresColumn), dt760_004.PerdTrasfLim_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_004.PerdTrasfLim_IresColumn), value, dt760_004.PerdTrasfLim_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdTrasfLim_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_004.PerdTrasfLim_IresColumn), dt760_004.PerdTrasfLim_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdTrasfPiena_Ires() As Long
            Get
                ' The plain and limited transfer amounts live in separate columns. No code here
                ' keeps them consistent with each other, and each holds exactly what its own
                ' setter last wrote.
                Return GetFieldlong(Me.Item(dt760_004.PerdTrasfPiena_IresColumn), dt760_004.PerdTrasfPiena_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_004.PerdTrasfPiena_IresColumn), value, dt760_004.PerdTrasfPiena_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdTrasfPiena_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_004.PerdTrasfPiena_IresColumn), dt760_004.PerdTrasfPiena_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ACE_SP_Ires() As Long
            Get
                ' GetFieldlong receives both the cell content and the name. The name is the only
                ' thing it can use to tell this column apart from others holding the same value.
                Return GetFieldlong(Me.Item(dt760_004.ACE_SP_IresColumn), dt760_004.ACE_SP_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_004.ACE_SP_IresColumn), value, dt760_004.ACE_SP_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ACE_SP_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_004.ACE_SP_IresColumn), dt760_004.ACE_SP_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ConiugalePF_Ires() As Long
            Get
                ' Like every getter in this row, reading here has no side effect visible in the
                ' shown code, so it can be called before or after any setter.
                Return GetFieldlong(Me.Item(dt760_004.ConiugalePF_IresColumn), dt760_004.ConiugalePF_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_004.ConiugalePF_IresColumn), value, dt760_004.ConiugalePF_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ConiugalePF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_004.ConiugalePF_IresColumn), dt760_004.ConiugalePF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddImprPF_Ires() As Long
            Get
                ' The same column object is looked up twice on this line, once to index the row
                ' and once for the name. Both lookups must stay on ReddImprPF_IresColumn.
                Return GetFieldlong(Me.Item(dt760_004.ReddImprPF_IresColumn), dt760_004.ReddImprPF_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_004.ReddImprPF_IresColumn), value, dt760_004.ReddImprPF_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddImprPF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_004.ReddImprPF_IresColumn), dt760_004.ReddImprPF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ConReddMin_Ires() As Long
            Get
                ' None of the properties here derive this value from any other cell. A figure
                ' computed elsewhere has to be stored through the setter before the getters can
                ' return it.
                Return GetFieldlong(Me.Item(dt760_004.ConReddMin_IresColumn), dt760_004.ConReddMin_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_004.ConReddMin_IresColumn), value, dt760_004.ConReddMin_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ConReddMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_004.ConReddMin_IresColumn), dt760_004.ConReddMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImprReddMin_Ires() As Long
            Get
                ' Once Me.Item(...) has been evaluated, GetFieldlong gets a value that has been
                ' read out of the row, not a link back to it. Changing that argument inside the
                ' helper therefore cannot change what the next read of this column returns, unless
                ' the helper writes the row itself.
                Return GetFieldlong(Me.Item(dt760_004.ImprReddMin_IresColumn), dt760_004.ImprReddMin_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_004.ImprReddMin_IresColumn), value, dt760_004.ImprReddMin_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImprReddMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_004.ImprReddMin_IresColumn), dt760_004.ImprReddMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ConPerdNoComp_Ires() As Long
            Get
                ' The count-like and amount-like pairs, ConPerdNoComp_Ires here and
                ' ImpPerdNoComp_Ires below, are stored independently. No property ties one to the
                ' other.
                Return GetFieldlong(Me.Item(dt760_004.ConPerdNoComp_IresColumn), dt760_004.ConPerdNoComp_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_004.ConPerdNoComp_IresColumn), value, dt760_004.ConPerdNoComp_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ConPerdNoComp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_004.ConPerdNoComp_IresColumn), dt760_004.ConPerdNoComp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpPerdNoComp_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_004.ImpPerdNoComp_IresColumn), dt760_004.ImpPerdNoComp_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_004.ImpPerdNoComp_IresColumn), value, dt760_004.ImpPerdNoComp_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpPerdNoComp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_004.ImpPerdNoComp_IresColumn), dt760_004.ImpPerdNoComp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerditePrec_Ires() As Long
            Get
                ' This block reads and writes only PerditePrec_IresColumn. Keeping it in step with
                ' the loss columns above is left to the code that calls these setters.
                Return GetFieldlong(Me.Item(dt760_004.PerditePrec_IresColumn), dt760_004.PerditePrec_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_004.PerditePrec_IresColumn), value, dt760_004.PerditePrec_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerditePrec_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_004.PerditePrec_IresColumn), dt760_004.PerditePrec_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CompNegDivAltriPF() As Long
            Get
                ' This block and the three after it carry no _Ires suffix in their names, but they
                ' are built the same way: one column object per block, passed to GetFieldlong and
                ' SetField.
                Return GetFieldlong(Me.Item(dt760_004.CompNegDivAltriPFColumn), dt760_004.CompNegDivAltriPFColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_004.CompNegDivAltriPFColumn), value, dt760_004.CompNegDivAltriPFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CompNegDivAltriPF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_004.CompNegDivAltriPFColumn), dt760_004.CompNegDivAltriPFColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CompNegDivAltAPF() As Long
            Get
                ' CompNegDivAltAPF differs from CompNegDivAltriPF above only in a few letters. The
                ' Column objects in both getters and in the setter must keep the matching
                ' spelling, or the block will quietly target the other cell.
                Return GetFieldlong(Me.Item(dt760_004.CompNegDivAltAPFColumn), dt760_004.CompNegDivAltAPFColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_004.CompNegDivAltAPFColumn), value, dt760_004.CompNegDivAltAPFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CompNegDivAltAPF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_004.CompNegDivAltAPFColumn), dt760_004.CompNegDivAltAPFColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCompNegPF() As Long
            Get
                ' TotCompNegPF is not computed from CompNegDivAltriPF or CompNegDivAltAPF anywhere
                ' in this class. It returns whatever was last stored in its own column, even when
                ' that differs from the sum of the two.
                Return GetFieldlong(Me.Item(dt760_004.TotCompNegPFColumn), dt760_004.TotCompNegPFColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_004.TotCompNegPFColumn), value, dt760_004.TotCompNegPFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotCompNegPF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_004.TotCompNegPFColumn), dt760_004.TotCompNegPFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' When a new amount column is added, it follows this block's form. The column object must
        ''' already exist on dt760_004, and it must be used in both getters and in the setter.
        ''' </summary>
        Public Property IrapDipendente() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_004.IrapDipendenteColumn), dt760_004.IrapDipendenteColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_004.IrapDipendenteColumn), value, dt760_004.IrapDipendenteColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IrapDipendente(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing bolNegative by value means GetFieldlong cannot change the caller's flag,
                ' whatever it does with it.
                Return GetFieldlong(Me.Item(dt760_004.IrapDipendenteColumn), dt760_004.IrapDipendenteColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
