' Typed Long accessors for the columns of rows in the nested _760_122Row class, built on the
' framework's DataSetBase and DataRowBase. Each column has a read/write property: the getter
' passes the row's cell for that column, the column name and False to GetFieldlong, and the setter
' passes the cell, the new value and the column name to SetField. Most columns also have a
' read-only overload of the same name that forwards a caller-chosen bolNegative flag to
' GetFieldlong in place of False. Columns are looked up through dt760_122 on every access, and no
' state is kept in this class.
Partial Public Class ds760_122
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_122Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The parameterless form is the only way to assign this column, because the overload
        ''' taking bolNegative is ReadOnly. VB picks the form by its arguments:
        ''' row.TN10VocSociale_Ires = 5 goes to the setter, and row.TN10VocSociale_Ires(True) goes
        ''' to the overload.
        ''' </summary>
        Public Property TN10VocSociale_Ires() As Long
            Get
                ' Two things go to GetFieldlong: the cell fetched by indexing the row with the
                ' column object, and that column's name. The name comes from the same column
                ' object, so the two always refer to the same column.
                Return Me.GetFieldlong(Me(dt760_122.TN10VocSociale_IresColumn), dt760_122.TN10VocSociale_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes go through SetField, not a direct cell assignment, so whatever the base
                ' class does on a write applies to each column in the same way.
                Me.SetField(Me(dt760_122.TN10VocSociale_IresColumn), Value, dt760_122.TN10VocSociale_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reading row.TN10VocSociale_Ires(False) gives the same result as the parameterless
        ''' getter, because that getter hard-codes False. Only True changes the flag that
        ''' GetFieldlong receives.
        ''' </summary>
        Public ReadOnly Property TN10VocSociale_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload differs from the plain getter only in the third argument. The
                ' column, the cell lookup and the return type are the same.
                Return Me.GetFieldlong(Me(dt760_122.TN10VocSociale_IresColumn), dt760_122.TN10VocSociale_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This column and TN17AceRes_Ires further on each have their own dt760_122 column object,
        ''' so setting one leaves the other unchanged.
        ''' </summary>
        Public Property TN17AceRes_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN17AceRes_IresColumn), dt760_122.TN17AceRes_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN17AceRes_IresColumn), Value, dt760_122.TN17AceRes_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN17AceRes_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN17AceRes_IresColumn), dt760_122.TN17AceRes_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This column follows the same get/set/overload pattern as the columns above, with its own
        ''' column object.
        ''' </summary>
        Public Property TN17StartUpRes_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN17StartUpRes_IresColumn), dt760_122.TN17StartUpRes_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN17StartUpRes_IresColumn), Value, dt760_122.TN17StartUpRes_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN17StartUpRes_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN17StartUpRes_IresColumn), dt760_122.TN17StartUpRes_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reads and writes for this column all name TN17DiCuiNoAttr_IresColumn in every call, so
        ''' the getter, setter and overload stay tied to one column.
        ''' </summary>
        Public Property TN17DiCuiNoAttr_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN17DiCuiNoAttr_IresColumn), dt760_122.TN17DiCuiNoAttr_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN17DiCuiNoAttr_IresColumn), Value, dt760_122.TN17DiCuiNoAttr_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN17DiCuiNoAttr_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN17DiCuiNoAttr_IresColumn), dt760_122.TN17DiCuiNoAttr_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TN17Ace_Ires and TN17AceRes_Ires are two separate columns, and each has its own accessor
        ''' pair.
        ''' </summary>
        Public Property TN17Ace_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN17Ace_IresColumn), dt760_122.TN17Ace_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN17Ace_IresColumn), Value, dt760_122.TN17Ace_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN17Ace_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN17Ace_IresColumn), dt760_122.TN17Ace_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TN17StartUp_Ires, TN17StartUpRes_Ires and TN4StartUp_Ires are three separate columns.
        ''' Editing one accessor does not affect the others.
        ''' </summary>
        Public Property TN17StartUp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN17StartUp_IresColumn), dt760_122.TN17StartUp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN17StartUp_IresColumn), Value, dt760_122.TN17StartUp_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN17StartUp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN17StartUp_IresColumn), dt760_122.TN17StartUp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TN4StartUp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN4StartUp_IresColumn), dt760_122.TN4StartUp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN4StartUp_IresColumn), Value, dt760_122.TN4StartUp_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN4StartUp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN4StartUp_IresColumn), dt760_122.TN4StartUp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The property type and the value type passed to SetField are both Long. Assignments
        ''' therefore arrive at SetField as Long, whatever type the underlying column has.
        ''' </summary>
        Public Property TN17PlusDet_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN17PlusDet_IresColumn), dt760_122.TN17PlusDet_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN17PlusDet_IresColumn), Value, dt760_122.TN17PlusDet_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN17PlusDet_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN17PlusDet_IresColumn), dt760_122.TN17PlusDet_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TN10DaRS has no _Ires suffix. It is a different column from TN10DaRS_Ires further down,
        ''' even though both accessors have the same shape.
        ''' </summary>
        Public Property TN10DaRS() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN10DaRSColumn), dt760_122.TN10DaRSColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN10DaRSColumn), Value, dt760_122.TN10DaRSColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN10DaRS(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN10DaRSColumn), dt760_122.TN10DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TN10PrecDich pairs by name with TN10PrecDich_Ires below. The two are read and written
        ''' independently.
        ''' </summary>
        Public Property TN10PrecDich() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN10PrecDichColumn), dt760_122.TN10PrecDichColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN10PrecDichColumn), Value, dt760_122.TN10PrecDichColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN10PrecDich(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN10PrecDichColumn), dt760_122.TN10PrecDichColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the _Ires counterpart of TN10DaRS. It reads TN10DaRS_IresColumn, not
        ''' TN10DaRSColumn.
        ''' </summary>
        Public Property TN10DaRS_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN10DaRS_IresColumn), dt760_122.TN10DaRS_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN10DaRS_IresColumn), Value, dt760_122.TN10DaRS_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN10DaRS_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN10DaRS_IresColumn), dt760_122.TN10DaRS_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Like the other accessors, this property resolves TN10PrecDich_IresColumn through
        ''' dt760_122 each time it is called, without caching the column object.
        ''' </summary>
        Public Property TN10PrecDich_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN10PrecDich_IresColumn), dt760_122.TN10PrecDich_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN10PrecDich_IresColumn), Value, dt760_122.TN10PrecDich_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN10PrecDich_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN10PrecDich_IresColumn), dt760_122.TN10PrecDich_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S173c1 and S173c2 are separate columns that share only their accessor pattern.
        ''' </summary>
        Public Property S173c1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.S173c1Column), dt760_122.S173c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.S173c1Column), Value, dt760_122.S173c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The bolNegative value is passed straight through to GetFieldlong, and nothing here
        ''' checks or alters it.
        ''' </summary>
        Public ReadOnly Property S173c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.S173c1Column), dt760_122.S173c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S173c2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.S173c2Column), dt760_122.S173c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.S173c2Column), Value, dt760_122.S173c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S173c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.S173c2Column), dt760_122.S173c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TN10DaRQ62, TN10DaRQ62c12 and TN10DaRQ62_Ires map to three separate columns. A value
        ''' written through one is not mirrored into the others.
        ''' </summary>
        Public Property TN10DaRQ62() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN10DaRQ62Column), dt760_122.TN10DaRQ62Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN10DaRQ62Column), Value, dt760_122.TN10DaRQ62Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN10DaRQ62(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN10DaRQ62Column), dt760_122.TN10DaRQ62Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Everything in the c12 variant, including the getter, setter and overload, uses
        ''' TN10DaRQ62c12Column.
        ''' </summary>
        Public Property TN10DaRQ62c12() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN10DaRQ62c12Column), dt760_122.TN10DaRQ62c12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN10DaRQ62c12Column), Value, dt760_122.TN10DaRQ62c12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN10DaRQ62c12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN10DaRQ62c12Column), dt760_122.TN10DaRQ62c12Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TN10DaRQ43c11 and TN10DaRQ43c12 each have their own column object.
        ''' </summary>
        Public Property TN10DaRQ43c11() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN10DaRQ43c11Column), dt760_122.TN10DaRQ43c11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN10DaRQ43c11Column), Value, dt760_122.TN10DaRQ43c11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN10DaRQ43c11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN10DaRQ43c11Column), dt760_122.TN10DaRQ43c11Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' If a column name changes in dt760_122, its column object keeps the two arguments
        ''' consistent. This is because each accessor takes both the cell and the name from that one
        ''' object.
        ''' </summary>
        Public Property TN10DaRQ43c12() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN10DaRQ43c12Column), dt760_122.TN10DaRQ43c12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN10DaRQ43c12Column), Value, dt760_122.TN10DaRQ43c12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN10DaRQ43c12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_122.TN10DaRQ43c12Column), dt760_122.TN10DaRQ43c12Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This column has only the read/write form. No overload taking bolNegative is declared for
        ''' it here, so row.TN10DaRQ62_Ires(True) will not resolve to a parameterized getter.
        ''' </summary>
        Public Property TN10DaRQ62_Ires() As Long
            Get
                ' The getter passes False, like every parameterless getter above.
                Return Me.GetFieldlong(Me(dt760_122.TN10DaRQ62_IresColumn), dt760_122.TN10DaRQ62_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The write goes through SetField with TN10DaRQ62_IresColumn's name, the same path
                ' as every other setter in the class.
                Me.SetField(Me(dt760_122.TN10DaRQ62_IresColumn), Value, dt760_122.TN10DaRQ62_IresColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
