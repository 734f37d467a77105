' Gives typed Long access to the figures stored in one row of the dataset's 760_029 table. Each
' figure has a read/write property and a read-only overload that takes a bolNegative flag. Reads
' go through GetFieldlong, which gets the cell's current value and the column name. The
' parameterless form passes False, and the overload passes the caller's flag unchanged. Writes go
' through SetField, which gets the current value, the new value and the column name, so no
' property touches a cell except through these two helpers.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_029Row
        Inherits DataRowBase

        ''' <summary>
        ''' The getter hard-codes False for the flag, so reading N1DaRS184c6 gives the same result
        ''' as reading N1DaRS184c6(False); a change to the default flag has to be made in each
        ''' parameterless getter separately.
        ''' </summary>
        Public Property N1DaRS184c6() As Long
            Get
                ' Me(column) reads the cell through the row's column indexer, and the column name
                ' comes from that same column object, so the value and the name handed to
                ' GetFieldlong always refer to one column.
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRS184c6Column), Me.dt760_029.N1DaRS184c6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the cell's value as it stands before the write, then the new
                ' value, then the column name; every setter in this row keeps that argument order,
                ' so any change to SetField's signature has to be followed in all of them.
                Me.SetField(Me(Me.dt760_029.N1DaRS184c6Column), Value, Me.dt760_029.N1DaRS184c6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic tells this overload apart from the plain property by its parameter list; it
        ''' has no setter, so writes must go through the parameterless form, and the flag is passed
        ''' through untouched, e.g. N1DaRS184c6(True) differs from N1DaRS184c6 only in that
        ''' argument.
        ''' </summary>
        Public ReadOnly Property N1DaRS184c6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRS184c6Column), Me.dt760_029.N1DaRS184c6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N1DivSuccMan and N1DivSucc are backed by separate columns, so writing one leaves the
        ''' other as it was; nothing here derives either from the other.
        ''' </summary>
        Public Property N1DivSuccMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DivSuccManColumn), Me.dt760_029.N1DivSuccManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N1DivSuccManColumn), Value, Me.dt760_029.N1DivSuccManColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pass-through of the caller's flag as the other overloads; the column object is
        ''' looked up again on every read rather than cached in the row.
        ''' </summary>
        Public ReadOnly Property N1DivSuccMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DivSuccManColumn), Me.dt760_029.N1DivSuccManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1DivSucc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DivSuccColumn), Me.dt760_029.N1DivSuccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N1DivSuccColumn), Value, Me.dt760_029.N1DivSuccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only the flag argument separates this from the N1DivSucc getter above, so both read the
        ''' same cell.
        ''' </summary>
        Public ReadOnly Property N1DivSucc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DivSuccColumn), Me.dt760_029.N1DivSuccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N1Legge112Man and N1Legge112 map to two distinct columns; a write to one is not mirrored
        ''' into the other by this class.
        ''' </summary>
        Public Property N1Legge112Man() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1Legge112ManColumn), Me.dt760_029.N1Legge112ManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N1Legge112ManColumn), Value, Me.dt760_029.N1Legge112ManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1Legge112Man(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1Legge112ManColumn), Me.dt760_029.N1Legge112ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads of N1Legge112 are independent of N1Legge112Man; any link between the two values
        ''' has to be kept by the caller.
        ''' </summary>
        Public Property N1Legge112() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1Legge112Column), Me.dt760_029.N1Legge112Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N1Legge112Column), Value, Me.dt760_029.N1Legge112Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1Legge112(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1Legge112Column), Me.dt760_029.N1Legge112Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Setting N1Lib goes to its own column only, like the other N1-prefixed figures.
        ''' </summary>
        Public Property N1Lib() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1LibColumn), Me.dt760_029.N1LibColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N1LibColumn), Value, Me.dt760_029.N1LibColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1Lib(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1LibColumn), Me.dt760_029.N1LibColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N1 is read from and written to bridator own column like the other figures. Nothing in this
        ''' class keeps it in step with the N1-prefixed columns, so setting one of them leaves N1
        ''' unchanged.
        ''' </summary>
        Public Property N1() As Long
            Get
                ' As in every parameterless getter, False is passed as the flag, so code that
                ' needs the other behaviour must call N1(True).
                Return Me.GetFieldlong(Me(Me.dt760_029.N1Column), Me.dt760_029.N1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N1Column), Value, Me.dt760_029.N1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1Column), Me.dt760_029.N1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N2DaRF66 and N2DaRF are different columns despite the shared prefix; updating N2DaRF
        ''' does not change N2DaRF66 or the reverse.
        ''' </summary>
        Public Property N2DaRF66() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N2DaRF66Column), Me.dt760_029.N2DaRF66Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N2DaRF66Column), Value, Me.dt760_029.N2DaRF66Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2DaRF66(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N2DaRF66Column), Me.dt760_029.N2DaRF66Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2DaRF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N2DaRFColumn), Me.dt760_029.N2DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N2DaRFColumn), Value, Me.dt760_029.N2DaRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N2DaRFColumn), Me.dt760_029.N2DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each N2-prefixed figure reads and writes only its own cell through the same two helpers.
        ''' </summary>
        Public Property N2DaRJ() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N2DaRJColumn), Me.dt760_029.N2DaRJColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N2DaRJColumn), Value, Me.dt760_029.N2DaRJColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2DaRJ(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N2DaRJColumn), Me.dt760_029.N2DaRJColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As with N1, N2 has bridator own column. Writing one of the N2-prefixed figures does not
        ''' update it here.
        ''' </summary>
        Public Property N2() As Long
            Get
                ' The N2 getter reads its own column directly; it is not computed from the
                ' N2-prefixed figures at read time.
                Return Me.GetFieldlong(Me(Me.dt760_029.N2Column), Me.dt760_029.N2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N2Column), Value, Me.dt760_029.N2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N2Column), Me.dt760_029.N2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N3DiCuiTrasp follows the same getter, setter and overload pattern as the other figures.
        ''' </summary>
        Public Property N3DiCuiTrasp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N3DiCuiTraspColumn), Me.dt760_029.N3DiCuiTraspColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N3DiCuiTraspColumn), Value, Me.dt760_029.N3DiCuiTraspColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3DiCuiTrasp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N3DiCuiTraspColumn), Me.dt760_029.N3DiCuiTraspColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Figures with an underscore in the name follow the same pattern. The column property is
        ''' the figure name plus Column, so renaming a figure means renaming bridator column member as
        ''' well.
        ''' </summary>
        Public Property N3_H18c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N3_H18c1Column), Me.dt760_029.N3_H18c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N3_H18c1Column), Value, Me.dt760_029.N3_H18c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_H18c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N3_H18c1Column), Me.dt760_029.N3_H18c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N3_L4c3 and N3_L4c9 below differ only in the name suffix and map to separate columns, so
        ''' copying this block for a new figure means changing the column member in all four places:
        ''' getter, setter and both arguments of the overload.
        ''' </summary>
        Public Property N3_L4c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N3_L4c3Column), Me.dt760_029.N3_L4c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N3_L4c3Column), Value, Me.dt760_029.N3_L4c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_L4c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N3_L4c3Column), Me.dt760_029.N3_L4c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N3FondiCom uses the standard pattern; its value comes only from its own column.
        ''' </summary>
        Public Property N3FondiCom() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N3FondiComColumn), Me.dt760_029.N3FondiComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N3FondiComColumn), Value, Me.dt760_029.N3FondiComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3FondiCom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N3FondiComColumn), Me.dt760_029.N3FondiComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter writes only N3_F68c8's cell; no other figure in this row is touched by it.
        ''' </summary>
        Public Property N3_F68c8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N3_F68c8Column), Me.dt760_029.N3_F68c8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N3_F68c8Column), Value, Me.dt760_029.N3_F68c8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_F68c8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N3_F68c8Column), Me.dt760_029.N3_F68c8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like the others, N3_H23 reads through GetFieldlong with False unless the overload below
        ''' is used.
        ''' </summary>
        Public Property N3_H23() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N3_H23Column), Me.dt760_029.N3_H23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N3_H23Column), Value, Me.dt760_029.N3_H23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_H23(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N3_H23Column), Me.dt760_029.N3_H23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Distinct from N3_L4c3 above: each has its own column, so values written to one are not
        ''' visible through the other.
        ''' </summary>
        Public Property N3_L4c9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N3_L4c9Column), Me.dt760_029.N3_L4c9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N3_L4c9Column), Value, Me.dt760_029.N3_L4c9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is the last figure in this part of the row; it reads the N3_L4c9 cell with
        ''' the caller's flag, exactly as the overloads before it do.
        ''' </summary>
        Public ReadOnly Property N3_L4c9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N3_L4c9Column), Me.dt760_029.N3_L4c9Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class
End Class
