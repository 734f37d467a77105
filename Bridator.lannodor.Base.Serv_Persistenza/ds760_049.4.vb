Imports Bridator.Framework.Base

Partial Public Class ds760_049
    Inherits Serv_DefBase.DataSetBase

    Partial Public Class _760_049Row
        Inherits Serv_DefBase.DataRowBase

        ' Item Property for IK15
        Public Property IK15() As Long
            Get
                ' The DataRow indexer accepts only a column of this row's own table and throws
                ' ArgumentException for any other. On a deleted row it throws
                ' DeletedRowInaccessibleException, so IK15 can be read only from a row that has
                ' not been deleted. The column name is passed along with the cell value for
                ' GetFieldlong's use.
                Return Me.GetFieldlong(Me(Me.dt760_049.IK15Column), Me.dt760_049.IK15Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The current cell is read through the indexer before SetField is called. Setting
                ' IK15 on a deleted row therefore fails the same way a read does, before anything
                ' is written. Values are whole Long numbers, so there is no fractional part to
                ' keep.
                Me.SetField(Me(Me.dt760_049.IK15Column), Value, Me.dt760_049.IK15Column.ColumnName)
            End Set
        End Property
        ' Overload Item Property for IK15
        Public ReadOnly Property IK15(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload has no setter. The Boolean affects only how the value is read, and
                ' writes always go through the parameterless IK15. Writing IK15 with empty
                ' parentheses picks the property above, not this one.
                Return Me.GetFieldlong(Me(Me.dt760_049.IK15Column), Me.dt760_049.IK15Column.ColumnName, bolNegative)
            End Get
        End Property


        ' Item Property for IK16
        Public Property IK16() As Long
            Get
                ' Each IK property repeats the IK15 pattern for bridator own column. Adding an
                ' indicator needs bridator column on _760_049DataTable and a property pair like these.
                ' The same column must be named in the getter, the setter and the overload, or the
                ' three will read and write different cells.
                Return Me.GetFieldlong(Me(Me.dt760_049.IK16Column), Me.dt760_049.IK16Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_049.IK16Column), Value, Me.dt760_049.IK16Column.ColumnName)
            End Set
        End Property
        ' Overload Item Property for IK16
        Public ReadOnly Property IK16(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK16Column), Me.dt760_049.IK16Column.ColumnName, bolNegative)
            End Get
        End Property


        ' Item Property for IK17
        Public Property IK17() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK17Column), Me.dt760_049.IK17Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_049.IK17Column), Value, Me.dt760_049.IK17Column.ColumnName)
            End Set
        End Property
        ' Overload Item Property for IK17
        Public ReadOnly Property IK17(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK17Column), Me.dt760_049.IK17Column.ColumnName, bolNegative)
            End Get
        End Property


        ' Item Property for IK18
        Public Property IK18() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK18Column), Me.dt760_049.IK18Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_049.IK18Column), Value, Me.dt760_049.IK18Column.ColumnName)
            End Set
        End Property
        ' Overload Item Property for IK18
        Public ReadOnly Property IK18(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK18Column), Me.dt760_049.IK18Column.ColumnName, bolNegative)
            End Get
        End Property


        ' Item Property for IK19c2
        Public Property IK19c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK19c2Column), Me.dt760_049.IK19c2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_049.IK19c2Column), Value, Me.dt760_049.IK19c2Column.ColumnName)
            End Set
        End Property
        ' Overload Item Property for IK19c2
        Public ReadOnly Property IK19c2(ByVal bolNegative As Boolean) As Long
            Get
                ' The getter, setter and overload for IK19c2 must all name IK19c2Column. Copying a
                ' neighbouring pair without changing every reference would make the signed read
                ' return another field's value.
                Return Me.GetFieldlong(Me(Me.dt760_049.IK19c2Column), Me.dt760_049.IK19c2Column.ColumnName, bolNegative)
            End Get
        End Property


        ' Item Property for IK19c3
        Public Property IK19c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK19c3Column), Me.dt760_049.IK19c3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_049.IK19c3Column), Value, Me.dt760_049.IK19c3Column.ColumnName)
            End Set
        End Property
        ' Overload Item Property for IK19c3
        Public ReadOnly Property IK19c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK19c3Column), Me.dt760_049.IK19c3Column.ColumnName, bolNegative)
            End Get
        End Property


        ' Item Property for IK20Ric
        Public Property IK20Ric() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK20RicColumn), Me.dt760_049.IK20RicColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_049.IK20RicColumn), Value, Me.dt760_049.IK20RicColumn.ColumnName)
            End Set
        End Property
        ' Overload Item Property for IK20Ric
        Public ReadOnly Property IK20Ric(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK20RicColumn), Me.dt760_049.IK20RicColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Item Property for IK20Ass
        Public Property IK20Ass() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK20AssColumn), Me.dt760_049.IK20AssColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_049.IK20AssColumn), Value, Me.dt760_049.IK20AssColumn.ColumnName)
            End Set
        End Property
        ' Overload Item Property for IK20Ass
        Public ReadOnly Property IK20Ass(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK20AssColumn), Me.dt760_049.IK20AssColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Item Property for IK20Appr
        Public Property IK20Appr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK20ApprColumn), Me.dt760_049.IK20ApprColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_049.IK20ApprColumn), Value, Me.dt760_049.IK20ApprColumn.ColumnName)
            End Set
        End Property
        ' Overload Item Property for IK20Appr
        Public ReadOnly Property IK20Appr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK20ApprColumn), Me.dt760_049.IK20ApprColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Item Property for IK20Contr
        Public Property IK20Contr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK20ContrColumn), Me.dt760_049.IK20ContrColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_049.IK20ContrColumn), Value, Me.dt760_049.IK20ContrColumn.ColumnName)
            End Set
        End Property
        ' Overload Item Property for IK20Contr
        Public ReadOnly Property IK20Contr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK20ContrColumn), Me.dt760_049.IK20ContrColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Item Property for IK20
        Public Property IK20() As Long
            Get
                ' IK20 sits after IK20Ric, IK20Ass, IK20Appr and IK20Contr but is a separate
                ' column with bridator own get and set. Nothing here derives it from those four, so a
                ' caller that changes them must also set IK20 itself if they are meant to agree.
                Return Me.GetFieldlong(Me(Me.dt760_049.IK20Column), Me.dt760_049.IK20Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_049.IK20Column), Value, Me.dt760_049.IK20Column.ColumnName)
            End Set
        End Property
        ' Overload Item Property for IK20
        Public ReadOnly Property IK20(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK20Column), Me.dt760_049.IK20Column.ColumnName, bolNegative)
            End Get
        End Property


        ' Item Property for IK21
        Public Property IK21() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK21Column), Me.dt760_049.IK21Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_049.IK21Column), Value, Me.dt760_049.IK21Column.ColumnName)
            End Set
        End Property
        ' Overload Item Property for IK21
        Public ReadOnly Property IK21(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK21Column), Me.dt760_049.IK21Column.ColumnName, bolNegative)
            End Get
        End Property


        ' Item Property for IK22
        Public Property IK22() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK22Column), Me.dt760_049.IK22Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_049.IK22Column), Value, Me.dt760_049.IK22Column.ColumnName)
            End Set
        End Property
        ' Overload Item Property for IK22
        Public ReadOnly Property IK22(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK22Column), Me.dt760_049.IK22Column.ColumnName, bolNegative)
            End Get
        End Property


        ' Item Property for IK23
        Public Property IK23() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK23Column), Me.dt760_049.IK23Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_049.IK23Column), Value, Me.dt760_049.IK23Column.ColumnName)
            End Set
        End Property
        ' Overload Item Property for IK23
        Public ReadOnly Property IK23(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK23Column), Me.dt760_049.IK23Column.ColumnName, bolNegative)
            End Get
        End Property


        ' Item Property for IK24Ass
        Public Property IK24Ass() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK24AssColumn), Me.dt760_049.IK24AssColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_049.IK24AssColumn), Value, Me.dt760_049.IK24AssColumn.ColumnName)
            End Set
        End Property
        ' Overload Item Property for IK24Ass
        Public ReadOnly Property IK24Ass(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK24AssColumn), Me.dt760_049.IK24AssColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Item Property for IK24Appr
        Public Property IK24Appr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK24ApprColumn), Me.dt760_049.IK24ApprColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_049.IK24ApprColumn), Value, Me.dt760_049.IK24ApprColumn.ColumnName)
            End Set
        End Property
        ' Overload Item Property for IK24Appr
        Public ReadOnly Property IK24Appr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK24ApprColumn), Me.dt760_049.IK24ApprColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Item Property for IK24Contr
        Public Property IK24Contr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK24ContrColumn), Me.dt760_049.IK24ContrColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_049.IK24ContrColumn), Value, Me.dt760_049.IK24ContrColumn.ColumnName)
            End Set
        End Property
        ' Overload Item Property for IK24Contr
        Public ReadOnly Property IK24Contr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK24ContrColumn), Me.dt760_049.IK24ContrColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Item Property for IK24
        Public Property IK24() As Long
            Get
                ' IK24 is a separate column from IK24Ass, IK24Appr and IK24Contr, with the same
                ' rule: setting the parts never changes IK24 here.
                Return Me.GetFieldlong(Me(Me.dt760_049.IK24Column), Me.dt760_049.IK24Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_049.IK24Column), Value, Me.dt760_049.IK24Column.ColumnName)
            End Set
        End Property
        ' Overload Item Property for IK24
        Public ReadOnly Property IK24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK24Column), Me.dt760_049.IK24Column.ColumnName, bolNegative)
            End Get
        End Property


        ' Item Property for IK25
        Public Property IK25() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK25Column), Me.dt760_049.IK25Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_049.IK25Column), Value, Me.dt760_049.IK25Column.ColumnName)
            End Set
        End Property
        ' Overload Item Property for IK25
        Public ReadOnly Property IK25(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK25Column), Me.dt760_049.IK25Column.ColumnName, bolNegative)
            End Get
        End Property


        ' Item Property for OneriFinPrec
        Public Property OneriFinPrec() As Long
            Get
                ' OneriFinPrec is the only value without a Boolean overload, so callers cannot ask
                ' for the sign option on it. Adding one means a read-only overload that passes
                ' bolNegative to GetFieldlong, as the IK properties do.
                Return Me.GetFieldlong(Me(Me.dt760_049.OneriFinPrecColumn), Me.dt760_049.OneriFinPrecColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' As with the IK setters, the current value is read through the indexer first. The
                ' column must belong to this row's table, and the row must not be deleted.
                Me.SetField(Me(Me.dt760_049.OneriFinPrecColumn), Value, Me.dt760_049.OneriFinPrecColumn.ColumnName)
            End Set
        End Property


    End Class


End Class
