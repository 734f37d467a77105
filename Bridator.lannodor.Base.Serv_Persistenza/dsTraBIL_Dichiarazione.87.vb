' Extends the _BIL_006Row type of dsTraBIL_Dichiarazione with typed properties over columns of the
' dtBIL_006 table. Each Long property reads through GetFieldlong and writes through SetField. Each
' String property reads through GetFieldString. Each call hands the base method the row's current
' cell for that column and the column's name. Each Long column has a pair: a read-write property
' that always passes False as the flag, and a read-only overload taking bolNegative that forwards
' the caller's flag. The properties hold no state of their own and need no call order, and Option
' Strict Off allows implicit narrowing conversions and late binding throughout this file.
Option Strict Off
Option Explicit On


Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	
	Partial Public Class _BIL_006Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
        ''' <summary>
        ''' Read-write form of the amount. Reading it gives the same result as
        ''' RiepCopPerdIIAV(False), so a caller who needs the other flag value must use the overload
        ''' below.
        ''' </summary>
        Public Property RiepCopPerdIIAV() As Long
            Get
                ' The column object and bridator name are passed separately, and both must name the
                ' same field. If a line is copied and only one of them is changed, the value of
                ' one column is handled under another column's name.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIAVColumn), dtBIL_006.RiepCopPerdIIAVColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The write passes the cell's current content first, the new value second and the
                ' column name last. Nothing here converts or checks value, so what is stored is
                ' decided entirely by SetField.
                Me.SetField(Me(Me.dtBIL_006.RiepCopPerdIIAVColumn), value, dtBIL_006.RiepCopPerdIIAVColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB tells the two properties apart by their parameter lists. RiepCopPerdIIAV(True)
        ''' resolves here, and a bare RiepCopPerdIIAV resolves to the property above. Because this
        ''' overload is ReadOnly, any assignment can only reach the parameterless setter.
        ''' </summary>
        Public ReadOnly Property RiepCopPerdIIAV(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded untouched as the third argument to GetFieldlong. That
                ' is the only difference from the parameterless getter.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIAVColumn), dtBIL_006.RiepCopPerdIIAVColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pairing as RiepCopPerdIIAV, bound to a separate column, so the two properties never
        ''' share a stored value.
        ''' </summary>
        Public Property RiepCopPerdIIIAV() As Long
            Get
                ' The default read passes the literal False. Changing it here would alter every
                ' argument-free read of this amount, while callers of the overload would see no
                ' change.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIIAVColumn), dtBIL_006.RiepCopPerdIIIAVColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.RiepCopPerdIIIAVColumn), value, dtBIL_006.RiepCopPerdIIIAVColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIIIAV(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIIAVColumn), dtBIL_006.RiepCopPerdIIIAVColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Every read goes back to the row's cell through the indexer and nothing is cached. A
        ''' value written through the table's own indexer is therefore returned on the next read of
        ''' this property.
        ''' </summary>
        Public Property RiepAltreAV() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreAVColumn), dtBIL_006.RiepAltreAVColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter takes a Long, so a caller holding another numeric type must convert
                ' before assigning. Under Option Strict Off that conversion may happen implicitly
                ' at the call site.
                Me.SetField(Me(Me.dtBIL_006.RiepAltreAVColumn), value, dtBIL_006.RiepAltreAVColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreAV(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreAVColumn), dtBIL_006.RiepAltreAVColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the same getter, setter and overload layout as RiepAltreAV. Keeping the layouts
        ''' identical lets callers treat all these amounts interchangeably.
        ''' </summary>
        Public Property RiepAltreIAV() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAVColumn), dtBIL_006.RiepAltreIAVColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.RiepAltreIAVColumn), value, dtBIL_006.RiepAltreIAVColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Example: reading RiepAltreIAV(False) and reading RiepAltreIAV make the same GetFieldlong
        ''' call with identical arguments.
        ''' </summary>
        Public ReadOnly Property RiepAltreIAV(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAVColumn), dtBIL_006.RiepAltreIAVColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Another independent amount on its own column. Writing it changes no other property of
        ''' the row.
        ''' </summary>
        Public Property RiepAltreIIAV() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAVColumn), dtBIL_006.RiepAltreIIAVColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.RiepAltreIIAVColumn), value, dtBIL_006.RiepAltreIIAVColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIIAV(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAVColumn), dtBIL_006.RiepAltreIIAVColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The last amount in the group without the AVI1 suffix. The accessors that follow repeat
        ''' the same shapes for the AVI1 columns.
        ''' </summary>
        Public Property RiepAltreIIIAV() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAVColumn), dtBIL_006.RiepAltreIIIAVColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.RiepAltreIIIAVColumn), value, dtBIL_006.RiepAltreIIIAVColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIIIAV(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAVColumn), dtBIL_006.RiepAltreIIIAVColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text columns are read through GetFieldString, which receives no flag. For that reason
        ''' this property and PossibAVI1 have no overload with a Boolean parameter.
        ''' </summary>
        Public Property OrigineAVI1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.OrigineAVI1Column), dtBIL_006.OrigineAVI1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Text is written through the same SetField call as the amounts, and the String is
                ' passed as received. An empty string or Nothing therefore reaches SetField
                ' unchanged.
                Me.SetField(Me(Me.dtBIL_006.OrigineAVI1Column), value, dtBIL_006.OrigineAVI1Column.ColumnName)
            End Set
        End Property

        Public Property PossibAVI1() As String
            Get
                ' Mirrors OrigineAVI1 on its own column. The two text properties differ only in
                ' the column they are bound to.
                Return Me.GetFieldString(Me(Me.dtBIL_006.PossibAVI1Column), dtBIL_006.PossibAVI1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_006.PossibAVI1Column), value, dtBIL_006.PossibAVI1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' QuotaAVI1 is the only Long column among the three AVI1 fields declared here. It uses the
        ''' same default-False getter and flag overload as the amount columns.
        ''' </summary>
        Public Property QuotaAVI1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.QuotaAVI1Column), dtBIL_006.QuotaAVI1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.QuotaAVI1Column), value, dtBIL_006.QuotaAVI1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property QuotaAVI1(ByVal bolNegative As Boolean) As Long
            Get
                ' As with the other overloads, passing True or False here just selects the third
                ' argument to GetFieldlong for the QuotaAVI1 cell.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.QuotaAVI1Column), dtBIL_006.QuotaAVI1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The AVI1 amounts use the same getter, setter and bolNegative shape as the amounts above,
        ''' each bound to bridator own column. A new amount column should get both properties in this
        ''' form so callers can use either read.
        ''' </summary>
        Public Property RiepCopPerdAVI1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdAVI1Column), dtBIL_006.RiepCopPerdAVI1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.RiepCopPerdAVI1Column), value, dtBIL_006.RiepCopPerdAVI1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdAVI1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdAVI1Column), dtBIL_006.RiepCopPerdAVI1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each of the RiepCopPerd AVI1 accessors reads and writes only its own column. Setting one
        ''' of them never adjusts the others.
        ''' </summary>
        Public Property RiepCopPerdIAVI1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIAVI1Column), dtBIL_006.RiepCopPerdIAVI1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.RiepCopPerdIAVI1Column), value, dtBIL_006.RiepCopPerdIAVI1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIAVI1(ByVal bolNegative As Boolean) As Long
            Get
                ' Same flag forwarding as RiepCopPerdAVI1(bolNegative), but applied to the
                ' RiepCopPerdIAVI1 cell.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIAVI1Column), dtBIL_006.RiepCopPerdIAVI1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The names of these accessors differ by a single character. When editing, check that the
        ''' column named on each line matches the property.
        ''' </summary>
        Public Property RiepCopPerdIIAVI1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIAVI1Column), dtBIL_006.RiepCopPerdIIAVI1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.RiepCopPerdIIAVI1Column), value, dtBIL_006.RiepCopPerdIIAVI1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIIAVI1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIAVI1Column), dtBIL_006.RiepCopPerdIIAVI1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This accessor follows the same read-write plus read-only-overload pattern as the rest of
        ''' the RiepCopPerd AVI1 group.
        ''' </summary>
        Public Property RiepCopPerdIIIAVI1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIIAVI1Column), dtBIL_006.RiepCopPerdIIIAVI1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.RiepCopPerdIIIAVI1Column), value, dtBIL_006.RiepCopPerdIIIAVI1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIIIAVI1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIIAVI1Column), dtBIL_006.RiepCopPerdIIIAVI1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RiepAltreAVI1 uses the same accessor shape as its counterpart RiepAltreAV above, but is
        ''' bound to a different column.
        ''' </summary>
        Public Property RiepAltreAVI1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreAVI1Column), dtBIL_006.RiepAltreAVI1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.RiepAltreAVI1Column), value, dtBIL_006.RiepAltreAVI1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreAVI1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreAVI1Column), dtBIL_006.RiepAltreAVI1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reading without an argument always means a flag of False, exactly as for the other
        ''' amounts.
        ''' </summary>
        Public Property RiepAltreIAVI1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAVI1Column), dtBIL_006.RiepAltreIAVI1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.RiepAltreIAVI1Column), value, dtBIL_006.RiepAltreIAVI1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIAVI1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAVI1Column), dtBIL_006.RiepAltreIAVI1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Writes go through SetField with the current cell value, so the base method receives both
        ''' the old and the new value on every assignment.
        ''' </summary>
        Public Property RiepAltreIIAVI1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAVI1Column), dtBIL_006.RiepAltreIIAVI1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.RiepAltreIIAVI1Column), value, dtBIL_006.RiepAltreIIAVI1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIIAVI1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAVI1Column), dtBIL_006.RiepAltreIIAVI1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The last read-write amount of the row. A new column added after it should follow the
        ''' same getter and setter layout.
        ''' </summary>
        Public Property RiepAltreIIIAVI1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAVI1Column), dtBIL_006.RiepAltreIIIAVI1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.RiepAltreIIIAVI1Column), value, dtBIL_006.RiepAltreIIIAVI1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIIIAVI1(ByVal bolNegative As Boolean) As Long
            Get
                ' The final overload forwards the flag in the same argument position as every
                ' other overload. A caller can therefore switch between columns without changing
                ' how it passes the flag.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAVI1Column), dtBIL_006.RiepAltreIIIAVI1Column.ColumnName, bolNegative)
            End Get
        End Property

	End Class
	
End Class
