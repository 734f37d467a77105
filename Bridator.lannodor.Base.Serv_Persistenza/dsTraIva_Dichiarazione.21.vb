Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _IVA_016Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' The plain getter always passes False as the negative flag, so E8Iva returns the same as
        ''' E8Iva(False). The same holds for every box below.
        ''' </summary>
        Public Property E8Iva() As Long
            Get
                ' Me(dtIVA_016.E8IvaColumn) goes through the DataRow indexer with a DataColumn
                ' object, so it reads the row's current version of the cell before GetFieldlong
                ' runs. On a deleted row that read throws DeletedRowInaccessibleException. A
                ' column object that belongs to a different table makes the indexer throw
                ' ArgumentException instead of returning a value.
                Return Me.GetFieldlong(Me(dtIVA_016.E8IvaColumn), dtIVA_016.E8IvaColumn.ColumnName, False)
            End Get
            Set
                ' The setter stores the value as given and has no flag. Sign handling happens only
                ' on reads, through the overload that takes the flag.
                Me.SetField(Me(dtIVA_016.E8IvaColumn), value, dtIVA_016.E8IvaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB allows overloading a property by parameter, so this read-only form shares bridator name
        ''' with the read/write one above. E8Iva(True) and E8Iva(False) read the same stored cell
        ''' and differ only in the flag handed to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property E8Iva(ByVal bolNegative As Boolean) As Long
            Get
                ' The indexer hands the cell over as an Object. This property does no conversion
                ' and no DBNull check of its own, so how an empty cell or the flag affects the
                ' Long result is decided entirely inside GetFieldlong.
                Return Me.GetFieldlong(Me(dtIVA_016.E8IvaColumn), dtIVA_016.E8IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each box follows one pattern: a read/write property and a read-only overload taking the
        ''' flag, both bound to one column. In every getter and setter the cell index and the
        ''' ColumnName argument must name the same column, or one column's cell would be passed with
        ''' another column's name.
        ''' </summary>
        Public Property E9Imp() As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E9ImpColumn), dtIVA_016.E9ImpColumn.ColumnName, False)
            End Get
            Set
                ' SetField gets the cell's value as it stands just before the write, together with
                ' the new value and the column name, so it sees the old and the new content side
                ' by side. Because that old value is read through the indexer, a write also needs
                ' a row whose current version is readable.
                Me.SetField(Me(dtIVA_016.E9ImpColumn), value, dtIVA_016.E9ImpColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flagged form has no Set block, so a line such as E9Imp(True) = x does not compile.
        ''' Every assignment must go through the argument-less E9Imp.
        ''' </summary>
        Public ReadOnly Property E9Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E9ImpColumn), dtIVA_016.E9ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E9Iva() As Long
            Get
                ' Worked example: after E9Iva = 120, both E9Iva and E9Iva(False) call GetFieldlong
                ' on the stored 120 with False. E9Iva(True) passes that same 120 with True, and
                ' whether the two readings differ is settled inside GetFieldlong, not here.
                Return Me.GetFieldlong(Me(dtIVA_016.E9IvaColumn), dtIVA_016.E9IvaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIVA_016.E9IvaColumn), value, dtIVA_016.E9IvaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E9Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E9IvaColumn), dtIVA_016.E9IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E10Imp() As Long
            Get
                ' With Option Strict Off, any narrowing between what GetFieldlong returns and the
                ' Long declared here happens implicitly. A value outside the Long range would
                ' therefore fail at run time when it is returned, not when the code is compiled.
                Return Me.GetFieldlong(Me(dtIVA_016.E10ImpColumn), dtIVA_016.E10ImpColumn.ColumnName, False)
            End Get
            Set
                ' Each setter indexes only its own column, so writing E10Imp leaves the E10Iva
                ' cell untouched. Keeping any relation between a box's Imp and Iva values is up to
                ' the caller.
                Me.SetField(Me(dtIVA_016.E10ImpColumn), value, dtIVA_016.E10ImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E10Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E10ImpColumn), dtIVA_016.E10ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E10Iva() As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E10IvaColumn), dtIVA_016.E10IvaColumn.ColumnName, False)
            End Get
            Set
                ' The new value reaches SetField as a Long, so a caller holding a wider or
                ' fractional number must convert it before assigning. The property itself applies
                ' no rounding or range check.
                Me.SetField(Me(dtIVA_016.E10IvaColumn), value, dtIVA_016.E10IvaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E10Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E10IvaColumn), dtIVA_016.E10IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E11Imp() As Long
            Get
                ' A read does not change the row, so calling E11Imp or E11Imp(flag) in any order
                ' or any number of times gives the same stored cell to GetFieldlong each time.
                Return Me.GetFieldlong(Me(dtIVA_016.E11ImpColumn), dtIVA_016.E11ImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIVA_016.E11ImpColumn), value, dtIVA_016.E11ImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E11Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E11ImpColumn), dtIVA_016.E11ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E11Iva() As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E11IvaColumn), dtIVA_016.E11IvaColumn.ColumnName, False)
            End Get
            Set
                ' The setter calls SetField once and does nothing else, so any row-state change,
                ' such as the row becoming Modified, depends on SetField and not on this property.
                Me.SetField(Me(dtIVA_016.E11IvaColumn), value, dtIVA_016.E11IvaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E11Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E11IvaColumn), dtIVA_016.E11IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' E20, E22 and E23 carry Ins and Rip columns besides Imp and Iva, while E9, E10, E11 and
        ''' E21 carry only Imp and Iva, and E8 only Iva.
        ''' </summary>
        Public Property E20Ins() As Long
            Get
                ' Ins, like the other parts of a box, is its own column on dtIVA_016. A change to
                ' E20Ins is never reflected in E20Rip, E20Imp or E20Iva unless some code outside
                ' these properties recalculates them.
                Return Me.GetFieldlong(Me(dtIVA_016.E20InsColumn), dtIVA_016.E20InsColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIVA_016.E20InsColumn), value, dtIVA_016.E20InsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E20Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E20InsColumn), dtIVA_016.E20InsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E20Rip() As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E20RipColumn), dtIVA_016.E20RipColumn.ColumnName, False)
            End Get
            Set
                ' Assigning the value the cell already holds still calls SetField. The property
                ' does not compare the old and new values itself; SetField receives both.
                Me.SetField(Me(dtIVA_016.E20RipColumn), value, dtIVA_016.E20RipColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E20Rip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E20RipColumn), dtIVA_016.E20RipColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E20Imp() As Long
            Get
                ' Example of the pattern: E20Imp = 500 followed by E20Imp returns whatever
                ' GetFieldlong gives for 500 with the flag False. Only E20Imp(True) passes True.
                Return Me.GetFieldlong(Me(dtIVA_016.E20ImpColumn), dtIVA_016.E20ImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIVA_016.E20ImpColumn), value, dtIVA_016.E20ImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E20Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E20ImpColumn), dtIVA_016.E20ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E20Iva() As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E20IvaColumn), dtIVA_016.E20IvaColumn.ColumnName, False)
            End Get
            Set
                ' As with every setter here, the column used in Me(...) and the one whose
                ' ColumnName is passed come from the same dtIVA_016 member. Editing only one of
                ' them would pair E20Iva's cell with another column's name.
                Me.SetField(Me(dtIVA_016.E20IvaColumn), value, dtIVA_016.E20IvaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E20Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E20IvaColumn), dtIVA_016.E20IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E21Imp() As Long
            Get
                ' E21 has only Imp and Iva, so code that walks the Ins and Rip parts of E20, E22
                ' and E23 has no E21Ins or E21Rip to read here.
                Return Me.GetFieldlong(Me(dtIVA_016.E21ImpColumn), dtIVA_016.E21ImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIVA_016.E21ImpColumn), value, dtIVA_016.E21ImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E21Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E21ImpColumn), dtIVA_016.E21ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E21Iva() As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E21IvaColumn), dtIVA_016.E21IvaColumn.ColumnName, False)
            End Get
            Set
                ' The value is stored as given. A negative Long is passed to SetField unchanged,
                ' since sign handling by the flag applies only to reads.
                Me.SetField(Me(dtIVA_016.E21IvaColumn), value, dtIVA_016.E21IvaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E21Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E21IvaColumn), dtIVA_016.E21IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E22Ins() As Long
            Get
                ' E22Ins is read the same way as E20Ins but through E22InsColumn. Copying a block
                ' from one box to another needs every column reference renamed, the cell index and
                ' the ColumnName argument alike.
                Return Me.GetFieldlong(Me(dtIVA_016.E22InsColumn), dtIVA_016.E22InsColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIVA_016.E22InsColumn), value, dtIVA_016.E22InsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E22Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E22InsColumn), dtIVA_016.E22InsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E22Rip() As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E22RipColumn), dtIVA_016.E22RipColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIVA_016.E22RipColumn), value, dtIVA_016.E22RipColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E22Rip(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's bolNegative is passed on untouched. Passing False gives exactly the
                ' same call as the plain E22Rip getter.
                Return Me.GetFieldlong(Me(dtIVA_016.E22RipColumn), dtIVA_016.E22RipColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E22Imp() As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E22ImpColumn), dtIVA_016.E22ImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIVA_016.E22ImpColumn), value, dtIVA_016.E22ImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E22Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E22ImpColumn), dtIVA_016.E22ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E22Iva() As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E22IvaColumn), dtIVA_016.E22IvaColumn.ColumnName, False)
            End Get
            Set
                ' The setter writes only the E22Iva cell. No total or derived box in this class is
                ' updated from it.
                Me.SetField(Me(dtIVA_016.E22IvaColumn), value, dtIVA_016.E22IvaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E22Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E22IvaColumn), dtIVA_016.E22IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E23Ins() As Long
            Get
                ' E23Ins reads its cell with the flag fixed at False, like every other plain
                ' getter in this class.
                Return Me.GetFieldlong(Me(dtIVA_016.E23InsColumn), dtIVA_016.E23InsColumn.ColumnName, False)
            End Get
            Set
                ' The last setter of the class follows the same single SetField call. Its current
                ' cell is read first, so a row whose current version can't be read fails here as
                ' well.
                Me.SetField(Me(dtIVA_016.E23InsColumn), value, dtIVA_016.E23InsColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
