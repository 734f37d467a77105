' Adds typed Long accessors to the _BIL_005Row row class of the dsTraBIL_Dichiarazione data set,
' one pair for each column object exposed by dtBIL_005. Each pair is a read/write property with no
' arguments and a read-only overload of the same name that takes bolNegative. Both forms read by
' handing GetFieldlong the cell value obtained through the row's default indexer, the column name
' and a Boolean flag. Writes go only through the parameterless form, which hands SetField the
' cell's present content, the new value and the column name. Nothing is cached here, and every
' access dereferences dtBIL_005, so it fails with a NullReferenceException if that member is
' Nothing.
Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Reading FILLER13 always gives the same result as FILLER13(False), because both make the
        ''' identical GetFieldlong call and differ only in that last flag, which is fixed to False
        ''' here.
        ''' </summary>
        Public Property FILLER13() As Long
            Get
                ' The indexer is given the column object and returns whatever the cell holds,
                ' which can include DBNull.Value; GetFieldlong receives that raw content and
                ' produces the Long the property returns.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER13Column), _
                    Me.dtBIL_005.FILLER13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter reads the cell through the indexer before writing, so SetField sees
                ' the content being replaced together with Value and the column name; the property
                ' never assigns the cell itself.
                Me.SetField(Me(Me.dtBIL_005.FILLER13Column), _
                    Value, Me.dtBIL_005.FILLER13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The square brackets only escape the identifier, so this is an overload of FILLER13 that
        ''' is picked when one Boolean argument is supplied, as in row.FILLER13(True). It has no
        ''' setter, so an assignment through it does not compile.
        ''' </summary>
        Public ReadOnly Property [FILLER13](ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is passed on unchanged as the third argument; any effect it has on
                ' the result comes entirely from GetFieldlong.
                Return Me.GetFieldlong( _
                     Me(Me.dtBIL_005.FILLER13Column), _
                     Me.dtBIL_005.FILLER13Column.ColumnName, _
                     bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same shape as FILLER13 but bound to FILLER14Column. Each accessor pair names its column
        ''' six times across the getter, setter and overload, and an edit that misses one makes
        ''' reads and writes use different cells.
        ''' </summary>
        Public Property FILLER14() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER14Column), _
                    Me.dtBIL_005.FILLER14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER14Column), _
                    Value, Me.dtBIL_005.FILLER14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [FILLER14](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong( _
                     Me(Me.dtBIL_005.FILLER14Column), _
                     Me.dtBIL_005.FILLER14Column.ColumnName, _
                     bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Because the property is typed Long, an Integer argument is widened before SetField runs,
        ''' and a value outside the Long range cannot be passed through this setter at all.
        ''' </summary>
        Public Property FILLER15() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER15Column), _
                    Me.dtBIL_005.FILLER15Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER15Column), _
                    Value, Me.dtBIL_005.FILLER15Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [FILLER15](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong( _
                     Me(Me.dtBIL_005.FILLER15Column), _
                     Me.dtBIL_005.FILLER15Column.ColumnName, _
                     bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' With Option Strict Off this Return compiles even if GetFieldlong returns a wider or
        ''' late-bound type; a result that does not fit in a Long would then raise an
        ''' OverflowException at run time instead of a compile error.
        ''' </summary>
        Public Property FILLER16() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER16Column), _
                    Me.dtBIL_005.FILLER16Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER16Column), _
                    Value, Me.dtBIL_005.FILLER16Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calling FILLER16(True) and FILLER16(False) on the same row reads the same cell twice, so
        ''' any difference between the two results comes only from how GetFieldlong treats the flag.
        ''' </summary>
        Public ReadOnly Property [FILLER16](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong( _
                     Me(Me.dtBIL_005.FILLER16Column), _
                     Me.dtBIL_005.FILLER16Column.ColumnName, _
                     bolNegative)
            End Get
        End Property

        Public Property FILLER17() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER17Column), _
                    Me.dtBIL_005.FILLER17Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER17Column), _
                    Value, Me.dtBIL_005.FILLER17Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [FILLER17](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong( _
                     Me(Me.dtBIL_005.FILLER17Column), _
                     Me.dtBIL_005.FILLER17Column.ColumnName, _
                     bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A6BLAmmo is bound to its own column, A6BLAmmoColumn, and is read and written exactly
        ''' like the FILLER accessors around it.
        ''' </summary>
        Public Property A6BLAmmo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.A6BLAmmoColumn), _
                    Me.dtBIL_005.A6BLAmmoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.A6BLAmmoColumn), _
                    Value, Me.dtBIL_005.A6BLAmmoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the FILLER overloads, this form only reads; to store a value, assign to A6BLAmmo
        ''' without arguments.
        ''' </summary>
        Public ReadOnly Property [A6BLAmmo](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong( _
                     Me(Me.dtBIL_005.A6BLAmmoColumn), _
                     Me.dtBIL_005.A6BLAmmoColumn.ColumnName, _
                     bolNegative)
            End Get
        End Property

        Public Property FILLER19() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER19Column), _
                    Me.dtBIL_005.FILLER19Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER19Column), _
                    Value, Me.dtBIL_005.FILLER19Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [FILLER19](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong( _
                     Me(Me.dtBIL_005.FILLER19Column), _
                     Me.dtBIL_005.FILLER19Column.ColumnName, _
                     bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each Get goes back to the cell, so two reads of FILLER20 return different numbers if the
        ''' cell is written in between.
        ''' </summary>
        Public Property FILLER20() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER20Column), _
                    Me.dtBIL_005.FILLER20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER20Column), _
                    Value, Me.dtBIL_005.FILLER20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [FILLER20](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong( _
                     Me(Me.dtBIL_005.FILLER20Column), _
                     Me.dtBIL_005.FILLER20Column.ColumnName, _
                     bolNegative)
            End Get
        End Property

        Public Property FILLER21() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER21Column), _
                    Me.dtBIL_005.FILLER21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER21Column), _
                    Value, Me.dtBIL_005.FILLER21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [FILLER21](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong( _
                     Me(Me.dtBIL_005.FILLER21Column), _
                     Me.dtBIL_005.FILLER21Column.ColumnName, _
                     bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Cells are reached through the column object rather than a name string, and ColumnName is
        ''' read from that same object on every call, so a renamed column still resolves and the
        ''' name passed on follows the rename.
        ''' </summary>
        Public Property FILLER22() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER22Column), _
                    Me.dtBIL_005.FILLER22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER22Column), _
                    Value, Me.dtBIL_005.FILLER22Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [FILLER22](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong( _
                     Me(Me.dtBIL_005.FILLER22Column), _
                     Me.dtBIL_005.FILLER22Column.ColumnName, _
                     bolNegative)
            End Get
        End Property

        Public Property FILLER23() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER23Column), _
                    Me.dtBIL_005.FILLER23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER23Column), _
                    Value, Me.dtBIL_005.FILLER23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [FILLER23](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong( _
                     Me(Me.dtBIL_005.FILLER23Column), _
                     Me.dtBIL_005.FILLER23Column.ColumnName, _
                     bolNegative)
            End Get
        End Property

        Public Property FILLER24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER24Column), _
                    Me.dtBIL_005.FILLER24Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER24Column), _
                    Value, Me.dtBIL_005.FILLER24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [FILLER24](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong( _
                     Me(Me.dtBIL_005.FILLER24Column), _
                     Me.dtBIL_005.FILLER24Column.ColumnName, _
                     bolNegative)
            End Get
        End Property

        Public Property FILLER25() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER25Column), _
                    Me.dtBIL_005.FILLER25Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER25Column), _
                    Value, Me.dtBIL_005.FILLER25Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [FILLER25](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong( _
                     Me(Me.dtBIL_005.FILLER25Column), _
                     Me.dtBIL_005.FILLER25Column.ColumnName, _
                     bolNegative)
            End Get
        End Property

        Public Property FILLER26() As Long
            Get
                ' The False literal sets the flag for plain reads; changing it here would change
                ' what every caller of FILLER26 gets, while FILLER26(bolNegative) would stay as it
                ' is.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER26Column), _
                    Me.dtBIL_005.FILLER26Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER26Column), _
                    Value, Me.dtBIL_005.FILLER26Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [FILLER26](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong( _
                     Me(Me.dtBIL_005.FILLER26Column), _
                     Me.dtBIL_005.FILLER26Column.ColumnName, _
                     bolNegative)
            End Get
        End Property

        Public Property FILLER27() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER27Column), _
                    Me.dtBIL_005.FILLER27Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER27Column), _
                    Value, Me.dtBIL_005.FILLER27Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [FILLER27](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong( _
                     Me(Me.dtBIL_005.FILLER27Column), _
                     Me.dtBIL_005.FILLER27Column.ColumnName, _
                     bolNegative)
            End Get
        End Property

        Public Property FILLER28() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER28Column), _
                    Me.dtBIL_005.FILLER28Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Because Value is a Long, assigning Nothing to FILLER28 gives 0, so SetField
                ' receives 0 and never a null marker through this setter.
                Me.SetField(Me(Me.dtBIL_005.FILLER28Column), _
                    Value, Me.dtBIL_005.FILLER28Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [FILLER28](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong( _
                     Me(Me.dtBIL_005.FILLER28Column), _
                     Me.dtBIL_005.FILLER28Column.ColumnName, _
                     bolNegative)
            End Get
        End Property

        Public Property FILLER29() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER29Column), _
                    Me.dtBIL_005.FILLER29Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER29Column), _
                    Value, Me.dtBIL_005.FILLER29Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' FILLER29 is the last accessor pair declared in this class block. To give another
        ''' dtBIL_005 column typed access, copy a pair like this one and point all six column
        ''' references at that column's object.
        ''' </summary>
        Public ReadOnly Property [FILLER29](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong( _
                     Me(Me.dtBIL_005.FILLER29Column), _
                     Me.dtBIL_005.FILLER29Column.ColumnName, _
                     bolNegative)
            End Get
        End Property

    End Class

End Class
