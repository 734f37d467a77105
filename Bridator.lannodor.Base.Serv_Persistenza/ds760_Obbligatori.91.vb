' Gives the ds760_Obbligatori dataset's _760_032Row rows typed Decimal access to the columns of
' dt760_032, so callers use property names instead of column lookups. Every getter takes one path:
' the row's indexer, keyed by the column object, fetches the cell's current content, and
' GetFieldDec receives that content, the column's name and a Boolean. Every setter hands the
' current content, the new Decimal and the column's name to SetField. The row keeps no state of
' its own besides its cells, and no member calls another, so the members can be used in any order.
' Under Option Strict Off, late binding and implicit narrowing conversions compile in this file,
' so a type mismatch in these calls shows up only at run time.
Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Every amount in this row follows one pattern: a read/write property with no parameter,
        ''' plus a read-only overload that takes a Boolean. A new field needs bridator column on the
        ''' table and both members here, with the column object and bridator name taken from the same
        ''' column.
        ''' </summary>
        Public Property TR3VRataTot_Ban_19() As Decimal
            Get
                ' The cell's raw content is fetched first and GetFieldDec turns it into the
                ' returned Decimal; the fixed False is all that sets this getter apart from the
                ' overload below.
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_Ban_19Column), Me.dt760_032.TR3VRataTot_Ban_19Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The first argument is the cell's present content, not the column object, so
                ' SetField receives the old value, the new Decimal and the column's name, and the
                ' name is all it gets to tell which cell is meant.
                Me.SetField(Me(Me.dt760_032.TR3VRataTot_Ban_19Column), value, Me.dt760_032.TR3VRataTot_Ban_19Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB tells this overload apart from the property above only by bridator Boolean parameter. It
        ''' reads the same column, so it sees whatever the read/write form last stored. The only
        ''' difference is that the caller's flag reaches GetFieldDec instead of False.
        ''' </summary>
        Public ReadOnly Property TR3VRataTot_Ban_19(bolNegative As Boolean) As Decimal
            Get
                ' Example: after row.TR3VRataTot_Ban_19 = 12.5D, a call to
                ' row.TR3VRataTot_Ban_19(True) reads that same stored 12.5 and passes True where
                ' the parameterless form passes False; GetFieldDec alone decides what the flag
                ' does to the number.
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_Ban_19Column), Me.dt760_032.TR3VRataTot_Ban_19Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This member is bound to TR3VIRataTot_Ban_19Column, not the V column above. The two names
        ''' differ by one letter, so a slip in either argument binds the member to the other amount.
        ''' </summary>
        Public Property TR3VIRataTot_Ban_19() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VIRataTot_Ban_19Column), Me.dt760_032.TR3VIRataTot_Ban_19Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Because the parameter is Decimal, a caller's Integer is widened and, with Option
                ' Strict Off, a Double is narrowed to Decimal before SetField sees it.
                Me.SetField(Me(Me.dt760_032.TR3VIRataTot_Ban_19Column), value, Me.dt760_032.TR3VIRataTot_Ban_19Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' row.TR3VIRataTot_Ban_19(True) is an indexed property read, not a method call. It is
        ''' ReadOnly and cannot be assigned, so writes must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property TR3VIRataTot_Ban_19(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VIRataTot_Ban_19Column), Me.dt760_032.TR3VIRataTot_Ban_19Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The IV variant carries the 20 suffix while the V and VI members around it carry 19. Each
        ''' suffix names a separate column, so choosing the suffix chooses the stored amount.
        ''' </summary>
        Public Property TR3IVRataTot_Add_20() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_Add_20Column), Me.dt760_032.TR3IVRataTot_Add_20Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Example: for row.TR3IVRataTot_Add_20 = 100D with 80 in the cell, the indexer
                ' yields 80 first, and SetField is then called with 80, 100D and this column's
                ' name.
                Me.SetField(Me(Me.dt760_032.TR3IVRataTot_Add_20Column), value, Me.dt760_032.TR3IVRataTot_Add_20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR3IVRataTot_Add_20(bolNegative As Boolean) As Decimal
            Get
                ' The flag goes to GetFieldDec unchanged, so True and False read the same cell and
                ' differ only in what GetFieldDec does with them.
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_Add_20Column), Me.dt760_032.TR3IVRataTot_Add_20Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Add_19 here and TR3VRataTot_Add_20 at the end of the row are bound to different columns,
        ''' so setting one leaves the other as it was.
        ''' </summary>
        Public Property TR3VRataTot_Add_19() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_Add_19Column), Me.dt760_032.TR3VRataTot_Add_19Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TR3VRataTot_Add_19Column), value, Me.dt760_032.TR3VRataTot_Add_19Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR3VRataTot_Add_19(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_Add_19Column), Me.dt760_032.TR3VRataTot_Add_19Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like the V form above, the getter and setter both take the column object and its name
        ''' from TR3VIRataTot_Add_19Column, so both point at the same cell.
        ''' </summary>
        Public Property TR3VIRataTot_Add_19() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VIRataTot_Add_19Column), Me.dt760_032.TR3VIRataTot_Add_19Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TR3VIRataTot_Add_19Column), value, Me.dt760_032.TR3VIRataTot_Add_19Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR3VIRataTot_Add_19(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VIRataTot_Add_19Column), Me.dt760_032.TR3VIRataTot_Add_19Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Con_20 follows the same two-member pattern. Its setter and both getters must keep naming
        ''' TR3IVRataTot_Con_20Column, or a read returns a different cell than the last write.
        ''' </summary>
        Public Property TR3IVRataTot_Con_20() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_Con_20Column), Me.dt760_032.TR3IVRataTot_Con_20Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TR3IVRataTot_Con_20Column), value, Me.dt760_032.TR3IVRataTot_Con_20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR3IVRataTot_Con_20(bolNegative As Boolean) As Decimal
            Get
                ' The indexer is evaluated before GetFieldDec runs, so a column object that does
                ' not belong to this row's table fails at that lookup.
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_Con_20Column), Me.dt760_032.TR3IVRataTot_Con_20Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The ImpSos20 fields follow the same pattern. Each one reads and writes only bridator own
        ''' column; no member of this row derives one field from another.
        ''' </summary>
        Public Property ImpSos20_Q09_5() As Decimal
            Get
                ' Q09_5 and Q14_5 have no _6 counterpart, unlike Q92Sup and Q93Sup below, so they
                ' have just one pair of members each.
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q09_5Column), Me.dt760_032.ImpSos20_Q09_5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' SetField gets no Boolean, so a write stores the Decimal as given however a later
                ' read passes its flag.
                Me.SetField(Me(Me.dt760_032.ImpSos20_Q09_5Column), value, Me.dt760_032.ImpSos20_Q09_5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSos20_Q09_5(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q09_5Column), Me.dt760_032.ImpSos20_Q09_5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos20_Q14_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q14_5Column), Me.dt760_032.ImpSos20_Q14_5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.ImpSos20_Q14_5Column), value, Me.dt760_032.ImpSos20_Q14_5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A read through this overload never changes the cell, so calling it with True and then
        ''' False can be done in either order.
        ''' </summary>
        Public ReadOnly Property ImpSos20_Q14_5(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q14_5Column), Me.dt760_032.ImpSos20_Q14_5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos20_Q92Sup_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q92Sup_5Column), Me.dt760_032.ImpSos20_Q92Sup_5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Assigning here leaves ImpSos20_Q92Sup_6 as it was, because that member names its
                ' own column.
                Me.SetField(Me(Me.dt760_032.ImpSos20_Q92Sup_5Column), value, Me.dt760_032.ImpSos20_Q92Sup_5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSos20_Q92Sup_5(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q92Sup_5Column), Me.dt760_032.ImpSos20_Q92Sup_5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q92Sup has a _5 and a _6 column, each with bridator own pair of members. Swapping the suffix
        ''' in one argument but not the other mixes two columns in a single call.
        ''' </summary>
        Public Property ImpSos20_Q92Sup_6() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q92Sup_6Column), Me.dt760_032.ImpSos20_Q92Sup_6Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.ImpSos20_Q92Sup_6Column), value, Me.dt760_032.ImpSos20_Q92Sup_6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Example: with 3 in _5 and 7 in _6, ImpSos20_Q92Sup_6(False) reads the 7; only the _6
        ''' column object and name reach GetFieldDec.
        ''' </summary>
        Public ReadOnly Property ImpSos20_Q92Sup_6(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q92Sup_6Column), Me.dt760_032.ImpSos20_Q92Sup_6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos20_Q93Sup_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q93Sup_5Column), Me.dt760_032.ImpSos20_Q93Sup_5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.ImpSos20_Q93Sup_5Column), value, Me.dt760_032.ImpSos20_Q93Sup_5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSos20_Q93Sup_5(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q93Sup_5Column), Me.dt760_032.ImpSos20_Q93Sup_5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q93Sup repeats the Q92Sup split into _5 and _6, so the same rule applies: both arguments
        ''' of each call must carry the same suffix.
        ''' </summary>
        Public Property ImpSos20_Q93Sup_6() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q93Sup_6Column), Me.dt760_032.ImpSos20_Q93Sup_6Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.ImpSos20_Q93Sup_6Column), value, Me.dt760_032.ImpSos20_Q93Sup_6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSos20_Q93Sup_6(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q93Sup_6Column), Me.dt760_032.ImpSos20_Q93Sup_6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TR3VRataTot_20 is a column of bridator own, alongside the suffixed TR3VRataTot_*_20 fields
        ''' that follow. Nothing in this row computes it from them or keeps it in step with them.
        ''' </summary>
        Public Property TR3VRataTot_20() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_20Column), Me.dt760_032.TR3VRataTot_20Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Example: writing 500 here and 200 to TR3VRataTot_Com_20 leaves 500 in this cell,
                ' since no member of the row sets one column from another.
                Me.SetField(Me(Me.dt760_032.TR3VRataTot_20Column), value, Me.dt760_032.TR3VRataTot_20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR3VRataTot_20(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_20Column), Me.dt760_032.TR3VRataTot_20Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Com_20, InF_20, SoF_20 and Add_20 each keep their own cell, and any total across them
        ''' has to be computed outside this row.
        ''' </summary>
        Public Property TR3VRataTot_Com_20() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_Com_20Column), Me.dt760_032.TR3VRataTot_Com_20Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TR3VRataTot_Com_20Column), value, Me.dt760_032.TR3VRataTot_Com_20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR3VRataTot_Com_20(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_Com_20Column), Me.dt760_032.TR3VRataTot_Com_20Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR3VRataTot_InF_20() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_InF_20Column), Me.dt760_032.TR3VRataTot_InF_20Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TR3VRataTot_InF_20Column), value, Me.dt760_032.TR3VRataTot_InF_20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR3VRataTot_InF_20(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_InF_20Column), Me.dt760_032.TR3VRataTot_InF_20Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SoF_20 and InF_20 differ by one letter, the same risk as the V and VI names above, so
        ''' check both arguments of each call when editing.
        ''' </summary>
        Public Property TR3VRataTot_SoF_20() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_SoF_20Column), Me.dt760_032.TR3VRataTot_SoF_20Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TR3VRataTot_SoF_20Column), value, Me.dt760_032.TR3VRataTot_SoF_20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR3VRataTot_SoF_20(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_SoF_20Column), Me.dt760_032.TR3VRataTot_SoF_20Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR3VRataTot_Add_20() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_Add_20Column), Me.dt760_032.TR3VRataTot_Add_20Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TR3VRataTot_Add_20Column), value, Me.dt760_032.TR3VRataTot_Add_20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR3VRataTot_Add_20(bolNegative As Boolean) As Decimal
            Get
                ' This is the last TR3VRataTot_*_20 member. A new column added after it needs a
                ' read/write property and a flagged overload, both built from its one column
                ' object.
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_Add_20Column), Me.dt760_032.TR3VRataTot_Add_20Column.ColumnName, bolNegative)
            End Get
        End Property


    End Class

End Class
