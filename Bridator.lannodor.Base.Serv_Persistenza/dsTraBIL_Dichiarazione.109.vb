' Typed Long accessors for the cells of a nested row class in the partial dataset, each one named
' after a column of dtBIL_006. Every column gets two members. A read-write property reads through
' GetFieldlong with a False flag and writes through SetField. A read-only overload takes a Boolean
' and passes it straight to GetFieldlong as that flag. Both members of a pair take the column
' object and its name from dtBIL_006, so the current cell value and the column name always reach
' the base helpers together.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_006Row
        Inherits DataRowBase

        ''' <summary>
        ''' Parameterless read-write accessor. It is the default way to get and set the column, and
        ''' it fixes the read flag at False. So CapSoc01 and CapSoc01(False) return the same value,
        ''' because both end in the same GetFieldlong call.
        ''' </summary>
        Public Property CapSoc01() As Long
            Get
                ' Three arguments go to GetFieldlong: the raw cell value from the row indexer, the
                ' column name, and the flag. Any conversion of that raw object to Long happens in
                ' the base helper, not here.
                Return GetFieldlong(Me(dtBIL_006.CapSoc01Column), dtBIL_006.CapSoc01Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the cell's current value, the new Long value and the column
                ' name. It does not receive a column index, so the base class works with the name
                ' alone to identify the field.
                Me.SetField(Me(dtBIL_006.CapSoc01Column), value, dtBIL_006.CapSoc01Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB picks this overload by bridator Boolean argument. It is ReadOnly, so the flag only
        ''' affects reads and there is no matching write path.
        ''' </summary>
        Public ReadOnly Property CapSoc01(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.CapSoc01Column), dtBIL_006.CapSoc01Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Second column of the CapSoc pair. Its getter, setter and flagged overload follow the
        ''' same three-call shape as CapSoc01, against CapSoc02Column instead.
        ''' </summary>
        Public Property CapSoc02() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.CapSoc02Column), dtBIL_006.CapSoc02Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.CapSoc02Column), value, dtBIL_006.CapSoc02Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Any Boolean the caller supplies reaches GetFieldlong unchanged. Calling this with False
        ''' gives the same result as the CapSoc02 property above.
        ''' </summary>
        Public ReadOnly Property CapSoc02(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.CapSoc02Column), dtBIL_006.CapSoc02Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' RisLeg01 repeats the pattern. Whatever GetFieldlong and SetField do for one column, they
        ''' do for every column in this class.
        ''' </summary>
        Public Property RisLeg01() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.RisLeg01Column), dtBIL_006.RisLeg01Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RisLeg01Column), value, dtBIL_006.RisLeg01Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged overload for RisLeg01. It has no setter, so assignments go through the
        ''' parameterless RisLeg01 property only.
        ''' </summary>
        Public ReadOnly Property RisLeg01(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.RisLeg01Column), dtBIL_006.RisLeg01Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' In RisLeg02, the getter, the setter and the overload all use RisLeg02Column. Renaming or
        ''' retyping that column affects all three together.
        ''' </summary>
        Public Property RisLeg02() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.RisLeg02Column), dtBIL_006.RisLeg02Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RisLeg02Column), value, dtBIL_006.RisLeg02Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RisLeg02(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.RisLeg02Column), dtBIL_006.RisLeg02Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AltreRis01 and AltreRis02 form the next 01/02 pair. The column reference appears twice
        ''' in each accessor, once for the indexer and once for ColumnName.
        ''' </summary>
        Public Property AltreRis01() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AltreRis01Column), dtBIL_006.AltreRis01Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.AltreRis01Column), value, dtBIL_006.AltreRis01Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltreRis01(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AltreRis01Column), dtBIL_006.AltreRis01Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' When adding a column pair, both the indexer argument and the ColumnName argument must
        ''' point at the same column. If one is changed without the other, the helpers get one
        ''' field's value under another field's name.
        ''' </summary>
        Public Property AltreRis02() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AltreRis02Column), dtBIL_006.AltreRis02Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.AltreRis02Column), value, dtBIL_006.AltreRis02Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltreRis02(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AltreRis02Column), dtBIL_006.AltreRis02Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' UtPerd01 follows the same read and write path as the other pairs. No range or sign check
        ''' happens in this class before the value goes to SetField.
        ''' </summary>
        Public Property UtPerd01() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.UtPerd01Column), dtBIL_006.UtPerd01Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.UtPerd01Column), value, dtBIL_006.UtPerd01Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property UtPerd01(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.UtPerd01Column), dtBIL_006.UtPerd01Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' UtPerd02 forwards its value to SetField as given, so any Long, zero or negative
        ''' included, reaches the base class unchanged.
        ''' </summary>
        Public Property UtPerd02() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.UtPerd02Column), dtBIL_006.UtPerd02Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.UtPerd02Column), value, dtBIL_006.UtPerd02Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property UtPerd02(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.UtPerd02Column), dtBIL_006.UtPerd02Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' RisNetto01 pairs with RisNetto02 below. The row keeps no relation between the two
        ''' columns: each is read and written independently.
        ''' </summary>
        Public Property RisNetto01() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.RisNetto01Column), dtBIL_006.RisNetto01Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RisNetto01Column), value, dtBIL_006.RisNetto01Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RisNetto01(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.RisNetto01Column), dtBIL_006.RisNetto01Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Setting RisNetto02 touches only RisNetto02Column. Any total that depends on it is a
        ''' separate column with its own setter.
        ''' </summary>
        Public Property RisNetto02() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.RisNetto02Column), dtBIL_006.RisNetto02Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RisNetto02Column), value, dtBIL_006.RisNetto02Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RisNetto02(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.RisNetto02Column), dtBIL_006.RisNetto02Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PatrNettoTer02 has no 01 partner among these accessors, so this is the only column here
        ''' with just an 02 variant.
        ''' </summary>
        Public Property PatrNettoTer02() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.PatrNettoTer02Column), dtBIL_006.PatrNettoTer02Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.PatrNettoTer02Column), value, dtBIL_006.PatrNettoTer02Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of PatrNettoTer02. It follows the same forwarding rule as every other
        ''' overload in this class.
        ''' </summary>
        Public ReadOnly Property PatrNettoTer02(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.PatrNettoTer02Column), dtBIL_006.PatrNettoTer02Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Totale columns are stored fields like the rest, with plain setters. Reading Totale01
        ''' returns what was last stored in the cell, not a sum of the other columns.
        ''' </summary>
        Public Property Totale01() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.Totale01Column), dtBIL_006.Totale01Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.Totale01Column), value, dtBIL_006.Totale01Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Totale01(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.Totale01Column), dtBIL_006.Totale01Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Because Totale02 is only stored, updating a component column does not change it. Callers
        ''' must set it themselves.
        ''' </summary>
        Public Property Totale02() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.Totale02Column), dtBIL_006.Totale02Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.Totale02Column), value, dtBIL_006.Totale02Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Totale02(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.Totale02Column), dtBIL_006.Totale02Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ElimPartCons01 uses the same GetFieldlong and SetField path, with a False read flag on
        ''' the parameterless getter.
        ''' </summary>
        Public Property ElimPartCons01() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.ElimPartCons01Column), dtBIL_006.ElimPartCons01Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.ElimPartCons01Column), value, dtBIL_006.ElimPartCons01Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ElimPartCons01(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.ElimPartCons01Column), dtBIL_006.ElimPartCons01Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ElimPartCons02 is the 02 member of the pair. Its setter writes only
        ''' ElimPartCons02Column.
        ''' </summary>
        Public Property ElimPartCons02() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.ElimPartCons02Column), dtBIL_006.ElimPartCons02Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.ElimPartCons02Column), value, dtBIL_006.ElimPartCons02Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ElimPartCons02(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.ElimPartCons02Column), dtBIL_006.ElimPartCons02Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ElimDiffVal01 begins the last column pair of the row.
        ''' </summary>
        Public Property ElimDiffVal01() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.ElimDiffVal01Column), dtBIL_006.ElimDiffVal01Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.ElimDiffVal01Column), value, dtBIL_006.ElimDiffVal01Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ElimDiffVal01(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.ElimDiffVal01Column), dtBIL_006.ElimDiffVal01Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ElimDiffVal02 ends the list of read-write accessors. Any column added later needs both
        ''' its property and its flagged overload to keep the pattern.
        ''' </summary>
        Public Property ElimDiffVal02() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.ElimDiffVal02Column), dtBIL_006.ElimDiffVal02Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.ElimDiffVal02Column), value, dtBIL_006.ElimDiffVal02Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The last flagged overload. Like every other overload in the class, it is read-only, and
        ''' the Boolean overload resolution chooses it over the parameterless property.
        ''' </summary>
        Public ReadOnly Property ElimDiffVal02(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.ElimDiffVal02Column), dtBIL_006.ElimDiffVal02Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
