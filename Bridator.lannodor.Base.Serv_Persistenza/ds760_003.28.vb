' Gives typed Long access to the numeric columns of a single row in the ds760_003 data set,
' through nested row class _760_003Row. Each figure has a read-write property and a read-only
' overload of the same name that takes a Boolean flag. Both reads go through GetFieldlong with the
' cell, the column name and a flag. Writes go through SetField(Of Long) with the cell, the new
' value and the column name. The column objects all come from the table reference dt760_003, so
' the row depends on that reference naming the table the row belongs to.
Partial Public Class ds760_003
     Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_003Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This is the default accessor for the figure. Bridator getter passes False as the sign flag,
        ''' so CapSociale_c1 and CapSociale_c1(False) always return the same value. Every figure in
        ''' this row repeats the same pattern, so a change to one accessor usually belongs in all of
        ''' them.
        ''' </summary>
        Public Property CapSociale_c1() As Long
            Get
                ' The column object selects the cell, and bridator ColumnName is passed separately.
                ' Both must come from the same column; a mismatched pair would hand the helper one
                ' column's value under another column's name.
                Return Me.GetFieldlong(Me(Me.dt760_003.CapSociale_c1Column), Me.dt760_003.CapSociale_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The argument order differs from the getter: cell, value, then name, with no
                ' flag. A copied line must keep this order, or the Long will be passed where the
                ' name is expected. Leaving out Me before dt760_003 still reaches the same member.
                Me.SetField(Of Long)(Me(dt760_003.CapSociale_c1Column), Value, dt760_003.CapSociale_c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload shares bridator name with the default property, because VB allows
        ''' properties to be overloaded by parameter list. Bridator only difference is that bolNegative
        ''' is passed to GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property CapSociale_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' Only a Get is declared, so a flag-aware write is not possible. Writes always go
                ' through the parameterless property. Callers choose the form by how they call it:
                ' row.CapSociale_c1 or row.CapSociale_c1(True).
                Return Me.GetFieldlong(Me(Me.dt760_003.CapSociale_c1Column), Me.dt760_003.CapSociale_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CapSociale spans four columns, c1 to c4. Each suffix refers to a separate column object
        ''' in dt760_003 and is not an index into one column.
        ''' </summary>
        Public Property CapSociale_c2() As Long
            Get
                ' If the c2 cell holds 1500, this getter hands the helper 1500 and the flag False.
                ' CapSociale_c2(True) hands the same cell with True, so any difference between the
                ' two results comes only from GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_003.CapSociale_c2Column), Me.dt760_003.CapSociale_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The value goes to SetField as the caller supplies it. Any sign rule the read
                ' flag applies is not applied here, so callers store the raw figure.
                Me.SetField(Of Long)(Me(dt760_003.CapSociale_c2Column), Value, dt760_003.CapSociale_c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This mirrors the c2 read above, with the flag passed by the caller. Changing the column
        ''' here without also changing it in the default property would make the two overloads read
        ''' different cells.
        ''' </summary>
        Public ReadOnly Property CapSociale_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.CapSociale_c2Column), Me.dt760_003.CapSociale_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' c3 follows the same two-property layout. Both properties read one cell, and only the
        ''' parameterless one can write.
        ''' </summary>
        Public Property CapSociale_c3() As Long
            Get
                ' The same column object appears twice in this call. Changing one and not the
                ' other pairs c3's value with another column's name.
                Return Me.GetFieldlong(Me(Me.dt760_003.CapSociale_c3Column), Me.dt760_003.CapSociale_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField(Of Long) fixes the stored type at compile time. A value outside the
                ' Long range fails at the caller's conversion, before this setter runs.
                Me.SetField(Of Long)(Me(dt760_003.CapSociale_c3Column), Value, dt760_003.CapSociale_c3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is forwarded to GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property CapSociale_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.CapSociale_c3Column), Me.dt760_003.CapSociale_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' c4 is the last CapSociale column. The next groups, Riserve through ImpDiff, each have c1
        ''' and c2.
        ''' </summary>
        Public Property CapSociale_c4() As Long
            Get
                ' This uses the default flag False.
                Return Me.GetFieldlong(Me(Me.dt760_003.CapSociale_c4Column), Me.dt760_003.CapSociale_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This writes the c4 cell under c4's own column name.
                Me.SetField(Of Long)(Me(dt760_003.CapSociale_c4Column), Value, dt760_003.CapSociale_c4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the flagged read of the same c4 cell.
        ''' </summary>
        Public ReadOnly Property CapSociale_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.CapSociale_c4Column), Me.dt760_003.CapSociale_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Riserve begins a two-column group. Adding a c3 column means adding both the property and
        ''' the overload, plus a Riserve_c3Column member on the table.
        ''' </summary>
        Public Property Riserve_c1() As Long
            Get
                ' This is a plain read with False.
                Return Me.GetFieldlong(Me(Me.dt760_003.Riserve_c1Column), Me.dt760_003.Riserve_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The column object and column name must stay paired on this line as well.
                Me.SetField(Of Long)(Me(dt760_003.Riserve_c1Column), Value, dt760_003.Riserve_c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The caller's flag reaches the helper unchanged.
        ''' </summary>
        Public ReadOnly Property Riserve_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.Riserve_c1Column), Me.dt760_003.Riserve_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Riserve_c2 reads its own column, not c1's.
        ''' </summary>
        Public Property Riserve_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.Riserve_c2Column), Me.dt760_003.Riserve_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The stored value is the one given, with no flag involved.
                Me.SetField(Of Long)(Me(dt760_003.Riserve_c2Column), Value, dt760_003.Riserve_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Riserve_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.Riserve_c2Column), Me.dt760_003.Riserve_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' UtiliEsPrec and UtiliEs below are separate column groups even though their names share a
        ''' prefix. Editing one group does not touch the other.
        ''' </summary>
        Public Property UtiliEsPrec_c1() As Long
            Get
                ' This reads UtiliEsPrec_c1Column, not UtiliEs_c1Column. The two names differ only
                ' by Prec, so a copied line can slip easily here.
                Return Me.GetFieldlong(Me(Me.dt760_003.UtiliEsPrec_c1Column), Me.dt760_003.UtiliEsPrec_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_003.UtiliEsPrec_c1Column), Value, dt760_003.UtiliEsPrec_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property UtiliEsPrec_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.UtiliEsPrec_c1Column), Me.dt760_003.UtiliEsPrec_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property UtiliEsPrec_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.UtiliEsPrec_c2Column), Me.dt760_003.UtiliEsPrec_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_003.UtiliEsPrec_c2Column), Value, dt760_003.UtiliEsPrec_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property UtiliEsPrec_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.UtiliEsPrec_c2Column), Me.dt760_003.UtiliEsPrec_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' UtiliEs_c1 has the same shape. Only the column object and column name change.
        ''' </summary>
        Public Property UtiliEs_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.UtiliEs_c1Column), Me.dt760_003.UtiliEs_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes to this cell affect only UtiliEs_c1. UtiliEsPrec_c1 is a different
                ' column.
                Me.SetField(Of Long)(Me(dt760_003.UtiliEs_c1Column), Value, dt760_003.UtiliEs_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property UtiliEs_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.UtiliEs_c1Column), Me.dt760_003.UtiliEs_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property UtiliEs_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.UtiliEs_c2Column), Me.dt760_003.UtiliEs_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_003.UtiliEs_c2Column), Value, dt760_003.UtiliEs_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property UtiliEs_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.UtiliEs_c2Column), Me.dt760_003.UtiliEs_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FinObblig has columns c1 and c2 and uses the standard getter, setter and overload trio.
        ''' </summary>
        Public Property FinObblig_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.FinObblig_c1Column), Me.dt760_003.FinObblig_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_003.FinObblig_c1Column), Value, dt760_003.FinObblig_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property FinObblig_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.FinObblig_c1Column), Me.dt760_003.FinObblig_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The c2 form of FinObblig also follows the standard pattern.
        ''' </summary>
        Public Property FinObblig_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.FinObblig_c2Column), Me.dt760_003.FinObblig_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_003.FinObblig_c2Column), Value, dt760_003.FinObblig_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property FinObblig_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.FinObblig_c2Column), Me.dt760_003.FinObblig_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Banche c1 and c2 follow the standard pattern.
        ''' </summary>
        Public Property Banche_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.Banche_c1Column), Me.dt760_003.Banche_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_003.Banche_c1Column), Value, dt760_003.Banche_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Banche_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.Banche_c1Column), Me.dt760_003.Banche_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Banche_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.Banche_c2Column), Me.dt760_003.Banche_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_003.Banche_c2Column), Value, dt760_003.Banche_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Banche_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.Banche_c2Column), Me.dt760_003.Banche_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AltrePass c1 and c2 follow the same accessor layout.
        ''' </summary>
        Public Property AltrePass_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.AltrePass_c1Column), Me.dt760_003.AltrePass_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_003.AltrePass_c1Column), Value, dt760_003.AltrePass_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltrePass_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.AltrePass_c1Column), Me.dt760_003.AltrePass_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltrePass_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.AltrePass_c2Column), Me.dt760_003.AltrePass_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_003.AltrePass_c2Column), Value, dt760_003.AltrePass_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltrePass_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.AltrePass_c2Column), Me.dt760_003.AltrePass_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpDiff c1 and c2 keep this same structure.
        ''' </summary>
        Public Property ImpDiff_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.ImpDiff_c1Column), Me.dt760_003.ImpDiff_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_003.ImpDiff_c1Column), Value, dt760_003.ImpDiff_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpDiff_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.ImpDiff_c1Column), Me.dt760_003.ImpDiff_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpDiff_c2() As Long
            Get
                ' With the default flag, ImpDiff_c2 equals ImpDiff_c2(False), because both pass
                ' False.
                Return Me.GetFieldlong(Me(Me.dt760_003.ImpDiff_c2Column), Me.dt760_003.ImpDiff_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_003.ImpDiff_c2Column), Value, dt760_003.ImpDiff_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpDiff_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.ImpDiff_c2Column), Me.dt760_003.ImpDiff_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fondi_c1 is the last figure in the row. It is also the only Fondi column declared here,
        ''' so there is no Fondi_c2 property to keep in step with it.
        ''' </summary>
        Public Property Fondi_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.Fondi_c1Column), Me.dt760_003.Fondi_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The write path for Fondi_c1 matches the other setters.
                Me.SetField(Of Long)(Me(dt760_003.Fondi_c1Column), Value, dt760_003.Fondi_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Fondi_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' This last flagged read follows the overload rule above: the flag from the caller
                ' is forwarded to GetFieldlong unchanged.
                Return Me.GetFieldlong(Me(Me.dt760_003.Fondi_c1Column), Me.dt760_003.Fondi_c1Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class
     
End Class
