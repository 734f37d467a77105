' Gives a typed data row, nested in the ds760_097 data set, a Long accessor for each of twenty
' numeric columns of the table referenced as dt760_097. Nineteen of those columns get two
' properties of the same name: a read/write one and a read-only overload taking bolNegative. U7Rit
' gets only the read-only form. Reads pass the cell from Me(column) and the column's name to
' GetFieldlong, with the bolNegative overload adding the flag as a third argument. Writes pass
' value, cell and name to SetField. Each accessor touches only its own column, so the row itself
' is the only shared state and callers need no particular call order.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_097
    Inherits DataSetBase

    Partial Public Class _760_097Row
        Inherits DataRowBase

        ''' <summary>
        ''' U7Rit is the one column here without a parameterless read/write property, so this class
        ''' offers no setter for it and no read without the flag.
        ''' </summary>
        Public ReadOnly Property U7Rit(ByVal bolNegative As Boolean) As long
            Get
                ' The cell is fetched with the DataRow indexer keyed by the DataColumn object
                ' rather than by a name string; that indexer throws ArgumentException if the
                ' column does not belong to this row's table. If GetFieldlong returns a type other
                ' than Long, Option Strict Off lets it convert implicitly at run time, where an
                ' out-of-range value raises OverflowException instead of failing at compile time.
                Return GetFieldlong(Me(dt760_097.U7RitColumn), dt760_097.U7RitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VB accepts U7IvaPerAcc declared twice because the two forms differ in parameters.
        ''' row.U7IvaPerAcc selects this read/write property and row.U7IvaPerAcc(True) selects the
        ''' read-only one below. Only the parameterless form can be assigned.
        ''' </summary>
        Public Property U7IvaPerAcc As long
            Get
                ' This is the two-argument GetFieldlong call. The flagged overload differs only by
                ' adding bolNegative as a third argument, so both forms read the very same cell.
                Return GetFieldlong(Me(dt760_097.U7IvaPerAccColumn), dt760_097.U7IvaPerAccColumn.ColumnName)
            End Get
            Set
               ' The setter writes through the shared SetField helper with the same column and
               ' name pair the getter reads. A setter pointing at a different column than bridator
               ' getter would make a written amount read back as another field's value.
               SetField(Me(dt760_097.U7IvaPerAccColumn), value, dt760_097.U7IvaPerAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Worked example: after row.U7IvaPerAcc = 1500, both row.U7IvaPerAcc(False) and
        ''' row.U7IvaPerAcc(True) read that same stored cell. Any difference between their results
        ''' comes only from how GetFieldlong treats the flag.
        ''' </summary>
        Public ReadOnly Property U7IvaPerAcc(ByVal bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_097.U7IvaPerAccColumn), dt760_097.U7IvaPerAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter and setter must keep naming U7IvaSalColumn in both places. The indexer picks
        ''' the cell, while the name travels separately to the helper, so a mismatch would pair one
        ''' column's data with another column's name.
        ''' </summary>
        Public Property U7IvaSal As long
            Get
                Return GetFieldlong(Me(dt760_097.U7IvaSalColumn), dt760_097.U7IvaSalColumn.ColumnName)
            End Get
            Set
               ' Because the property type is Long, an assignment such as row.U7IvaSal = 2.5
               ' compiles only under Option Strict Off. It is rounded to even, storing 2, before
               ' SetField receives it, so fractional amounts cannot be kept through this setter.
               SetField(Me(dt760_097.U7IvaSalColumn), value, dt760_097.U7IvaSalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U7IvaSal(ByVal bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_097.U7IvaSalColumn), dt760_097.U7IvaSalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U7IresAcc and U7IresSal are independent columns. Setting one leaves the other untouched,
        ''' and nothing in this row keeps them in any arithmetic relation.
        ''' </summary>
        Public Property U7IresAcc As long
            Get
                Return GetFieldlong(Me(dt760_097.U7IresAccColumn), dt760_097.U7IresAccColumn.ColumnName)
            End Get
            Set
               SetField(Me(dt760_097.U7IresAccColumn), value, dt760_097.U7IresAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U7IresAcc(ByVal bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_097.U7IresAccColumn), dt760_097.U7IresAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U7IresSal As long
            Get
                Return GetFieldlong(Me(dt760_097.U7IresSalColumn), dt760_097.U7IresSalColumn.ColumnName)
            End Get
            Set
               SetField(Me(dt760_097.U7IresSalColumn), value, dt760_097.U7IresSalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U7IresSal(ByVal bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_097.U7IresSalColumn), dt760_097.U7IresSalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As with every column in this row, the value is a 64-bit Long, range about plus or minus
        ''' 9.22 times ten to the eighteenth. No bound or sign check is applied here before
        ''' SetField.
        ''' </summary>
        Public Property U7ImpSost As long
            Get
                Return GetFieldlong(Me(dt760_097.U7ImpSostColumn), dt760_097.U7ImpSostColumn.ColumnName)
            End Get
            Set
               SetField(Me(dt760_097.U7ImpSostColumn), value, dt760_097.U7ImpSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U7ImpSost(ByVal bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_097.U7ImpSostColumn), dt760_097.U7ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U7Irap has the same accessor shape as the other U7 columns, so renaming its column means
        ''' changing all five references across the three accessors together.
        ''' </summary>
        Public Property U7Irap As long
            Get
                Return GetFieldlong(Me(dt760_097.U7IrapColumn), dt760_097.U7IrapColumn.ColumnName)
            End Get
            Set
               SetField(Me(dt760_097.U7IrapColumn), value, dt760_097.U7IrapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U7Irap(ByVal bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_097.U7IrapColumn), dt760_097.U7IrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U8 is a bare-numbered column like U10, U11 and U12 further down. Each is stored in its
        ''' own cell, and none is computed from another here.
        ''' </summary>
        Public Property U8 As long
            Get
                Return GetFieldlong(Me(dt760_097.U8Column), dt760_097.U8Column.ColumnName)
            End Get
            Set
               SetField(Me(dt760_097.U8Column), value, dt760_097.U8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U8(ByVal bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_097.U8Column), dt760_097.U8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U9_1260Rip and U9Rip are separate columns with independent accessors. Neither is derived
        ''' from the other here, so each must be set on bridator own.
        ''' </summary>
        Public Property U9_1260Rip As long
            Get
                Return GetFieldlong(Me(dt760_097.U9_1260RipColumn), dt760_097.U9_1260RipColumn.ColumnName)
            End Get
            Set
               SetField(Me(dt760_097.U9_1260RipColumn), value, dt760_097.U9_1260RipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U9_1260Rip(ByVal bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_097.U9_1260RipColumn), dt760_097.U9_1260RipColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U9Rip As long
            Get
                Return GetFieldlong(Me(dt760_097.U9RipColumn), dt760_097.U9RipColumn.ColumnName)
            End Get
            Set
               SetField(Me(dt760_097.U9RipColumn), value, dt760_097.U9RipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U9Rip(ByVal bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_097.U9RipColumn), dt760_097.U9RipColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The three CreTrasf columns, TN, GNGC and PN, are read and written separately. No total
        ''' across them is kept or checked by this row class.
        ''' </summary>
        Public Property CreTrasfTN As long
            Get
                Return GetFieldlong(Me(dt760_097.CreTrasfTNColumn), dt760_097.CreTrasfTNColumn.ColumnName)
            End Get
            Set
               SetField(Me(dt760_097.CreTrasfTNColumn), value, dt760_097.CreTrasfTNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreTrasfTN(ByVal bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_097.CreTrasfTNColumn), dt760_097.CreTrasfTNColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreTrasfGNGC As long
            Get
                Return GetFieldlong(Me(dt760_097.CreTrasfGNGCColumn), dt760_097.CreTrasfGNGCColumn.ColumnName)
            End Get
            Set
               SetField(Me(dt760_097.CreTrasfGNGCColumn), value, dt760_097.CreTrasfGNGCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreTrasfGNGC(ByVal bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_097.CreTrasfGNGCColumn), dt760_097.CreTrasfGNGCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreTrasfPN As long
            Get
                Return GetFieldlong(Me(dt760_097.CreTrasfPNColumn), dt760_097.CreTrasfPNColumn.ColumnName)
            End Get
            Set
               SetField(Me(dt760_097.CreTrasfPNColumn), value, dt760_097.CreTrasfPNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreTrasfPN(ByVal bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_097.CreTrasfPNColumn), dt760_097.CreTrasfPNColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Writing U10 affects only U10Column. A caller that needs U10 to agree with any other
        ''' column must set each one itself.
        ''' </summary>
        Public Property U10 As long
            Get
                Return GetFieldlong(Me(dt760_097.U10Column), dt760_097.U10Column.ColumnName)
            End Get
            Set
               SetField(Me(dt760_097.U10Column), value, dt760_097.U10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U10(ByVal bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_097.U10Column), dt760_097.U10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U11 As long
            Get
                Return GetFieldlong(Me(dt760_097.U11Column), dt760_097.U11Column.ColumnName)
            End Get
            Set
               SetField(Me(dt760_097.U11Column), value, dt760_097.U11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U11(ByVal bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_097.U11Column), dt760_097.U11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U12 As long
            Get
                Return GetFieldlong(Me(dt760_097.U12Column), dt760_097.U12Column.ColumnName)
            End Get
            Set
               SetField(Me(dt760_097.U12Column), value, dt760_097.U12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U12(ByVal bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_097.U12Column), dt760_097.U12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U12daF24 is bridator own column, distinct from U12. Writing one never changes the other.
        ''' </summary>
        Public Property U12daF24 As long
            Get
                Return GetFieldlong(Me(dt760_097.U12daF24Column), dt760_097.U12daF24Column.ColumnName)
            End Get
            Set
               SetField(Me(dt760_097.U12daF24Column), value, dt760_097.U12daF24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read of U12daF24 never consults U12. Like the plain form, it reads only
        ''' U12daF24Column.
        ''' </summary>
        Public ReadOnly Property U12daF24(ByVal bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_097.U12daF24Column), dt760_097.U12daF24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U17DiCuic1 to U17DiCuic3 are sibling columns with identical accessor blocks. Adding a
        ''' fourth by copying a block requires renaming every column reference inside it: the
        ''' getter's cell and name, the setter's cell and name, and the flagged getter's pair. A
        ''' missed reference would quietly read or write a sibling.
        ''' </summary>
        Public Property U17DiCuic1 As long
            Get
                Return GetFieldlong(Me(dt760_097.U17DiCuic1Column), dt760_097.U17DiCuic1Column.ColumnName)
            End Get
            Set
               SetField(Me(dt760_097.U17DiCuic1Column), value, dt760_097.U17DiCuic1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U17DiCuic1(ByVal bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_097.U17DiCuic1Column), dt760_097.U17DiCuic1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U17DiCuic2 As long
            Get
                Return GetFieldlong(Me(dt760_097.U17DiCuic2Column), dt760_097.U17DiCuic2Column.ColumnName)
            End Get
            Set
               SetField(Me(dt760_097.U17DiCuic2Column), value, dt760_097.U17DiCuic2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like its siblings, U17DiCuic2's flagged read cannot be assigned. A statement such as
        ''' row.U17DiCuic2(True) = 5 is rejected at compile time because the overload is ReadOnly.
        ''' </summary>
        Public ReadOnly Property U17DiCuic2(ByVal bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_097.U17DiCuic2Column), dt760_097.U17DiCuic2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U17DiCuic3 As long
            Get
                Return GetFieldlong(Me(dt760_097.U17DiCuic3Column), dt760_097.U17DiCuic3Column.ColumnName)
            End Get
            Set
               SetField(Me(dt760_097.U17DiCuic3Column), value, dt760_097.U17DiCuic3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U17DiCuic3(ByVal bolNegative As Boolean) As long
            Get
                ' This is the last flagged read. As with every bolNegative overload here, omitting
                ' the argument selects the settable property instead, so a caller who wants the
                ' flag's handling must pass it explicitly.
                Return GetFieldlong(Me(dt760_097.U17DiCuic3Column), dt760_097.U17DiCuic3Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
