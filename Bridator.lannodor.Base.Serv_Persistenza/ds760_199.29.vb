' Gives the row type of this dataset typed Long accessors over its columns, each one a thin
' wrapper that hands the work to the inherited row helpers. A read takes the raw cell through the
' row's column indexer and passes it to GetFieldlong, along with the column's name and a Boolean
' flag. A write passes the current cell, the new value and the name to SetField. Each column
' reached through dt760_199 gets a read/write property, and all but S130CapSoc_c10 also get a
' read-only overload that lets the caller choose the flag. No fields are declared here, so every
' call goes straight to the row's own storage.
Partial Public Class ds760_199
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_199Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The get and set bodies name the same column, so a value stored through this setter is
        ''' the one the getter reads back.
        ''' </summary>
        Public Property S124VarAum() As Long
            Get
                ' Passing False makes this call identical to S124VarAum(False), so the two forms
                ' give the same result when the caller does not need the flag. Me(column) uses the
                ' DataRow indexer, which throws on a deleted row before GetFieldlong is ever
                ' reached.
                Return Me.GetFieldlong(Me(Me.dt760_199.S124VarAumColumn), Me.dt760_199.S124VarAumColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField gets the cell's existing contents first, the new Value second and the
                ' column name last, the same value-then-name order that GetFieldlong uses.
                Me.SetField(Me(Me.dt760_199.S124VarAumColumn), Value, Me.dt760_199.S124VarAumColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB accepts this overload because it differs from the read/write property only by bridator
        ''' parameter. Being ReadOnly, it can never be the target of an assignment, so every write
        ''' goes through the parameterless form.
        ''' </summary>
        Public ReadOnly Property S124VarAum(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative reaches GetFieldlong unchanged, and that is the only difference from
                ' the parameterless getter. For example, S124VarAum(True) and S124VarAum() read
                ' the same cell and differ only in the flag.
                Return Me.GetFieldlong(Me(Me.dt760_199.S124VarAumColumn), Me.dt760_199.S124VarAumColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each property is bound to bridator own column by name through dt760_199. Renaming a property
        ''' does not change which column it touches, but renaming a column property on the table
        ''' breaks every accessor that refers to it.
        ''' </summary>
        Public Property S124() As Long
            Get
                ' The column is looked up twice, once for the indexer and once for ColumnName.
                ' Both must name S124Column, because pointing one of them at another column would
                ' read one cell while passing a different name.
                Return Me.GetFieldlong(Me(Me.dt760_199.S124Column), Me.dt760_199.S124Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is typed Long, so a caller passing an Integer or Short widens implicitly
                ' before SetField sees it.
                Me.SetField(Me(Me.dt760_199.S124Column), Value, Me.dt760_199.S124Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is ReadOnly, an assignment such as row.S124(True) = 5 is rejected
        ''' at compile time, and every write has to use S124().
        ''' </summary>
        Public ReadOnly Property S124(ByVal bolNegative As Boolean) As Long
            Get
                ' Same call as the getter above, except that the caller's flag replaces the fixed
                ' False.
                Return Me.GetFieldlong(Me(Me.dt760_199.S124Column), Me.dt760_199.S124Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S125 uses the same pairing as S124, a read/write property plus a read-only overload with
        ''' the flag, both bound to S125Column.
        ''' </summary>
        Public Property S125() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S125Column), Me.dt760_199.S125Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter and both getters must all name S125Column, or a write and a later
                ' read would touch different cells.
                Me.SetField(Me(Me.dt760_199.S125Column), Value, Me.dt760_199.S125Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calling S125(False) gives the same result as reading S125.
        ''' </summary>
        Public ReadOnly Property S125(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S125Column), Me.dt760_199.S125Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Each suffixed accessor names its own column property on dt760_199. Writing
        ''' S126PlusvRat_c1 goes only through S126PlusvRat_c1Column, not the _c2 one.
        ''' </summary>
        Public Property S126PlusvRat_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S126PlusvRat_c1Column), Me.dt760_199.S126PlusvRat_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Like every setter in this class, it hands the current cell to SetField rather
                ' than assigning through the indexer directly.
                Me.SetField(Me(Me.dt760_199.S126PlusvRat_c1Column), Value, Me.dt760_199.S126PlusvRat_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S126PlusvRat_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded as given, so any difference between True and False comes
                ' from GetFieldlong, not from this property.
                Return Me.GetFieldlong(Me(Me.dt760_199.S126PlusvRat_c1Column), Me.dt760_199.S126PlusvRat_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S126PlusvRat_c2() As Long
            Get
                ' The _c2 reader mirrors _c1 line for line, and only the column property differs.
                Return Me.GetFieldlong(Me(Me.dt760_199.S126PlusvRat_c2Column), Me.dt760_199.S126PlusvRat_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S126PlusvRat_c2Column), Value, Me.dt760_199.S126PlusvRat_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S126PlusvRat_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S126PlusvRat_c2Column), Me.dt760_199.S126PlusvRat_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S127QuotaPlusv pair follows the same layout, one read/write property and one flagged
        ''' read-only overload for each of _c1 and _c2.
        ''' </summary>
        Public Property S127QuotaPlusv_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S127QuotaPlusv_c1Column), Me.dt760_199.S127QuotaPlusv_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The new value goes only to S127QuotaPlusv_c1Column, and the _c2 column is not
                ' touched.
                Me.SetField(Me(Me.dt760_199.S127QuotaPlusv_c1Column), Value, Me.dt760_199.S127QuotaPlusv_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S127QuotaPlusv_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S127QuotaPlusv_c1Column), Me.dt760_199.S127QuotaPlusv_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S127QuotaPlusv_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S127QuotaPlusv_c2Column), Me.dt760_199.S127QuotaPlusv_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning S127QuotaPlusv_c2 updates just its own cell through SetField.
                Me.SetField(Me(Me.dt760_199.S127QuotaPlusv_c2Column), Value, Me.dt760_199.S127QuotaPlusv_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S127QuotaPlusv_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S127QuotaPlusv_c2Column), Me.dt760_199.S127QuotaPlusv_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S128ContrRat_c1 has no _c2 accessor in this class, so only this one column is reachable
        ''' by that name.
        ''' </summary>
        Public Property S128ContrRat_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S128ContrRat_c1Column), Me.dt760_199.S128ContrRat_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S128ContrRat_c1Column), Value, Me.dt760_199.S128ContrRat_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S128ContrRat_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S128ContrRat_c1Column), Me.dt760_199.S128ContrRat_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S129QuotaContr_c2 likewise stands alone, with no _c1 accessor declared here.
        ''' </summary>
        Public Property S129QuotaContr_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S129QuotaContr_c2Column), Me.dt760_199.S129QuotaContr_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The write goes through SetField with the existing cell value, as in the other
                ' setters.
                Me.SetField(Me(Me.dt760_199.S129QuotaContr_c2Column), Value, Me.dt760_199.S129QuotaContr_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S129QuotaContr_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S129QuotaContr_c2Column), Me.dt760_199.S129QuotaContr_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S130CapSoc accessors run from _c1 to _c10, and each suffix is bound to a separately
        ''' named column property on dt760_199.
        ''' </summary>
        Public Property S130CapSoc_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S130CapSoc_c1Column), Me.dt760_199.S130CapSoc_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S130CapSoc_c1Column), Value, Me.dt760_199.S130CapSoc_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S130CapSoc_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S130CapSoc_c1Column), Me.dt760_199.S130CapSoc_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The pattern is the same as _c1, and the indexer and ColumnName both take
        ''' S130CapSoc_c2Column.
        ''' </summary>
        Public Property S130CapSoc_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S130CapSoc_c2Column), Me.dt760_199.S130CapSoc_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S130CapSoc_c2Column), Value, Me.dt760_199.S130CapSoc_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S130CapSoc_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S130CapSoc_c2Column), Me.dt760_199.S130CapSoc_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Any rename of S130CapSoc_c3Column on the table has to be matched in all five references
        ''' in this pair.
        ''' </summary>
        Public Property S130CapSoc_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S130CapSoc_c3Column), Me.dt760_199.S130CapSoc_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S130CapSoc_c3Column), Value, Me.dt760_199.S130CapSoc_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S130CapSoc_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S130CapSoc_c3Column), Me.dt760_199.S130CapSoc_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter passes False, so it matches S130CapSoc_c4(False).
        ''' </summary>
        Public Property S130CapSoc_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S130CapSoc_c4Column), Me.dt760_199.S130CapSoc_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S130CapSoc_c4Column), Value, Me.dt760_199.S130CapSoc_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S130CapSoc_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S130CapSoc_c4Column), Me.dt760_199.S130CapSoc_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter and both getters all share S130CapSoc_c5Column.
        ''' </summary>
        Public Property S130CapSoc_c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S130CapSoc_c5Column), Me.dt760_199.S130CapSoc_c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S130CapSoc_c5Column), Value, Me.dt760_199.S130CapSoc_c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S130CapSoc_c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S130CapSoc_c5Column), Me.dt760_199.S130CapSoc_c5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reading S130CapSoc_c6 with no argument and with False gives the same call to
        ''' GetFieldlong.
        ''' </summary>
        Public Property S130CapSoc_c6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S130CapSoc_c6Column), Me.dt760_199.S130CapSoc_c6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S130CapSoc_c6Column), Value, Me.dt760_199.S130CapSoc_c6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S130CapSoc_c6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S130CapSoc_c6Column), Me.dt760_199.S130CapSoc_c6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The write goes only to S130CapSoc_c7Column through SetField.
        ''' </summary>
        Public Property S130CapSoc_c7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S130CapSoc_c7Column), Me.dt760_199.S130CapSoc_c7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S130CapSoc_c7Column), Value, Me.dt760_199.S130CapSoc_c7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S130CapSoc_c7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S130CapSoc_c7Column), Me.dt760_199.S130CapSoc_c7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As for the other suffixes, the read/write and read-only forms of S130CapSoc_c8 read the
        ''' same cell.
        ''' </summary>
        Public Property S130CapSoc_c8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S130CapSoc_c8Column), Me.dt760_199.S130CapSoc_c8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S130CapSoc_c8Column), Value, Me.dt760_199.S130CapSoc_c8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S130CapSoc_c8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S130CapSoc_c8Column), Me.dt760_199.S130CapSoc_c8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S130CapSoc_c9 is the last column here that has both accessor forms.
        ''' </summary>
        Public Property S130CapSoc_c9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S130CapSoc_c9Column), Me.dt760_199.S130CapSoc_c9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S130CapSoc_c9Column), Value, Me.dt760_199.S130CapSoc_c9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S130CapSoc_c9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S130CapSoc_c9Column), Me.dt760_199.S130CapSoc_c9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S130CapSoc_c10 exists only in the read/write form, with no Boolean overload. Every read
        ''' of this column therefore passes False to GetFieldlong, and row.S130CapSoc_c10(True) will
        ''' not compile.
        ''' </summary>
        Public Property S130CapSoc_c10() As Long
            Get
                ' The fixed False here is the only flag value a caller can use for this column.
                Return Me.GetFieldlong(Me(Me.dt760_199.S130CapSoc_c10Column), Me.dt760_199.S130CapSoc_c10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The write passes the existing cell, Value and S130CapSoc_c10Column's name to
                ' SetField, as every other setter in the class does.
                Me.SetField(Me(Me.dt760_199.S130CapSoc_c10Column), Value, Me.dt760_199.S130CapSoc_c10Column.ColumnName)
            End Set
        End Property

    End Class

End Class
