' Exposes the fields of one row of the ds760_178 data set as typed properties, each reading
' through a base-class getter and writing through SetField. Every accessor gives the helper both
' the current cell value, fetched with the DataRow indexer Me(column), and that column's name,
' both taken from the same column object on dt760_178, so the two can never point at different
' columns. Long-valued fields, apart from S184ReddEsRH_Z, come in pairs: a parameterless
' read-write property that always passes False to GetFieldlong, and a read-only overload that lets
' the caller choose that flag. String and Short fields have a single property and no flag. The
' properties are grouped by prefix (S181, S182, S183, S184), and the S182 and S183 groups repeat
' the same eight fields with their own columns.
Partial Public Class ds760_178
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_178Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' VB resolves S181Differenza written without an argument to this read-write property, and
        ''' S181Differenza(True) or S181Differenza(False) to the read-only overload below. Both
        ''' forms read the same cell.
        ''' </summary>
        Public Property S181Differenza() As Long
            Get
                ' The flag is hard-wired to False here. A caller who needs the other behaviour of
                ' GetFieldlong must call the overload with True, because plain reads and data
                ' bindings always land on this getter.
                Return GetFieldlong(Me(dt760_178.S181DifferenzaColumn), dt760_178.S181DifferenzaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter hands SetField the current cell first, then the new value, then the
                ' column name. Every setter in this class keeps that argument order, so a new
                ' field added by copying one of these stays consistent.
                SetField(Me(dt760_178.S181DifferenzaColumn), value, dt760_178.S181DifferenzaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' There is no setter on this overload, so the flag affects only reads, and all writes go
        ''' through the parameterless property. For example, row.S181Differenza(False) returns
        ''' exactly what row.S181Differenza returns, and only row.S181Differenza(True) can differ.
        ''' </summary>
        Public ReadOnly Property S181Differenza(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S181DifferenzaColumn), dt760_178.S181DifferenzaColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*************************************************  

        Public Property S182CodZFU() As String
            Get
                ' GetFieldString takes no flag argument, which is why text fields such as
                ' S182CodZFU get no Boolean overload.
                Return GetFieldString(Me(dt760_178.S182CodZFUColumn), dt760_178.S182CodZFUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The new string is passed to SetField without any trimming or checks in this
                ' class. Any handling of Nothing or empty text is left to SetField.
                SetField(Me(dt760_178.S182CodZFUColumn), value, dt760_178.S182CodZFUColumn.ColumnName)
            End Set
        End Property
        '*************************************************  

        Public Property S182PerImp() As Short
            Get
                ' Short fields are read through GetFieldShort, which also takes no flag, so
                ' S182PerImp and the other Short fields each have one property only.
                Return GetFieldShort(Me(dt760_178.S182PerImpColumn), dt760_178.S182PerImpColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The value keeps its Short type on the way into SetField. A caller assigning a
                ' wider integer must narrow it first, or VB conversion rules apply at the call
                ' site.
                SetField(Me(dt760_178.S182PerImpColumn), value, dt760_178.S182PerImpColumn.ColumnName)
            End Set
        End Property
        '*************************************************  

        Public Property S182Dip() As Short
            Get
                Return GetFieldShort(Me(dt760_178.S182DipColumn), dt760_178.S182DipColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_178.S182DipColumn), value, dt760_178.S182DipColumn.ColumnName)
            End Set
        End Property
        '*************************************************  

        Public Property S182ReddZFU() As Long
            Get
                ' Like the other Long fields, the plain read passes False. Switching a field to
                ' flagged reads means changing this argument or calling the overload, not changing
                ' the setter.
                Return GetFieldlong(Me(dt760_178.S182ReddZFUColumn), dt760_178.S182ReddZFUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S182ReddZFUColumn), value, dt760_178.S182ReddZFUColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload mirrors the one for S181Differenza: same cell, same column name, and only
        ''' the third argument comes from the caller.
        ''' </summary>
        Public ReadOnly Property S182ReddZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S182ReddZFUColumn), dt760_178.S182ReddZFUColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*************************************************  

        Public Property S182ReddFruito() As Long
            Get
                ' S182ReddFruito follows the same Long pattern, with a read-write property plus a
                ' read-only flagged overload over one column.
                Return GetFieldlong(Me(dt760_178.S182ReddFruitoColumn), dt760_178.S182ReddFruitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S182ReddFruitoColumn), value, dt760_178.S182ReddFruitoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S182ReddFruito(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S182ReddFruitoColumn), dt760_178.S182ReddFruitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*************************************************  

        Public Property S182CodFis() As String
            Get
                ' S182CodFis is a String field and so, like S182CodZFU, has no flag and no
                ' overload.
                Return GetFieldString(Me(dt760_178.S182CodFisColumn), dt760_178.S182CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_178.S182CodFisColumn), value, dt760_178.S182CodFisColumn.ColumnName)
            End Set
        End Property
        '*************************************************  

        Public Property S182AmmAgev() As Long
            Get
                ' The plain getter again fixes the flag to False. The column reference and the
                ' name passed alongside it must stay on the same column if this line is edited.
                Return GetFieldlong(Me(dt760_178.S182AmmAgevColumn), dt760_178.S182AmmAgevColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S182AmmAgevColumn), value, dt760_178.S182AmmAgevColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S182AmmAgev(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S182AmmAgevColumn), dt760_178.S182AmmAgevColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*************************************************  

        Public Property S182AmmUtAcc() As Long
            Get
                ' S182AmmUtAcc follows the Long pair pattern unchanged.
                Return GetFieldlong(Me(dt760_178.S182AmmUtAccColumn), dt760_178.S182AmmUtAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S182AmmUtAccColumn), value, dt760_178.S182AmmUtAccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S182AmmUtAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S182AmmUtAccColumn), dt760_178.S182AmmUtAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*************************************************  

        Public Property S182Differenza() As Long
            Get
                ' S182Differenza and S181Differenza are separate columns. Each getter reads only
                ' its own cell, and nothing in this class relates the two.
                Return GetFieldlong(Me(dt760_178.S182DifferenzaColumn), dt760_178.S182DifferenzaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S182DifferenzaColumn), value, dt760_178.S182DifferenzaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S182Differenza(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S182DifferenzaColumn), dt760_178.S182DifferenzaColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*************************************************  

        Public Property S183CodZFU() As String
            Get
                ' This begins the S183 group, which mirrors S182 field for field with bridator own
                ' columns.
                Return GetFieldString(Me(dt760_178.S183CodZFUColumn), dt760_178.S183CodZFUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The S183 setters use the same SetField argument order as their S182
                ' counterparts. A change to one group's field usually needs the same change in the
                ' other group to keep them aligned.
                SetField(Me(dt760_178.S183CodZFUColumn), value, dt760_178.S183CodZFUColumn.ColumnName)
            End Set
        End Property
        '*************************************************  

        Public Property S183PerImp() As Short
            Get
                ' S183PerImp and S183Dip are Short fields read without a flag, as in S182.
                Return GetFieldShort(Me(dt760_178.S183PerImpColumn), dt760_178.S183PerImpColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_178.S183PerImpColumn), value, dt760_178.S183PerImpColumn.ColumnName)
            End Set
        End Property
        '*************************************************  

        Public Property S183Dip() As Short
            Get
                Return GetFieldShort(Me(dt760_178.S183DipColumn), dt760_178.S183DipColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_178.S183DipColumn), value, dt760_178.S183DipColumn.ColumnName)
            End Set
        End Property
        '*************************************************  

        Public Property S183ReddZFU() As Long
            Get
                ' The S183 Long fields pair a False-flag read-write property with a flagged
                ' read-only overload, exactly as S182 does.
                Return GetFieldlong(Me(dt760_178.S183ReddZFUColumn), dt760_178.S183ReddZFUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S183ReddZFUColumn), value, dt760_178.S183ReddZFUColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same cell as S183ReddZFU above. Only the flag differs between the two reads.
        ''' </summary>
        Public ReadOnly Property S183ReddZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S183ReddZFUColumn), dt760_178.S183ReddZFUColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*************************************************  

        Public Property S183ReddFruito() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S183ReddFruitoColumn), dt760_178.S183ReddFruitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S183ReddFruitoColumn), value, dt760_178.S183ReddFruitoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S183ReddFruito(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S183ReddFruitoColumn), dt760_178.S183ReddFruitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*************************************************  

        Public Property S183CodFis() As String
            Get
                ' S183CodFis has the String pattern: one property, no flag.
                Return GetFieldString(Me(dt760_178.S183CodFisColumn), dt760_178.S183CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_178.S183CodFisColumn), value, dt760_178.S183CodFisColumn.ColumnName)
            End Set
        End Property
        '*************************************************  

        Public Property S183AmmAgev() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S183AmmAgevColumn), dt760_178.S183AmmAgevColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S183AmmAgevColumn), value, dt760_178.S183AmmAgevColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S183AmmAgev(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S183AmmAgevColumn), dt760_178.S183AmmAgevColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*************************************************  

        Public Property S183AmmUtAcc() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S183AmmUtAccColumn), dt760_178.S183AmmUtAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S183AmmUtAccColumn), value, dt760_178.S183AmmUtAccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S183AmmUtAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S183AmmUtAccColumn), dt760_178.S183AmmUtAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*************************************************  

        Public Property S183Differenza() As Long
            Get
                ' S183Differenza closes the S183 group. Its shape is identical to S182Differenza,
                ' apart from the column.
                Return GetFieldlong(Me(dt760_178.S183DifferenzaColumn), dt760_178.S183DifferenzaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S183DifferenzaColumn), value, dt760_178.S183DifferenzaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S183Differenza(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S183DifferenzaColumn), dt760_178.S183DifferenzaColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*************************************************  

        Public Property S184ReddEsRF_Z() As Long
            Get
                ' The S184 fields carry a _Z suffix and have no S182 or S183 counterparts in this
                ' class. Reads still pass False by default.
                Return GetFieldlong(Me(dt760_178.S184ReddEsRF_ZColumn), dt760_178.S184ReddEsRF_ZColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S184ReddEsRF_ZColumn), value, dt760_178.S184ReddEsRF_ZColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged overload for S184ReddEsRF_Z works like the earlier ones, reading the same
        ''' cell with a caller-chosen flag.
        ''' </summary>
        Public ReadOnly Property S184ReddEsRF_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S184ReddEsRF_ZColumn), dt760_178.S184ReddEsRF_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*************************************************  

        Public Property S184ReddEsRG_Z() As Long
            Get
                ' S184ReddEsRG_Z keeps the full Long pair: this False-flag property and the
                ' overload below.
                Return GetFieldlong(Me(dt760_178.S184ReddEsRG_ZColumn), dt760_178.S184ReddEsRG_ZColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S184ReddEsRG_ZColumn), value, dt760_178.S184ReddEsRG_ZColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S184ReddEsRG_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S184ReddEsRG_ZColumn), dt760_178.S184ReddEsRG_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*************************************************  

        Public Property S184ReddEsRH_Z() As Long
            Get
                ' Unlike the other two S184 fields, S184ReddEsRH_Z has no Boolean overload, so
                ' every read of this column goes through GetFieldlong with False.
                Return GetFieldlong(Me(dt760_178.S184ReddEsRH_ZColumn), dt760_178.S184ReddEsRH_ZColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes use the same SetField call as every other field. Only the read side of
                ' this field lacks the flagged form.
                SetField(Me(dt760_178.S184ReddEsRH_ZColumn), value, dt760_178.S184ReddEsRH_ZColumn.ColumnName)
            End Set
        End Property
        '*************************************************  
    End Class

End Class
