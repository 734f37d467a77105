' Adds typed accessors to the _760_085Row row class of the ds760_085 dataset. Each accessor maps
' one column of dt760_085 onto a Long property, except V56c1, which is Decimal. Every getter
' indexes the row with the column object and passes the raw cell, the column's name and the
' optional bolNegative flag to a reader inherited from DataRowBase. Every setter passes the
' current cell, the new value and the column name to SetField. Option Strict Off lets narrowing
' conversions into these properties happen implicitly, so a bad value shows up only at run time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data


Partial Public Class ds760_085
    Inherits DataSetBase


    Partial Public Class _760_085Row
        Inherits DataRowBase

        ''' <summary>
        ''' The setter accepts the bolNegative argument but never reads it, so V49(True) = x and V49
        ''' = x write the same cell. Only reads can be affected by the flag.
        ''' </summary>
        Public Property V49(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' Indexing Me with the column object returns the stored cell as Object.
                ' GetFieldlong gets that cell together with the column's name and the flag, and
                ' the property hands back whatever it returns as Long.
                Return Me.GetFieldlong(Me(Me.dt760_085.V49Column), Me.dt760_085.V49Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' SetField is given the cell's current content first, then the new Long boxed as
                ' Object, then the column name. The column object and the name must refer to the
                ' same column, or the value and the name would disagree.
                Me.SetField(Me(Me.dt760_085.V49Column), Value, Me.dt760_085.V49Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' V50 through V54 repeat the V49 pattern column for column. A new field of this kind needs
        ''' its own column property on dt760_085, plus getter and setter calls that name that same
        ''' column in all four places.
        ''' </summary>
        Public Property V50(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_085.V50Column), Me.dt760_085.V50Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_085.V50Column), Value, Me.dt760_085.V50Column.ColumnName)
            End Set
        End Property

        Public Property V51(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_085.V51Column), Me.dt760_085.V51Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_085.V51Column), Value, Me.dt760_085.V51Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Copying a block to add a field is where mistakes creep in. Check that every reference in
        ''' the new getter and setter names the new column and not the one it was copied from.
        ''' </summary>
        Public Property V52(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_085.V52Column), Me.dt760_085.V52Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_085.V52Column), Value, Me.dt760_085.V52Column.ColumnName)
            End Set
        End Property

        Public Property V53(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_085.V53Column), Me.dt760_085.V53Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_085.V53Column), Value, Me.dt760_085.V53Column.ColumnName)
            End Set
        End Property

        Public Property V54(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_085.V54Column), Me.dt760_085.V54Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_085.V54Column), Value, Me.dt760_085.V54Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Importo TFR sui mesi di applicazione dei nuovi minimali
        ''' </summary>
        Public Property V56c1(Optional ByVal bolNegative As Boolean = False) As Decimal
            Get
                ' This is the only accessor here that goes through GetFieldDec and returns
                ' Decimal, so its cell keeps fractional amounts that the Long fields around it
                ' cannot hold.
                Return Me.GetFieldDec(Me(Me.dt760_085.V56c1Column), Me.dt760_085.V56c1Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
                ' The Decimal value is stored unchanged. Assigning a Long or Integer expression to
                ' V56c1 widens it without any loss.
                Me.SetField(Me(Me.dt760_085.V56c1Column), Value, Me.dt760_085.V56c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Numero giorni imponibili sui mesi di applicazione dei nuovi minimali
        ''' </summary>
        Public Property V56c2(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' V56c2 pairs with V56c1 but is read as Long. Assigning a fractional result to it
                ' under Option Strict Off rounds it to a whole number.
                Return Me.GetFieldlong(Me(Me.dt760_085.V56c2Column), Me.dt760_085.V56c2Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_085.V56c2Column), Value, Me.dt760_085.V56c2Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Numero giorni minimale applicato ovv importo imponib X5 lordi
        ''' </summary>
        Public Property V58_c1(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' The _c1 columns from V58 to V64 are all Long. Per their summaries, each can hold
                ' either a day count or a taxable amount, so callers must know from context which
                ' unit a given row carries.
                Return Me.GetFieldlong(Me(Me.dt760_085.V58_c1Column), Me.dt760_085.V58_c1Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' Under Option Strict Off a Decimal assigned here is converted implicitly,
                ' rounding halves to the nearest even number. For example, 12.5 is stored as 12
                ' and 13.5 as 14.
                Me.SetField(Me(Me.dt760_085.V58_c1Column), Value, Me.dt760_085.V58_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Contributo dovuto per minimale applicato
        ''' </summary>
        Public Property V58_c2(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' Contributions are kept as Long, so only whole units survive. Any cents must be
                ' rounded before assignment, or the implicit conversion will round them.
                Return Me.GetFieldlong(Me(Me.dt760_085.V58_c2Column), Me.dt760_085.V58_c2Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_085.V58_c2Column), Value, Me.dt760_085.V58_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Numero giorni minimale applicato ovv importo imponib X5.84X lordi
        ''' </summary>
        Public Property V59_c1(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_085.V59_c1Column), Me.dt760_085.V59_c1Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_085.V59_c1Column), Value, Me.dt760_085.V59_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Contributo dovuto per minimale applicato
        ''' </summary>
        Public Property V59_c2(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' V59_c2 and the other _c2 accessors follow the same Long read and write path as
                ' their _c1 partners. Only the column object and its name change.
                Return Me.GetFieldlong(Me(Me.dt760_085.V59_c2Column), Me.dt760_085.V59_c2Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_085.V59_c2Column), Value, Me.dt760_085.V59_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Numero giorni minimale applicato ovv importo imponib X7.44% lordi
        ''' </summary>
        Public Property V60_c1(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' The V60 pair uses the same layout as V58 and V59. A percentage calculation
                ' feeding V60_c2 produces a fractional amount that is rounded on assignment.
                Return Me.GetFieldlong(Me(Me.dt760_085.V60_c1Column), Me.dt760_085.V60_c1Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_085.V60_c1Column), Value, Me.dt760_085.V60_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Contributo dovuto per minimale applicato
        ''' </summary>
        Public Property V60_c2(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_085.V60_c2Column), Me.dt760_085.V60_c2Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_085.V60_c2Column), Value, Me.dt760_085.V60_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Numero giorni minimale applicato ovv importo imponib X8.10% lordi
        ''' </summary>
        Public Property V61_c1(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_085.V61_c1Column), Me.dt760_085.V61_c1Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' Writing V61_c1 does not touch V61_c2. Keeping the day or amount column and its
                ' contribution column consistent is left to the caller.
                Me.SetField(Me(Me.dt760_085.V61_c1Column), Value, Me.dt760_085.V61_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Contributo dovuto per minimale applicato
        ''' </summary>
        Public Property V61_c2(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_085.V61_c2Column), Me.dt760_085.V61_c2Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_085.V61_c2Column), Value, Me.dt760_085.V61_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Numero giorni minimale applicato ovv importo imponib X7.856% lordi
        ''' </summary>
        Public Property V62_c1(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' Reads of V62_c1 depend on how GetFieldlong treats bolNegative and empty cells.
                ' Passing True changes only the read, never the stored value.
                Return Me.GetFieldlong(Me(Me.dt760_085.V62_c1Column), Me.dt760_085.V62_c1Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_085.V62_c1Column), Value, Me.dt760_085.V62_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Contributo dovuto per minimale applicato
        ''' </summary>
        Public Property V62_c2(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_085.V62_c2Column), Me.dt760_085.V62_c2Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_085.V62_c2Column), Value, Me.dt760_085.V62_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Numero giorni minimale applicato ovv importo imponib X5,84% lordi
        ''' </summary>
        Public Property V64_c1(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' V64 is the last _c1/_c2 pair. Like the others, it reads and writes its cell
                ' directly on this row, without any lookup elsewhere in the dataset.
                Return Me.GetFieldlong(Me(Me.dt760_085.V64_c1Column), Me.dt760_085.V64_c1Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_085.V64_c1Column), Value, Me.dt760_085.V64_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Contributo dovuto per minimale applicato
        ''' </summary>
        Public Property V64_c2(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_085.V64_c2Column), Me.dt760_085.V64_c2Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_085.V64_c2Column), Value, Me.dt760_085.V64_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Importo reddito
        ''' </summary>
        Public Property V66Ires(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' V66Ires uses the same GetFieldlong path as the numeric V-fields above, so an
                ' income amount is returned whole, as Long.
                Return Me.GetFieldlong(Me(Me.dt760_085.V66IresColumn), Me.dt760_085.V66IresColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' Assigning a Decimal income here rounds it to a Long first. For example, 1000.5
                ' becomes 1000, because halves go to the nearest even number.
                Me.SetField(Me(Me.dt760_085.V66IresColumn), Value, Me.dt760_085.V66IresColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
