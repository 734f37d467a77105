' Adds typed Decimal accessors to the _760_032Row row class of the ds760_Obbligatori data set, one
' pair for each column of dt760_032 that it covers. Each pair has two parts: a read-write property
' whose getter calls GetFieldDec with the flag False and whose setter calls SetField, and a
' read-only overload that passes the caller's bolNegative flag to the same GetFieldDec call. Every
' accessor gives the inherited DataRowBase helpers the row's current cell, read through the
' DataRow indexer with the column object, and that column's ColumnName. The helpers do all
' conversion and storage. No state is kept here beyond the row itself, and the accessors need no
' call order.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_032Row
        Inherits DataRowBase

        ''' <summary>
        ''' This is the parameterless form of the pair, and reading it gives exactly what
        ''' ImpSos21_Q09_4(False) gives, because both getters make the same GetFieldDec call. A
        ''' caller who needs the flag set writes row.ImpSos21_Q09_4(True) instead.
        ''' </summary>
        Public Property ImpSos21_Q09_4() As Decimal
            Get
                ' The raw cell content, which the indexer returns as Object, goes to GetFieldDec
                ' unconverted, so turning the cell into a Decimal, including an empty cell, is
                ' left to that helper.
                Return Me.GetFieldDec(Me(dt760_032.ImpSos21_Q09_4Column), dt760_032.ImpSos21_Q09_4Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' SetField receives the cell's current content, the new value and the column name,
                ' so it has both the old and the new value. An assignment such as
                ' row.ImpSos21_Q09_4 = 12.5D goes through SetField rather than writing the cell
                ' directly.
                Me.SetField(Me(dt760_032.ImpSos21_Q09_4Column), value, dt760_032.ImpSos21_Q09_4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload differs from the property above only by its Boolean parameter. Visual
        ''' Basic binds row.ImpSos21_Q09_4 to the read-write form and row.ImpSos21_Q09_4(x) to this
        ''' read-only form, so there is no setter with a flag.
        ''' </summary>
        Public ReadOnly Property ImpSos21_Q09_4(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag is the only difference from the parameterless getter, and whatever it
                ' changes happens inside GetFieldDec.
                Return Me.GetFieldDec(Me(dt760_032.ImpSos21_Q09_4Column), dt760_032.ImpSos21_Q09_4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This pair follows the same pattern as the _4 pair but is bound to the _5 column of the
        ''' Q09 group. Each of its three column references must name Q09_5, or the row reads or
        ''' writes the wrong cell.
        ''' </summary>
        Public Property ImpSos21_Q09_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos21_Q09_5Column), dt760_032.ImpSos21_Q09_5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The column passed for the current value and the one giving the name must be the
                ' same column, so SetField sees a consistent cell.
                Me.SetField(Me(dt760_032.ImpSos21_Q09_5Column), value, dt760_032.ImpSos21_Q09_5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos21_Q09_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos21_Q09_5Column), dt760_032.ImpSos21_Q09_5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q14 group repeats the _4/_5 layout of Q09 with its own columns.
        ''' </summary>
        Public Property ImpSos21_Q14_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos21_Q14_4Column), dt760_032.ImpSos21_Q14_4Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.ImpSos21_Q14_4Column), value, dt760_032.ImpSos21_Q14_4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos21_Q14_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos21_Q14_4Column), dt760_032.ImpSos21_Q14_4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q14 _5 pair closes the two-column groups. The groups after it run to a third suffix.
        ''' </summary>
        Public Property ImpSos21_Q14_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos21_Q14_5Column), dt760_032.ImpSos21_Q14_5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.ImpSos21_Q14_5Column), value, dt760_032.ImpSos21_Q14_5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos21_Q14_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos21_Q14_5Column), dt760_032.ImpSos21_Q14_5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q92Sup group has _4, _5 and _6 columns, one more than Q09 and Q14.
        ''' </summary>
        Public Property ImpSos21_Q92Sup_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos21_Q92Sup_4Column), dt760_032.ImpSos21_Q92Sup_4Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.ImpSos21_Q92Sup_4Column), value, dt760_032.ImpSos21_Q92Sup_4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos21_Q92Sup_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos21_Q92Sup_4Column), dt760_032.ImpSos21_Q92Sup_4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the Q92Sup _5 pair, with the same getter, setter and flag overload as its
        ''' neighbours.
        ''' </summary>
        Public Property ImpSos21_Q92Sup_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos21_Q92Sup_5Column), dt760_032.ImpSos21_Q92Sup_5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.ImpSos21_Q92Sup_5Column), value, dt760_032.ImpSos21_Q92Sup_5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos21_Q92Sup_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos21_Q92Sup_5Column), dt760_032.ImpSos21_Q92Sup_5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _6 suffix appears only in the Q92Sup and Q93Sup groups.
        ''' </summary>
        Public Property ImpSos21_Q92Sup_6() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos21_Q92Sup_6Column), dt760_032.ImpSos21_Q92Sup_6Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.ImpSos21_Q92Sup_6Column), value, dt760_032.ImpSos21_Q92Sup_6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos21_Q92Sup_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos21_Q92Sup_6Column), dt760_032.ImpSos21_Q92Sup_6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q93Sup group mirrors Q92Sup column for column, from _4 through _6.
        ''' </summary>
        Public Property ImpSos21_Q93Sup_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos21_Q93Sup_4Column), dt760_032.ImpSos21_Q93Sup_4Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.ImpSos21_Q93Sup_4Column), value, dt760_032.ImpSos21_Q93Sup_4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos21_Q93Sup_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos21_Q93Sup_4Column), dt760_032.ImpSos21_Q93Sup_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos21_Q93Sup_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos21_Q93Sup_5Column), dt760_032.ImpSos21_Q93Sup_5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.ImpSos21_Q93Sup_5Column), value, dt760_032.ImpSos21_Q93Sup_5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos21_Q93Sup_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos21_Q93Sup_5Column), dt760_032.ImpSos21_Q93Sup_5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the last pair of the ImpSos21 family. Every getter in that family passes False
        ''' when no flag is given.
        ''' </summary>
        Public Property ImpSos21_Q93Sup_6() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos21_Q93Sup_6Column), dt760_032.ImpSos21_Q93Sup_6Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.ImpSos21_Q93Sup_6Column), value, dt760_032.ImpSos21_Q93Sup_6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos21_Q93Sup_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos21_Q93Sup_6Column), dt760_032.ImpSos21_Q93Sup_6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q110 pairs use a roman-numeral marker (IV, V, VI) before the _21 suffix instead of a
        ''' trailing digit. The column name is still read from the column object, so renaming a
        ''' column in dt760_032 needs no change here.
        ''' </summary>
        Public Property Q110IVRata_21() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.Q110IVRata_21Column), dt760_032.Q110IVRata_21Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.Q110IVRata_21Column), value, dt760_032.Q110IVRata_21Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the flag overload for the IV marker. As elsewhere, it only forwards bolNegative.
        ''' </summary>
        Public ReadOnly Property Q110IVRata_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.Q110IVRata_21Column), dt760_032.Q110IVRata_21Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' This is the V marker pair of the Q110 group, with the same structure as the IV pair.
        ''' </summary>
        Public Property Q110VRata_21() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.Q110VRata_21Column), dt760_032.Q110VRata_21Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.Q110VRata_21Column), value, dt760_032.Q110VRata_21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q110VRata_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.Q110VRata_21Column), dt760_032.Q110VRata_21Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' This is the VI marker pair, which ends the Q110 group.
        ''' </summary>
        Public Property Q110VIRata_21() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.Q110VIRata_21Column), dt760_032.Q110VIRata_21Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.Q110VIRata_21Column), value, dt760_032.Q110VIRata_21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q110VIRata_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.Q110VIRata_21Column), dt760_032.Q110VIRata_21Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The TR3 totals come in a plain variant and a _Com variant for each marker. Each variant
        ''' is its own column with its own accessor pair, and nothing here links their values.
        ''' </summary>
        Public Property TR3IVRataTot_21() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.TR3IVRataTot_21Column), dt760_032.TR3IVRataTot_21Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.TR3IVRataTot_21Column), value, dt760_032.TR3IVRataTot_21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR3IVRataTot_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.TR3IVRataTot_21Column), dt760_032.TR3IVRataTot_21Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' This is the plain TR3 total for the V marker, the partner of the IV pair above.
        ''' </summary>
        Public Property TR3VRataTot_21() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.TR3VRataTot_21Column), dt760_032.TR3VRataTot_21Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.TR3VRataTot_21Column), value, dt760_032.TR3VRataTot_21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR3VRataTot_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.TR3VRataTot_21Column), dt760_032.TR3VRataTot_21Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the _Com variant of the IV total. It reads and writes only the
        ''' TR3IVRataTot_Com_21 column, so setting it leaves TR3IVRataTot_21 unchanged.
        ''' </summary>
        Public Property TR3IVRataTot_Com_21() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.TR3IVRataTot_Com_21Column), dt760_032.TR3IVRataTot_Com_21Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.TR3IVRataTot_Com_21Column), value, dt760_032.TR3IVRataTot_Com_21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR3IVRataTot_Com_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.TR3IVRataTot_Com_21Column), dt760_032.TR3IVRataTot_Com_21Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' This is the _Com variant of the V total, the final read-write accessor in the class.
        ''' </summary>
        Public Property TR3VRataTot_Com_21() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.TR3VRataTot_Com_21Column), dt760_032.TR3VRataTot_Com_21Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt760_032.TR3VRataTot_Com_21Column), value, dt760_032.TR3VRataTot_Com_21Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last flag overload. Like every other one in the class, it has no setter, so
        ''' a flagged value can only be read.
        ''' </summary>
        Public ReadOnly Property TR3VRataTot_Com_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.TR3VRataTot_Com_21Column), dt760_032.TR3VRataTot_Com_21Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
