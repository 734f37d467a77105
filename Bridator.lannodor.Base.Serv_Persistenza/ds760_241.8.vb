' Exposes one row of the 760_241 data set as typed properties, each one backed by a single column
' whose column object and name are both taken from dt760_241. Reads go through the inherited
' helpers GetFieldlong or GetFieldShort, and writes go through SetField. Each call hands over the
' cell value together with the column name, so whatever handling the stored value gets happens in
' DataRowBase rather than here. Each Long field has a plain read/write property plus a read-only
' overload that takes a Boolean and passes it on to GetFieldlong unchanged. No property reads or
' writes another property's column, so fields can be assigned in any order.
Partial Public Class ds760_241
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_241Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The parameterless form is the read/write one, so an assignment such as row.CN6DaNX_Ires
        ''' = x always resolves here. The same name with a Boolean argument is a separate read-only
        ''' overload and cannot be assigned.
        ''' </summary>
        Public Property CN6DaNX_Ires() As Long
            Get
                ' Me(column) fetches the current cell through the DataRow indexer. The column name
                ' travels alongside it, so GetFieldlong receives both the raw value and which
                ' column it came from.
                Return Me.GetFieldlong(Me(dt760_241.CN6DaNX_IresColumn), dt760_241.CN6DaNX_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The value is stored through SetField instead of being assigned to the indexer
                ' directly, so anything the base row does on a write runs on every assignment to
                ' this property.
                Me.SetField(Me(dt760_241.CN6DaNX_IresColumn), Value, dt760_241.CN6DaNX_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads the same cell as the property above. The bolNegative flag is not inspected here
        ''' and goes straight to GetFieldlong, so its effect is decided entirely by the base row.
        ''' </summary>
        Public ReadOnly Property CN6DaNX_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN6DaNX_IresColumn), dt760_241.CN6DaNX_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same shape as CN6DaNX_Ires, but bound to its own column. Setting one of these fields
        ''' leaves every other column in the row untouched.
        ''' </summary>
        Public Property CN6DaMX_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN6DaMX_IresColumn), dt760_241.CN6DaMX_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_241.CN6DaMX_IresColumn), Value, dt760_241.CN6DaMX_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN6DaMX_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN6DaMX_IresColumn), dt760_241.CN6DaMX_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Follows the common pattern: one column, a read/write form and a flagged read-only form,
        ''' with the column object and its name always taken from the same dt760_241 member.
        ''' </summary>
        Public Property CN6DaMXDiCuiEr_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN6DaMXDiCuiEr_IresColumn), dt760_241.CN6DaMXDiCuiEr_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_241.CN6DaMXDiCuiEr_IresColumn), Value, dt760_241.CN6DaMXDiCuiEr_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN6DaMXDiCuiEr_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN6DaMXDiCuiEr_IresColumn), dt760_241.CN6DaMXDiCuiEr_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' To add another field of this kind, dt760_241 must expose a matching column member. Both
        ''' the indexer lookup and the name argument depend on that member, and they must stay
        ''' paired to the same column.
        ''' </summary>
        Public Property CN6_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN6_IresColumn), dt760_241.CN6_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_241.CN6_IresColumn), Value, dt760_241.CN6_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN6_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN6_IresColumn), dt760_241.CN6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' CN7_Ires through CN13_Ires repeat the identical accessor pair with no logic of their
        ''' own. Editing one leaves the rest alone, so a change meant for all of them has to be made
        ''' in each.
        ''' </summary>
        Public Property CN7_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN7_IresColumn), dt760_241.CN7_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_241.CN7_IresColumn), Value, dt760_241.CN7_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN7_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN7_IresColumn), dt760_241.CN7_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CN8_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN8_IresColumn), dt760_241.CN8_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_241.CN8_IresColumn), Value, dt760_241.CN8_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN8_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN8_IresColumn), dt760_241.CN8_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CN9_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN9_IresColumn), dt760_241.CN9_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_241.CN9_IresColumn), Value, dt760_241.CN9_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN9_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN9_IresColumn), dt760_241.CN9_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CN10_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN10_IresColumn), dt760_241.CN10_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_241.CN10_IresColumn), Value, dt760_241.CN10_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like every flagged overload here, this one is Get-only, so a caller cannot write through
        ''' the Boolean form.
        ''' </summary>
        Public ReadOnly Property CN10_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN10_IresColumn), dt760_241.CN10_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CN11_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN11_IresColumn), dt760_241.CN11_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_241.CN11_IresColumn), Value, dt760_241.CN11_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN11_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN11_IresColumn), dt760_241.CN11_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CN12_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN12_IresColumn), dt760_241.CN12_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_241.CN12_IresColumn), Value, dt760_241.CN12_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN12_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN12_IresColumn), dt760_241.CN12_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Last of the _Ires accessors. Its column is read and written independently of the _P
        ''' amounts that follow.
        ''' </summary>
        Public Property CN13_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN13_IresColumn), dt760_241.CN13_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_241.CN13_IresColumn), Value, dt760_241.CN13_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN13_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN13_IresColumn), dt760_241.CN13_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each setter here writes only bridator own column. No total in this row is recomputed when
        ''' another amount changes, so values such as TotReddPerdSocCons_P, ReddCompl_P and
        ''' ReddImpon_P must be worked out and assigned by the caller.
        ''' </summary>
        Public Property ReddPerdSocCons_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.ReddPerdSocCons_PColumn), dt760_241.ReddPerdSocCons_PColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_241.ReddPerdSocCons_PColumn), Value, dt760_241.ReddPerdSocCons_PColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read reaches GetFieldlong with this column and its name. The Boolean is the
        ''' only thing that distinguishes it from the parameterless getter.
        ''' </summary>
        Public ReadOnly Property ReddPerdSocCons_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.ReddPerdSocCons_PColumn), dt760_241.ReddPerdSocCons_PColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the only Short field and the only one without a bolNegative overload. Reads go
        ''' through GetFieldShort, and no flagged read exists for this column.
        ''' </summary>
        Public Property NumSocCons() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_241.NumSocConsColumn), dt760_241.NumSocConsColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' SetField receives a Short here, while every other setter in this row passes a
                ' Long.
                Me.SetField(Me(dt760_241.NumSocConsColumn), Value, dt760_241.NumSocConsColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Stored in bridator own column, separate from ReddPerdSocCons_P. Both overloads read that same
        ''' column.
        ''' </summary>
        Public Property TotReddPerdSocCons_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.TotReddPerdSocCons_PColumn), dt760_241.TotReddPerdSocCons_PColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_241.TotReddPerdSocCons_PColumn), Value, dt760_241.TotReddPerdSocCons_PColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like the other flagged reads, this returns the stored cell through GetFieldlong. It does
        ''' not combine values from other rows or columns.
        ''' </summary>
        Public ReadOnly Property TotReddPerdSocCons_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.TotReddPerdSocCons_PColumn), dt760_241.TotReddPerdSocCons_PColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Another stored amount with the same accessor pair. Nothing in this row reads it back
        ''' when filling any other column.
        ''' </summary>
        Public Property TotRettCons_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.TotRettCons_PColumn), dt760_241.TotRettCons_PColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_241.TotRettCons_PColumn), Value, dt760_241.TotRettCons_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotRettCons_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.TotRettCons_PColumn), dt760_241.TotRettCons_PColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reading ReddCompl_P returns whatever was last written to its column. Changes made to any
        ''' earlier property in this row are not reflected in it.
        ''' </summary>
        Public Property ReddCompl_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.ReddCompl_PColumn), dt760_241.ReddCompl_PColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_241.ReddCompl_PColumn), Value, dt760_241.ReddCompl_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddCompl_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.ReddCompl_PColumn), dt760_241.ReddCompl_PColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Read and written on its own column. Its Get and Set pass the same dt760_241 member for
        ''' both value and name, the same as every other property here.
        ''' </summary>
        Public Property PerdUtil_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.PerdUtil_PColumn), dt760_241.PerdUtil_PColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_241.PerdUtil_PColumn), Value, dt760_241.PerdUtil_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdUtil_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.PerdUtil_PColumn), dt760_241.PerdUtil_PColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same accessor pair, with no dependency on the preceding amounts. Assignment order
        ''' between this and the other _P fields does not matter to this class.
        ''' </summary>
        Public Property ACEStartLib_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.ACEStartLib_PColumn), dt760_241.ACEStartLib_PColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_241.ACEStartLib_PColumn), Value, dt760_241.ACEStartLib_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ACEStartLib_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.ACEStartLib_PColumn), dt760_241.ACEStartLib_PColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The last stored amount in the row. Reading it returns the column value through
        ''' GetFieldlong, and writing it goes through SetField, the same as for every other Long
        ''' field.
        ''' </summary>
        Public Property ReddImpon_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.ReddImpon_PColumn), dt760_241.ReddImpon_PColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_241.ReddImpon_PColumn), Value, dt760_241.ReddImpon_PColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Two calls with different flags read the same stored cell. Any difference in what they
        ''' return comes only from how GetFieldlong treats bolNegative.
        ''' </summary>
        Public ReadOnly Property ReddImpon_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.ReddImpon_PColumn), dt760_241.ReddImpon_PColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
