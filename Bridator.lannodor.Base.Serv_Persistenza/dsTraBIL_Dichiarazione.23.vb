' Typed Long accessors for one row of the BIL_005 table in dsTraBIL_Dichiarazione, grouped by code
' (BI3 to BI7, then BII1) with Costo, FAmmo and FSval columns. Each column gets a read/write
' property that reads through GetFieldlong with the flag False and writes through SetField. Each
' column also gets a read-only overload that lets the caller choose that flag. Both base calls
' take the current cell value from the row's default indexer and the column name from the same
' column object held by dtBIL_005, so the row and the table definition must agree on every column.
' All state lives in the row's cells, and the properties keep no fields of their own.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_005Row
        Inherits DataRowBase
        ''' <summary>
        ''' Shadows hides every inherited member named CostoBI3 whatever its signature, so code
        ''' holding the row as DataRowBase reaches the base member and not this one; callers need a
        ''' _BIL_005Row reference to use these accessors.
        ''' </summary>
        Public Shadows Property CostoBI3() As Long
            Get
                ' One column object drives both arguments: indexing Me with it yields the stored
                ' cell value, and its ColumnName goes alongside, so value and name cannot drift
                ' apart as long as the same column is named in both places. The plain getter
                ' always sends False as the flag.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CostoBI3Column), dtBIL_005.CostoBI3Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' The setter mirrors the getter, passing the cell's current content, the new Long
                ' and the column name to SetField; this property itself does no conversion or
                ' range check, so any such rule lives in that base method.
                Me.SetField(Me(Me.dtBIL_005.CostoBI3Column), value, dtBIL_005.CostoBI3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload distinguished only by its Boolean parameter; it has no setter, so writes always
        ''' go through the parameterless CostoBI3.
        ''' </summary>
        Public Shadows ReadOnly Property CostoBI3(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded untouched, so CostoBI3(False) makes exactly the same
                ' GetFieldlong call as the parameterless CostoBI3, and only CostoBI3(True)
                ' differs.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CostoBI3Column), dtBIL_005.CostoBI3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' FAmmoBI3 repeats the CostoBI3 pattern with its own column from dtBIL_005 used for both
        ''' the index and the name.
        ''' </summary>
        Public Shadows Property FAmmoBI3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FAmmoBI3Column), dtBIL_005.FAmmoBI3Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_005.FAmmoBI3Column), value, dtBIL_005.FAmmoBI3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passing a value here is the only way to read FAmmoBI3 with the flag set to True, since
        ''' the plain getter fixes it at False.
        ''' </summary>
        Public Shadows ReadOnly Property FAmmoBI3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FAmmoBI3Column), dtBIL_005.FAmmoBI3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The FSval accessors are built the same way. Each one indexes bridator own column for the
        ''' value and takes the column name from that same column.
        ''' </summary>
        Public Shadows Property FSvalBI3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FSvalBI3Column), dtBIL_005.FSvalBI3Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_005.FSvalBI3Column), value, dtBIL_005.FSvalBI3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same forwarding as CostoBI3(bolNegative): FSvalBI3(False) equals FSvalBI3.
        ''' </summary>
        Public Shadows ReadOnly Property FSvalBI3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FSvalBI3Column), dtBIL_005.FSvalBI3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The BI4 group repeats the BI3 layout. When editing any accessor, the column inside
        ''' Me(...) and the one whose ColumnName is passed must be the same, because the compiler
        ''' cannot tell if a value is read from one column under another column's name.
        ''' </summary>
        Public Shadows Property CostoBI4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CostoBI4Column), dtBIL_005.CostoBI4Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_005.CostoBI4Column), value, dtBIL_005.CostoBI4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flagged form of CostoBI4; like the other flagged overloads it only reads.
        ''' </summary>
        Public Shadows ReadOnly Property CostoBI4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CostoBI4Column), dtBIL_005.CostoBI4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' FAmmoBI4 uses FAmmoBI4Column in all three places of the getter and the setter.
        ''' </summary>
        Public Shadows Property FAmmoBI4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FAmmoBI4Column), dtBIL_005.FAmmoBI4Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_005.FAmmoBI4Column), value, dtBIL_005.FAmmoBI4Column.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property FAmmoBI4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FAmmoBI4Column), dtBIL_005.FAmmoBI4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' FSvalBI4 follows the FSvalBI3 form, with the fixed False flag in the getter.
        ''' </summary>
        Public Shadows Property FSvalBI4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FSvalBI4Column), dtBIL_005.FSvalBI4Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_005.FSvalBI4Column), value, dtBIL_005.FSvalBI4Column.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property FSvalBI4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FSvalBI4Column), dtBIL_005.FSvalBI4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The BI5 group has the same three pairs as BI3 and BI4: Costo, FAmmo and FSval, each
        ''' plain plus flagged.
        ''' </summary>
        Public Shadows Property CostoBI5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CostoBI5Column), dtBIL_005.CostoBI5Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_005.CostoBI5Column), value, dtBIL_005.CostoBI5Column.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property CostoBI5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CostoBI5Column), dtBIL_005.CostoBI5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' FAmmoBI5 reads and writes only FAmmoBI5Column; no value is derived from the Costo or
        ''' FSval columns.
        ''' </summary>
        Public Shadows Property FAmmoBI5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FAmmoBI5Column), dtBIL_005.FAmmoBI5Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_005.FAmmoBI5Column), value, dtBIL_005.FAmmoBI5Column.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property FAmmoBI5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FAmmoBI5Column), dtBIL_005.FAmmoBI5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' FSvalBI5 getter and setter both pass FSvalBI5Column twice, once to index the row and
        ''' once for its name.
        ''' </summary>
        Public Shadows Property FSvalBI5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FSvalBI5Column), dtBIL_005.FSvalBI5Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_005.FSvalBI5Column), value, dtBIL_005.FSvalBI5Column.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property FSvalBI5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FSvalBI5Column), dtBIL_005.FSvalBI5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The BI6 group holds only two pairs, CostoBI6 and FSvalBI6, so code that walks the groups
        ''' by property name should not expect an FAmmo accessor for BI6 in this class.
        ''' </summary>
        Public Shadows Property CostoBI6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CostoBI6Column), dtBIL_005.CostoBI6Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_005.CostoBI6Column), value, dtBIL_005.CostoBI6Column.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property CostoBI6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CostoBI6Column), dtBIL_005.CostoBI6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' FSvalBI6 directly follows CostoBI6; the same read-with-False and write-through-SetField
        ''' rules apply.
        ''' </summary>
        Public Shadows Property FSvalBI6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FSvalBI6Column), dtBIL_005.FSvalBI6Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_005.FSvalBI6Column), value, dtBIL_005.FSvalBI6Column.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property FSvalBI6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FSvalBI6Column), dtBIL_005.FSvalBI6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The BI7 group returns to the full set of Costo, FAmmo and FSval pairs.
        ''' </summary>
        Public Shadows Property CostoBI7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CostoBI7Column), dtBIL_005.CostoBI7Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_005.CostoBI7Column), value, dtBIL_005.CostoBI7Column.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property CostoBI7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CostoBI7Column), dtBIL_005.CostoBI7Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' FAmmoBI7 uses FAmmoBI7Column both for the cell lookup and for the name passed to the
        ''' base call.
        ''' </summary>
        Public Shadows Property FAmmoBI7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FAmmoBI7Column), dtBIL_005.FAmmoBI7Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_005.FAmmoBI7Column), value, dtBIL_005.FAmmoBI7Column.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property FAmmoBI7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FAmmoBI7Column), dtBIL_005.FAmmoBI7Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' FSvalBI7 has a plain read/write form here and a flagged read-only form below, like every
        ''' other column in this class.
        ''' </summary>
        Public Shadows Property FSvalBI7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FSvalBI7Column), dtBIL_005.FSvalBI7Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_005.FSvalBI7Column), value, dtBIL_005.FSvalBI7Column.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property FSvalBI7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FSvalBI7Column), dtBIL_005.FSvalBI7Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The BII1 group opens a second numbering but keeps the exact accessor layout, reading
        ''' from CostoBII1Column, FAmmoBII1Column and FSvalBII1Column.
        ''' </summary>
        Public Shadows Property CostoBII1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CostoBII1Column), dtBIL_005.CostoBII1Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_005.CostoBII1Column), value, dtBIL_005.CostoBII1Column.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property CostoBII1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CostoBII1Column), dtBIL_005.CostoBII1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' FAmmoBII1 plain form: False flag on read, SetField with the column name on write.
        ''' </summary>
        Public Shadows Property FAmmoBII1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FAmmoBII1Column), dtBIL_005.FAmmoBII1Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_005.FAmmoBII1Column), value, dtBIL_005.FAmmoBII1Column.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property FAmmoBII1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FAmmoBII1Column), dtBIL_005.FAmmoBII1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' FSvalBII1 writes go through SetField with FSvalBII1Column, just like the reads.
        ''' </summary>
        Public Shadows Property FSvalBII1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FSvalBII1Column), dtBIL_005.FSvalBII1Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_005.FSvalBII1Column), value, dtBIL_005.FSvalBII1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Last flagged overload of the row; FSvalBII1(False) gives the same result as FSvalBII1.
        ''' </summary>
        Public Shadows ReadOnly Property FSvalBII1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FSvalBII1Column), dtBIL_005.FSvalBII1Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
