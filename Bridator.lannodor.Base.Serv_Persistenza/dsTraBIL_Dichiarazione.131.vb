Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_008Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Exposes the cells of a _BIL_008Row as Long amounts, and each amount is a pair of
        ''' properties: a read-write one and a read-only overload that takes a Boolean. Reads pass
        ''' the cell value from Me.Item and the column name to GetFieldlong. Writes pass the current
        ''' cell value, the new Value and the same name to SetField. The column objects all come
        ''' from dtBIL_008. No property touches another property's column, so no call order is
        ''' required between them. The amounts fall into Irap and Ires groups of parts with Tot
        ''' columns, followed by three standalone amounts.
        ''' </summary>
        Public Property ImpIncrIrap() As Long
            Get
                ' The cell is looked up by the column object, not by name, and bridator column name is
                ' passed alongside it to GetFieldlong.
                Return GetFieldlong(Me.Item(dtBIL_008.ImpIncrIrapColumn), dtBIL_008.ImpIncrIrapColumn.ColumnName, False)
            End Get
            Set
                ' SetField receives the cell's current value, the new Value and the column name.
                ' Only this column is written, so no total is recomputed when a part changes.
                SetField(Me.Item(dtBIL_008.ImpIncrIrapColumn), Value, dtBIL_008.ImpIncrIrapColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload takes a Boolean argument and has no setter, so row.ImpIncrIrap(True) can
        ''' only read; assignments must use the parameterless form. The flag reaches GetFieldlong
        ''' unchanged as bridator third argument, and the plain getter always passes False, so
        ''' ImpIncrIrap and ImpIncrIrap(False) read the same way. Every other amount in this row
        ''' repeats this pair.
        ''' </summary>
        Public ReadOnly Property ImpIncrIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.ImpIncrIrapColumn), dtBIL_008.ImpIncrIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ImpUtIrap has the same shape as ImpIncrIrap but uses ImpUtIrapColumn. Each accessor
        ''' names its column object twice, once to fetch the cell and once for ColumnName. When a
        ''' pair is copied, both names must change together, or the value read and the name given to
        ''' GetFieldlong would belong to different columns.
        ''' </summary>
        Public Property ImpUtIrap() As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.ImpUtIrapColumn), dtBIL_008.ImpUtIrapColumn.ColumnName, False)
            End Get
            Set
                ' Value is a Long, so a fractional amount is converted before the call. With
                ' Option Strict Off that conversion is implicit and rounds to the nearest even
                ' integer on a tie, so 10.5 is stored as 10 and 11.5 as 12.
                SetField(Me.Item(dtBIL_008.ImpUtIrapColumn), Value, dtBIL_008.ImpUtIrapColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Overloading is by parameter, so row.ImpUtIrap with no argument binds to the read-write
        ''' form and row.ImpUtIrap(x) binds to this one. With Option Strict Off a numeric argument
        ''' is also accepted here: 1 converts to True and 0 to False.
        ''' </summary>
        Public ReadOnly Property ImpUtIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.ImpUtIrapColumn), dtBIL_008.ImpUtIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' A write here touches only ImpEscluseIrapColumn. Callers may therefore assign
        ''' ImpIncrIrap, ImpUtIrap and ImpEscluseIrap in any order without one assignment disturbing
        ''' another.
        ''' </summary>
        Public Property ImpEscluseIrap() As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.ImpEscluseIrapColumn), dtBIL_008.ImpEscluseIrapColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dtBIL_008.ImpEscluseIrapColumn), Value, dtBIL_008.ImpEscluseIrapColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpEscluseIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.ImpEscluseIrapColumn), dtBIL_008.ImpEscluseIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotImpIrap is stored in bridator own column, and nothing in this row derives it from
        ''' ImpIncrIrap, ImpUtIrap or ImpEscluseIrap. Whether it agrees with them depends on whoever
        ''' sets it.
        ''' </summary>
        Public Property TotImpIrap() As Long
            Get
                ' The flag is fixed to False here, so code that wants TotImpIrap read with True
                ' must call TotImpIrap(True) explicitly. The plain form never passes True.
                Return GetFieldlong(Me.Item(dtBIL_008.TotImpIrapColumn), dtBIL_008.TotImpIrapColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dtBIL_008.TotImpIrapColumn), Value, dtBIL_008.TotImpIrapColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotImpIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.TotImpIrapColumn), dtBIL_008.TotImpIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' DedIncrIres opens the Ires deduction trio of DedIncrIres, DedUtIres and DedEscluseIres,
        ''' whose stored total is TotDedIres. Unlike Irap, Ires has no Imp amounts among these
        ''' accessors.
        ''' </summary>
        Public Property DedIncrIres() As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.DedIncrIresColumn), dtBIL_008.DedIncrIresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dtBIL_008.DedIncrIresColumn), Value, dtBIL_008.DedIncrIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedIncrIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.DedIncrIresColumn), dtBIL_008.DedIncrIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedUtIres() As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.DedUtIresColumn), dtBIL_008.DedUtIresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dtBIL_008.DedUtIresColumn), Value, dtBIL_008.DedUtIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedUtIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.DedUtIresColumn), dtBIL_008.DedUtIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' DedEscluseIresColumn and DedEscluseIrapColumn differ by one letter and come from the
        ''' same table. A swap between them would still compile and would silently read or write the
        ''' other group's cell.
        ''' </summary>
        Public Property DedEscluseIres() As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.DedEscluseIresColumn), dtBIL_008.DedEscluseIresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dtBIL_008.DedEscluseIresColumn), Value, dtBIL_008.DedEscluseIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedEscluseIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.DedEscluseIresColumn), dtBIL_008.DedEscluseIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotDedIres is a stored column like TotImpIrap, and no accessor here sums DedIncrIres,
        ''' DedUtIres and DedEscluseIres into it.
        ''' </summary>
        Public Property TotDedIres() As Long
            Get
                ' This getter passes False like every plain getter, so the Boolean overload below
                ' is the only way to read TotDedIres with True.
                Return GetFieldlong(Me.Item(dtBIL_008.TotDedIresColumn), dtBIL_008.TotDedIresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dtBIL_008.TotDedIresColumn), Value, dtBIL_008.TotDedIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotDedIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.TotDedIresColumn), dtBIL_008.TotDedIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' DedIncrIrap begins the Irap deduction trio, which mirrors the Ires trio above property
        ''' for property. The two groups differ only in their dtBIL_008 column objects, so a change
        ''' made to one group does not carry over to the other.
        ''' </summary>
        Public Property DedIncrIrap() As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.DedIncrIrapColumn), dtBIL_008.DedIncrIrapColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dtBIL_008.DedIncrIrapColumn), Value, dtBIL_008.DedIncrIrapColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedIncrIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.DedIncrIrapColumn), dtBIL_008.DedIncrIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedUtIrap() As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.DedUtIrapColumn), dtBIL_008.DedUtIrapColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dtBIL_008.DedUtIrapColumn), Value, dtBIL_008.DedUtIrapColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedUtIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.DedUtIrapColumn), dtBIL_008.DedUtIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedEscluseIrap() As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.DedEscluseIrapColumn), dtBIL_008.DedEscluseIrapColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dtBIL_008.DedEscluseIrapColumn), Value, dtBIL_008.DedEscluseIrapColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedEscluseIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.DedEscluseIrapColumn), dtBIL_008.DedEscluseIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotDedIrap is stored, not computed from DedIncrIrap, DedUtIrap and DedEscluseIrap;
        ''' changing one of those leaves this value as it was.
        ''' </summary>
        Public Property TotDedIrap() As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.TotDedIrapColumn), dtBIL_008.TotDedIrapColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dtBIL_008.TotDedIrapColumn), Value, dtBIL_008.TotDedIrapColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotDedIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.TotDedIrapColumn), dtBIL_008.TotDedIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotIres, like TotIrap below, is a plain column; no accessor in this row combines other
        ''' amounts into either of them.
        ''' </summary>
        Public Property TotIres() As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.TotIresColumn), dtBIL_008.TotIresColumn.ColumnName, False)
            End Get
            Set
                ' A caller that fills TotIres by adding Long parts gets an OverflowException from
                ' VB's checked integer arithmetic if the sum passes Long.MaxValue. That happens
                ' before this setter runs.
                SetField(Me.Item(dtBIL_008.TotIresColumn), Value, dtBIL_008.TotIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotIres(ByVal bolNegative As Boolean) As Long
            Get
                ' TotIres(True) and TotIres(False) pass the same cell and column name and differ
                ' only in the flag. Any difference in their results therefore comes from
                ' GetFieldlong alone.
                Return GetFieldlong(Me.Item(dtBIL_008.TotIresColumn), dtBIL_008.TotIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotIrap() As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.TotIrapColumn), dtBIL_008.TotIrapColumn.ColumnName, False)
            End Get
            Set
                ' Like every setter in this row, this one has no range or sign check of its own. A
                ' negative Value such as -500 reaches SetField exactly as given.
                SetField(Me.Item(dtBIL_008.TotIrapColumn), Value, dtBIL_008.TotIrapColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.TotIrapColumn), dtBIL_008.TotIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' UtPerdEsPrecIres, AltreVarIres and AltreDedIrap are the last three pairs. None of them
        ''' has a Tot column among these accessors, and none belongs to the trios above.
        ''' </summary>
        Public Property UtPerdEsPrecIres() As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.UtPerdEsPrecIresColumn), dtBIL_008.UtPerdEsPrecIresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dtBIL_008.UtPerdEsPrecIresColumn), Value, dtBIL_008.UtPerdEsPrecIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UtPerdEsPrecIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.UtPerdEsPrecIresColumn), dtBIL_008.UtPerdEsPrecIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltreVarIres() As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.AltreVarIresColumn), dtBIL_008.AltreVarIresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dtBIL_008.AltreVarIresColumn), Value, dtBIL_008.AltreVarIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltreVarIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.AltreVarIresColumn), dtBIL_008.AltreVarIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' AltreDedIrap is the final pair. A new amount would repeat both properties with its own
        ''' column object and keep False in the plain getter, so that it reads like the rest.
        ''' </summary>
        Public Property AltreDedIrap() As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.AltreDedIrapColumn), dtBIL_008.AltreDedIrapColumn.ColumnName, False)
            End Get
            Set
                SetField(Me.Item(dtBIL_008.AltreDedIrapColumn), Value, dtBIL_008.AltreDedIrapColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltreDedIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dtBIL_008.AltreDedIrapColumn), dtBIL_008.AltreDedIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
