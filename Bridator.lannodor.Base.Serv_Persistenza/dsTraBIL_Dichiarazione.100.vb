' Exposes the BIL_006 table's numeric columns on its typed row as Long properties, with each
' column getting a read-write property and a read-only overload. Every getter passes the row's
' cell (read through the DataRow indexer) and the column's name to the base class GetFieldlong.
' Every setter passes the cell, the new value and the name to SetField. Any conversion of the
' stored Object happens inside those helpers. The overloads differ only by forwarding a
' bolNegative flag to GetFieldlong, and the properties keep no state of their own, so they can be
' called in any order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_006Row
        Inherits DataRowBase

        ''' <summary>
        ''' The row holds no copy of the figure; each access goes back to the DataRow cell, so a
        ''' change made to the row by other code shows up on the next read.
        ''' </summary>
        Public Property VarD9() As Long
            Get
                ' Me(column) hands back the cell as Object, which is DBNull when the cell is
                ' empty; turning that into a Long is left entirely to GetFieldlong.
                Return GetFieldlong(Me(dtBIL_006.VarD9Column), dtBIL_006.VarD9Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' The value is handed to SetField exactly as given and nothing here changes bridator
                ' sign. A figure read with bolNegative set and then stored back is written as that
                ' read returned it.
                SetField(Me(dtBIL_006.VarD9Column), value, dtBIL_006.VarD9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic lets this overload share the name because its parameter list differs:
        ''' VarD9(True) reaches this read-only getter, while VarD9 with no argument reaches the
        ''' read-write property. What the flag does to the figure is decided inside GetFieldlong.
        ''' </summary>
        Public ReadOnly Property VarD9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.VarD9Column), dtBIL_006.VarD9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same shape as VarD9: the column object is fetched from dtBIL_006 on every access, and
        ''' its ColumnName travels with the cell into the helper.
        ''' </summary>
        Public Property EntroD9() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.EntroD9Column), dtBIL_006.EntroD9Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' No range check, rounding or sign handling happens before the write; whatever
                ' validation the column gets is left to SetField and the DataTable.
                SetField(Me(dtBIL_006.EntroD9Column), value, dtBIL_006.EntroD9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' There is no setter here, so code that supplies bolNegative can only read; assigning a
        ''' value requires the parameterless EntroD9.
        ''' </summary>
        Public ReadOnly Property EntroD9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.EntroD9Column), dtBIL_006.EntroD9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property OltreD9() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.OltreD9Column), dtBIL_006.OltreD9Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.OltreD9Column), value, dtBIL_006.OltreD9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is passed through untouched, so reads with opposite flags still come from the
        ''' same OltreD9 cell.
        ''' </summary>
        Public ReadOnly Property OltreD9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.OltreD9Column), dtBIL_006.OltreD9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The beyond-five-years amount is never computed here from OltreD9; each must be written
        ''' on bridator own.
        ''' </summary>
        Public Property Oltre5D9() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.Oltre5D9Column), dtBIL_006.Oltre5D9Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.Oltre5D9Column), value, dtBIL_006.Oltre5D9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like the other flagged getters, this changes nothing in the row; only the returned value
        ''' can differ from the plain Oltre5D9 read.
        ''' </summary>
        Public ReadOnly Property Oltre5D9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.Oltre5D9Column), dtBIL_006.Oltre5D9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The item total has bridator own cell. Setting it does not update the change or maturity
        ''' columns, and setting those does not update it.
        ''' </summary>
        Public Property D10() As Long
            Get
                ' The getter reads D10Column as stored and does not add up VarD10, EntroD10,
                ' OltreD10 or Oltre5D10. A caller that needs the parts and the total to agree has
                ' to compare them itself.
                Return GetFieldlong(Me(dtBIL_006.D10Column), dtBIL_006.D10Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.D10Column), value, dtBIL_006.D10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.D10Column), dtBIL_006.D10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From here the D10 group repeats the D9 layout column for column: Var, Entro, Oltre and
        ''' Oltre5, each with its flagged read-only twin.
        ''' </summary>
        Public Property VarD10() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.VarD10Column), dtBIL_006.VarD10Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.VarD10Column), value, dtBIL_006.VarD10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag passes straight through to GetFieldlong, as with every other overload in this
        ''' row.
        ''' </summary>
        Public ReadOnly Property VarD10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.VarD10Column), dtBIL_006.VarD10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EntroD10() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.EntroD10Column), dtBIL_006.EntroD10Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.EntroD10Column), value, dtBIL_006.EntroD10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EntroD10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.EntroD10Column), dtBIL_006.EntroD10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A set here touches only OltreD10Column; EntroD10, Oltre5D10 and D10 keep their cells.
        ''' </summary>
        Public Property OltreD10() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.OltreD10Column), dtBIL_006.OltreD10Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.OltreD10Column), value, dtBIL_006.OltreD10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property OltreD10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.OltreD10Column), dtBIL_006.OltreD10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Oltre5 columns sit beside the Oltre ones rather than inside them, so writing
        ''' OltreD10 does not move any amount into or out of this cell.
        ''' </summary>
        Public Property Oltre5D10() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.Oltre5D10Column), dtBIL_006.Oltre5D10Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.Oltre5D10Column), value, dtBIL_006.Oltre5D10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Oltre5D10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.Oltre5D10Column), dtBIL_006.Oltre5D10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' D11 starts another group laid out like D10: its own cell, followed by the Var, Entro,
        ''' Oltre and Oltre5 columns. Each one is read and written independently.
        ''' </summary>
        Public Property D11() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.D11Column), dtBIL_006.D11Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.D11Column), value, dtBIL_006.D11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D11(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.D11Column), dtBIL_006.D11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The column name passed to both helpers comes from the same column object used to index
        ''' the row, so the cell and the name always match.
        ''' </summary>
        Public Property VarD11() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.VarD11Column), dtBIL_006.VarD11Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.VarD11Column), value, dtBIL_006.VarD11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarD11(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.VarD11Column), dtBIL_006.VarD11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The value is written exactly as received; zero and negative Long values reach SetField
        ''' without any special case here.
        ''' </summary>
        Public Property EntroD11() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.EntroD11Column), dtBIL_006.EntroD11Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.EntroD11Column), value, dtBIL_006.EntroD11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EntroD11(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.EntroD11Column), dtBIL_006.EntroD11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each access re-reads dtBIL_006.OltreD11Column, so the row depends on that column
        ''' existing in the table at run time.
        ''' </summary>
        Public Property OltreD11() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.OltreD11Column), dtBIL_006.OltreD11Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.OltreD11Column), value, dtBIL_006.OltreD11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property OltreD11(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.OltreD11Column), dtBIL_006.OltreD11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Plain read of Oltre5D11Column, with no fallback to OltreD11 or D11 when the cell is
        ''' empty.
        ''' </summary>
        Public Property Oltre5D11() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.Oltre5D11Column), dtBIL_006.Oltre5D11Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.Oltre5D11Column), value, dtBIL_006.Oltre5D11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Oltre5D11(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.Oltre5D11Column), dtBIL_006.Oltre5D11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' D11b is a separate column set. None of its properties read or write a D11 cell, so the
        ''' figures in the two groups never affect each other.
        ''' </summary>
        Public Property D11b() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.D11bColumn), dtBIL_006.D11bColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.D11bColumn), value, dtBIL_006.D11bColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only twin of D11b; it has no setter, so a read with the flag followed by a store
        ''' must go through the parameterless D11b.
        ''' </summary>
        Public ReadOnly Property D11b(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.D11bColumn), dtBIL_006.D11bColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter forwards the value unchanged to SetField for VarD11bColumn alone.
        ''' </summary>
        Public Property VarD11b() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.VarD11bColumn), dtBIL_006.VarD11bColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.VarD11bColumn), value, dtBIL_006.VarD11bColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarD11b(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.VarD11bColumn), dtBIL_006.VarD11bColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter returns whatever GetFieldlong makes of the EntroD11b cell; no defaulting
        ''' happens in this property.
        ''' </summary>
        Public Property EntroD11b() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.EntroD11bColumn), dtBIL_006.EntroD11bColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.EntroD11bColumn), value, dtBIL_006.EntroD11bColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EntroD11b(ByVal bolNegative As Boolean) As Long
            Get
                ' As with the other overloads, the only difference from the parameterless getter
                ' is the extra bolNegative argument handed to GetFieldlong.
                Return GetFieldlong(Me(dtBIL_006.EntroD11bColumn), dtBIL_006.EntroD11bColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
