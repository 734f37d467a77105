' Typed accessors for the _BIL_006Row rows of dsTraBIL_Dichiarazione, adding Long amount
' properties and two String properties to these partial classes, each bound to one column reached
' through dtBIL_006. Every getter reads the row's current cell with Me(column) and passes it, with
' that column's ColumnName, to GetFieldlong or GetFieldString inherited from DataRowBase. Every
' setter hands the same cell, the new value and the name to the inherited SetField. Each Long
' field appears twice: a read-write property that passes False as the last argument, and a
' read-only overload that forwards the caller's bolNegative flag. No state is held here beyond the
' row itself, so the accessors can be called in any order.
Partial Public Class dsTraBIL_Dichiarazione
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _BIL_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Because this getter fixes the flag at False, reading row.QuotaAVI5 gives the same result
        ''' as reading row.QuotaAVI5(False).
        ''' </summary>
        Public Property QuotaAVI5() As Long
            Get
                ' The cell value comes from the DataRow indexer keyed by the DataColumn object,
                ' while the column name travels as a separate argument, so both must name the same
                ' column for GetFieldlong to get consistent input.
                Return Me.GetFieldlong(Me(dtBIL_006.QuotaAVI5Column), dtBIL_006.QuotaAVI5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing is possible only through this parameterless form, since the bolNegative
                ' overload below is ReadOnly and has no setter.
                Me.SetField(Me(dtBIL_006.QuotaAVI5Column), value, dtBIL_006.QuotaAVI5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic accepts this second QuotaAVI5 because it differs from the one above by its
        ''' parameter, and callers pick it by writing row.QuotaAVI5(True) or row.QuotaAVI5(False).
        ''' </summary>
        Public ReadOnly Property QuotaAVI5(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag goes unchanged into GetFieldlong's third argument, which is the only
                ' way this getter differs from the parameterless one.
                Return Me.GetFieldlong(Me(dtBIL_006.QuotaAVI5Column), dtBIL_006.QuotaAVI5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RiepCopPerd has a base field plus I, II and III variants, and each uses the same getter,
        ''' setter and bolNegative overload as QuotaAVI5. A new variant needs both the property and
        ''' bridator overload to match the others.
        ''' </summary>
        Public Property RiepCopPerdAVI5() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdAVI5Column), dtBIL_006.RiepCopPerdAVI5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepCopPerdAVI5Column), value, dtBIL_006.RiepCopPerdAVI5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' For example, reading row.RiepCopPerdAVI5(True) passes the RiepCopPerdAVI5Column cell,
        ''' the text of that column's ColumnName and True to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property RiepCopPerdAVI5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdAVI5Column), dtBIL_006.RiepCopPerdAVI5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' When a block like this is copied for a new field, every column reference in the getter,
        ''' the setter and the overload has to be renamed, because one stale reference would read or
        ''' write a neighbouring column.
        ''' </summary>
        Public Property RiepCopPerdIAVI5() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIAVI5Column), dtBIL_006.RiepCopPerdIAVI5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepCopPerdIAVI5Column), value, dtBIL_006.RiepCopPerdIAVI5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIAVI5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIAVI5Column), dtBIL_006.RiepCopPerdIAVI5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read-write and read-only pair as the fields before it, bound to
        ''' RiepCopPerdIIAVI5Column.
        ''' </summary>
        Public Property RiepCopPerdIIAVI5() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIAVI5Column), dtBIL_006.RiepCopPerdIIAVI5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepCopPerdIIAVI5Column), value, dtBIL_006.RiepCopPerdIIAVI5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIIAVI5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIAVI5Column), dtBIL_006.RiepCopPerdIIAVI5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RiepCopPerdIIIAVI5 closes the RiepCopPerd group for AVI5, and its setter stores through
        ''' SetField exactly as the base field's setter does.
        ''' </summary>
        Public Property RiepCopPerdIIIAVI5() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIIAVI5Column), dtBIL_006.RiepCopPerdIIIAVI5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepCopPerdIIIAVI5Column), value, dtBIL_006.RiepCopPerdIIIAVI5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIIIAVI5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIIAVI5Column), dtBIL_006.RiepCopPerdIIIAVI5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The RiepAltre fields follow with the same base, I, II and III layout as RiepCopPerd,
        ''' each pair reading and writing its own RiepAltre column.
        ''' </summary>
        Public Property RiepAltreAVI5() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreAVI5Column), dtBIL_006.RiepAltreAVI5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepAltreAVI5Column), value, dtBIL_006.RiepAltreAVI5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreAVI5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreAVI5Column), dtBIL_006.RiepAltreAVI5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reading row.RiepAltreIAVI5 passes False to GetFieldlong, while row.RiepAltreIAVI5(True)
        ''' passes True for the same RiepAltreIAVI5Column cell.
        ''' </summary>
        Public Property RiepAltreIAVI5() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreIAVI5Column), dtBIL_006.RiepAltreIAVI5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepAltreIAVI5Column), value, dtBIL_006.RiepAltreIAVI5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIAVI5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreIAVI5Column), dtBIL_006.RiepAltreIAVI5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to RiepAltreIIAVI5Column, with the setter and both getters naming that column
        ''' alone.
        ''' </summary>
        Public Property RiepAltreIIAVI5() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreIIAVI5Column), dtBIL_006.RiepAltreIIAVI5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepAltreIIAVI5Column), value, dtBIL_006.RiepAltreIIAVI5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIIAVI5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreIIAVI5Column), dtBIL_006.RiepAltreIIAVI5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RiepAltreIIIAVI5 ends the AVI5 amounts, and everything after it belongs to the AVI6
        ''' fields.
        ''' </summary>
        Public Property RiepAltreIIIAVI5() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreIIIAVI5Column), dtBIL_006.RiepAltreIIIAVI5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepAltreIIIAVI5Column), value, dtBIL_006.RiepAltreIIIAVI5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIIIAVI5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreIIIAVI5Column), dtBIL_006.RiepAltreIIIAVI5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' OrigineAVI6 holds a String, so it uses GetFieldString, which takes only the cell and the
        ''' column name and has no bolNegative flag and no read-only overload.
        ''' </summary>
        Public Property OrigineAVI6() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_006.OrigineAVI6Column), dtBIL_006.OrigineAVI6Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_006.OrigineAVI6Column), value, dtBIL_006.OrigineAVI6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' PossibAVI6 has the same shape as OrigineAVI6: a single read-write String property whose
        ''' setter hands its value to the same inherited SetField that the Long setters use.
        ''' </summary>
        Public Property PossibAVI6() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_006.PossibAVI6Column), dtBIL_006.PossibAVI6Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_006.PossibAVI6Column), value, dtBIL_006.PossibAVI6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The AVI6 amounts use the same accessor shape as the AVI5 amounts, each bound to bridator own
        ''' AVI6 column.
        ''' </summary>
        Public Property QuotaAVI6() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.QuotaAVI6Column), dtBIL_006.QuotaAVI6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.QuotaAVI6Column), value, dtBIL_006.QuotaAVI6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property QuotaAVI6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.QuotaAVI6Column), dtBIL_006.QuotaAVI6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RiepCopPerdAVI6 repeats RiepCopPerdAVI5 against the AVI6 column, so values written
        ''' through one are not seen through the other.
        ''' </summary>
        Public Property RiepCopPerdAVI6() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdAVI6Column), dtBIL_006.RiepCopPerdAVI6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepCopPerdAVI6Column), value, dtBIL_006.RiepCopPerdAVI6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdAVI6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdAVI6Column), dtBIL_006.RiepCopPerdAVI6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RiepCopPerdIAVI6() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIAVI6Column), dtBIL_006.RiepCopPerdIAVI6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepCopPerdIAVI6Column), value, dtBIL_006.RiepCopPerdIAVI6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIAVI6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIAVI6Column), dtBIL_006.RiepCopPerdIAVI6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to RiepCopPerdIIAVI6Column, with the same getter, setter and flag overload as the
        ''' other amounts.
        ''' </summary>
        Public Property RiepCopPerdIIAVI6() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIAVI6Column), dtBIL_006.RiepCopPerdIIAVI6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepCopPerdIIAVI6Column), value, dtBIL_006.RiepCopPerdIIAVI6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIIAVI6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIAVI6Column), dtBIL_006.RiepCopPerdIIAVI6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RiepCopPerdIIIAVI6 closes the RiepCopPerd group for AVI6, and its read-only overload
        ''' forwards bolNegative just as the AVI5 form does.
        ''' </summary>
        Public Property RiepCopPerdIIIAVI6() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIIAVI6Column), dtBIL_006.RiepCopPerdIIIAVI6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepCopPerdIIIAVI6Column), value, dtBIL_006.RiepCopPerdIIIAVI6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIIIAVI6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIIAVI6Column), dtBIL_006.RiepCopPerdIIIAVI6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RiepAltreAVI6 is the base RiepAltre field for AVI6, and it is the last read-write
        ''' property in this part of the row class.
        ''' </summary>
        Public Property RiepAltreAVI6() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreAVI6Column), dtBIL_006.RiepAltreAVI6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepAltreAVI6Column), value, dtBIL_006.RiepAltreAVI6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This last overload forwards the caller's flag for RiepAltreAVI6Column, so
        ''' row.RiepAltreAVI6(False) returns what row.RiepAltreAVI6 returns.
        ''' </summary>
        Public ReadOnly Property RiepAltreAVI6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreAVI6Column), dtBIL_006.RiepAltreAVI6Column.ColumnName, bolNegative)
            End Get
        End Property


    End Class

End Class
