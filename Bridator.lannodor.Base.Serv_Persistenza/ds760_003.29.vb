' Adds typed Long accessors to the row class of a data set built on DataSetBase, one per figure in
' the row's table. Each figure gets a read/write property whose getter passes the cell, the
' column's name and False to the inherited GetFieldlong. Most figures also get a read-only
' overload that passes the caller's Boolean to the same helper instead. Setters go through the
' inherited SetField, so every read and write here runs through those two base helpers. Each
' accessor dereferences dt760_003, so that member must refer to the table when any property is
' used.
Partial Public Class ds760_003
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_003Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The read/write form of RicaviDest. It and the Boolean overload below differ only in the
        ''' last argument given to GetFieldlong, which this getter fixes at False.
        ''' </summary>
        Public Property RicaviDest() As Long
            Get
                ' The row indexer picks the cell by column object, not by name string. The same
                ' column's ColumnName is sent alongside, so the helper gets both the raw value and
                ' the name it came from.
                Return Me.GetFieldlong(Me(Me.dt760_003.RicaviDestColumn), Me.dt760_003.RicaviDestColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The assignment is not made through Me(column) directly. SetField receives the
                ' cell's present value first, then the new Long, then the column name, so whatever
                ' that helper does runs on every assignment to this property.
                Me.SetField(Me(Me.dt760_003.RicaviDestColumn), Value, Me.dt760_003.RicaviDestColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB lets properties be overloaded by parameter list, which is why RicaviDest and
        ''' RicaviDest(flag) can coexist. This form has no setter, so assignments must use the
        ''' parameterless one.
        ''' </summary>
        Public ReadOnly Property RicaviDest(ByVal bolNegative As Boolean) As Long
            Get
                ' Calling this with False makes exactly the same GetFieldlong call as the plain
                ' getter, so RicaviDest(False) and RicaviDest return the same value.
                Return Me.GetFieldlong(Me(Me.dt760_003.RicaviDestColumn), _
                                       Me.dt760_003.RicaviDestColumn.ColumnName, _
                                       bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pairing as RicaviDest: the plain getter passes False, and the overload passes the
        ''' caller's flag. The column object and bridator name are taken from the same table member, so
        ''' the two always agree.
        ''' </summary>
        Public Property CostiDest() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.CostiDestColumn), Me.dt760_003.CostiDestColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This setter makes no check against the revenue or other cost columns. It only
                ' forwards the new value for this one column to SetField.
                Me.SetField(Me(Me.dt760_003.CostiDestColumn), Value, Me.dt760_003.CostiDestColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' For example, CostiDest(True) makes the single call GetFieldlong(cell, name of
        ''' CostiDestColumn, True), while CostiDest makes the same call with False.
        ''' </summary>
        Public ReadOnly Property CostiDest(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.CostiDestColumn), _
                                       Me.dt760_003.CostiDestColumn.ColumnName, _
                                       bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each property reads and writes only bridator own column. No figure here is computed from the
        ''' others, so a total such as this one holds whatever value was last assigned to it.
        ''' </summary>
        Public Property UtLordo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.UtLordoColumn), Me.dt760_003.UtLordoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Setting RicaviDest or CostiDest does not touch this column, so code that changes
                ' those figures must assign UtLordo separately for the totals to agree.
                Me.SetField(Me(Me.dt760_003.UtLordoColumn), Value, Me.dt760_003.UtLordoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only, like every Boolean overload in this class. The flag affects only how the
        ''' value is read and never what is stored.
        ''' </summary>
        Public ReadOnly Property UtLordo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.UtLordoColumn), _
                                       Me.dt760_003.UtLordoColumn.ColumnName, _
                                       bolNegative)
            End Get
        End Property

        Public Property AltriRicaviDest() As Long
            Get
                ' The column is fetched twice from dt760_003 on each call, once for the indexer
                ' and once for its name. Both fetches go through the same member, so they cannot
                ' point at different columns.
                Return Me.GetFieldlong(Me(Me.dt760_003.AltriRicaviDestColumn), Me.dt760_003.AltriRicaviDestColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.AltriRicaviDestColumn), Value, Me.dt760_003.AltriRicaviDestColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same shape as the other overloads; only the column member differs.
        ''' </summary>
        Public ReadOnly Property AltriRicaviDest(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.AltriRicaviDestColumn), _
                                       Me.dt760_003.AltriRicaviDestColumn.ColumnName, _
                                       bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each cell is chosen by a typed column member, not a string literal. Renaming a column
        ''' member without updating these accessors therefore fails at compile time rather than at
        ''' run time.
        ''' </summary>
        Public Property CostiDistrib() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.CostiDistribColumn), Me.dt760_003.CostiDistribColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning here changes only the CostiDistrib cell. No other column in this row
                ' is derived from it by this class.
                Me.SetField(Me(Me.dt760_003.CostiDistribColumn), Value, Me.dt760_003.CostiDistribColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiDistrib(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.CostiDistribColumn), _
                                       Me.dt760_003.CostiDistribColumn.ColumnName, _
                                       bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The property is typed Long, so VB converts a Double or Decimal to a whole number before
        ''' SetField sees it. If Option Strict is on, that implicit conversion is rejected at
        ''' compile time instead.
        ''' </summary>
        Public Property CostiAmm() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.CostiAmmColumn), Me.dt760_003.CostiAmmColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.CostiAmmColumn), Value, Me.dt760_003.CostiAmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' With False this matches the plain CostiAmm getter. True is the only value that gives a
        ''' different call.
        ''' </summary>
        Public ReadOnly Property CostiAmm(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.CostiAmmColumn), _
                                       Me.dt760_003.CostiAmmColumn.ColumnName, _
                                       bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the same read and write path as the revenue and cost figures above, with its own
        ''' column member.
        ''' </summary>
        Public Property AltriCostiOp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.AltriCostiOpColumn), Me.dt760_003.AltriCostiOpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.AltriCostiOpColumn), Value, Me.dt760_003.AltriCostiOpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is forwarded unchanged. This property does no sign or range handling of its
        ''' own.
        ''' </summary>
        Public ReadOnly Property AltriCostiOp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.AltriCostiOpColumn), _
                                       Me.dt760_003.AltriCostiOpColumn.ColumnName, _
                                       bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RisGestOp is a stored column like the rest. Nothing here recomputes it from the cost and
        ''' revenue properties, so it holds whatever was last assigned.
        ''' </summary>
        Public Property RisGestOp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RisGestOpColumn), Me.dt760_003.RisGestOpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.RisGestOpColumn), Value, Me.dt760_003.RisGestOpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The caller's flag reaches GetFieldlong exactly as given, as in the other overloads.
        ''' </summary>
        Public ReadOnly Property RisGestOp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RisGestOpColumn), _
                                       Me.dt760_003.RisGestOpColumn.ColumnName, _
                                       bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern. Reading through the parameterless getter always passes False as the last
        ''' argument.
        ''' </summary>
        Public Property ProvFinanz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.ProvFinanzColumn), Me.dt760_003.ProvFinanzColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The present cell value, the new value and the column name are passed to SetField
                ' in the same order as in every other setter here.
                Me.SetField(Me(Me.dt760_003.ProvFinanzColumn), Value, Me.dt760_003.ProvFinanzColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ProvFinanz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.ProvFinanzColumn), _
                                       Me.dt760_003.ProvFinanzColumn.ColumnName, _
                                       bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Names such as S2c1 are used exactly as the table's column members are named. This class
        ''' attaches no meaning to them beyond selecting which cell is read or written.
        ''' </summary>
        Public Property S2c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.S2c1Column), Me.dt760_003.S2c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.S2c1Column), Value, Me.dt760_003.S2c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S2c1(ByVal bolNegative As Boolean) As Long
            Get
                ' Written on one line, but it passes the same three arguments as the multi-line
                ' overloads above.
                Return Me.GetFieldlong(Me(Me.dt760_003.S2c1Column), Me.dt760_003.S2c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S2c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.S2c2Column), Me.dt760_003.S2c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Like every setter in the class, this writes only its own column.
                Me.SetField(Me(Me.dt760_003.S2c2Column), Value, Me.dt760_003.S2c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S2c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.S2c2Column), Me.dt760_003.S2c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S2c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.S2c3Column), Me.dt760_003.S2c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes go to S2c3's cell alone. The neighbouring S2c columns are not read or
                ' updated.
                Me.SetField(Me(Me.dt760_003.S2c3Column), Value, Me.dt760_003.S2c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S2c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.S2c3Column), Me.dt760_003.S2c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S2c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.S2c4Column), Me.dt760_003.S2c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.S2c4Column), Value, Me.dt760_003.S2c4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' With False this gives the same result as the plain S2c4 getter.
        ''' </summary>
        Public ReadOnly Property S2c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.S2c4Column), Me.dt760_003.S2c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S3c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.S3c1Column), Me.dt760_003.S3c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The S3c group starts here and repeats the S2c accessors exactly, except for the
                ' column members used.
                Me.SetField(Me(Me.dt760_003.S3c1Column), Value, Me.dt760_003.S3c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S3c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.S3c1Column), Me.dt760_003.S3c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S3c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.S3c2Column), Me.dt760_003.S3c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.S3c2Column), Value, Me.dt760_003.S3c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is passed straight through to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S3c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.S3c2Column), Me.dt760_003.S3c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S3c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.S3c3Column), Me.dt760_003.S3c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.S3c3Column), Value, Me.dt760_003.S3c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S3c3(ByVal bolNegative As Boolean) As Long
            Get
                ' Same single-line overload form as the S2c group.
                Return Me.GetFieldlong(Me(Me.dt760_003.S3c3Column), Me.dt760_003.S3c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S3c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.S3c4Column), Me.dt760_003.S3c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.S3c4Column), Value, Me.dt760_003.S3c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S3c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.S3c4Column), Me.dt760_003.S3c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S4c group follows the same pattern, each property bound to its own column member on
        ''' dt760_003.
        ''' </summary>
        Public Property S4c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.S4c1Column), Me.dt760_003.S4c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.S4c1Column), Value, Me.dt760_003.S4c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S4c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.S4c1Column), Me.dt760_003.S4c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S4c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.S4c2Column), Me.dt760_003.S4c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The present value of S4c2's cell is read through the indexer and handed to
                ' SetField together with the new value and the column name.
                Me.SetField(Me(Me.dt760_003.S4c2Column), Value, Me.dt760_003.S4c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S4c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.S4c2Column), Me.dt760_003.S4c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S4c3() As Long
            Get
                ' Reading passes False, the same fixed argument used by every parameterless getter
                ' in this class.
                Return Me.GetFieldlong(Me(Me.dt760_003.S4c3Column), Me.dt760_003.S4c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assignment follows the shared write path, so SetField sees the current S4c3
                ' cell, the new Long and S4c3Column's name.
                Me.SetField(Me(Me.dt760_003.S4c3Column), Value, Me.dt760_003.S4c3Column.ColumnName)
            End Set
        End Property

    End Class


End Class
