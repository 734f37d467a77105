Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_122
    Inherits DataSetBase

    Partial Public Class _760_122Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each amount column follows the same pair: a read-write property whose getter always
        ''' passes False as the sign flag, and a read-only overload that takes the flag from the
        ''' caller. Adding a column means adding both, with the same column named on every line.
        ''' </summary>
        Public Property TN9() As Long
            Get
                ' The cell value and the column name are passed separately. They must refer to the
                ' same column, because nothing here checks that they match.
                Return GetFieldlong(Me(dt760_122.TN9Column), dt760_122.TN9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField gets the current cell contents first and the new value second, and it
                ' decides what ends up stored. This property does no checking or conversion of bridator
                ' own.
                Me.SetField(Me(dt760_122.TN9Column), Value, dt760_122.TN9Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag goes to GetFieldlong unchanged, so TN9(False) returns the same as TN9. This
        ''' overload has no setter, so writes always go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property TN9(ByVal bolNegative As Boolean) As Long
            Get
                ' The column and cell are fixed, so TN9(True) and TN9(False) read the same cell.
                ' They differ only in the third argument GetFieldlong receives, and the meaning of
                ' that flag lies inside GetFieldlong.
                Return GetFieldlong(Me(dt760_122.TN9Column), dt760_122.TN9Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TN9_RQSezI repeats the TN9 pair on its own column. VB chooses between the two same-named
        ''' properties by argument list, so row.TN9_RQSezI = 5 binds to this read-write one, while
        ''' row.TN9_RQSezI(True) binds to the read-only overload, which cannot be the target of an
        ''' assignment.
        ''' </summary>
        Public Property TN9_RQSezI() As Long
            Get
                ' Me(column) goes through the DataRow indexer and fetches the cell as Object at
                ' the moment of the call. No value is cached in this row class, so each read sees
                ' what the row holds right now.
                Return GetFieldlong(Me(dt760_122.TN9_RQSezIColumn), dt760_122.TN9_RQSezIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing this column touches only its own cell. No other property here is
                ' recomputed, so any relation between TN9_RQSezI and TN9 is not maintained by this
                ' class.
                Me.SetField(Me(dt760_122.TN9_RQSezIColumn), Value, dt760_122.TN9_RQSezIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The sign flag cannot change which cell is read, only the third argument GetFieldlong
        ''' receives.
        ''' </summary>
        Public ReadOnly Property TN9_RQSezI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN9_RQSezIColumn), dt760_122.TN9_RQSezIColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TN9_CreIres() As Long
            Get
                ' When this block is copied for a new column, the getter, the setter and the
                ' overload each name the column twice. All of these references have to move
                ' together, or one property silently reads another column.
                Return GetFieldlong(Me(dt760_122.TN9_CreIresColumn), dt760_122.TN9_CreIresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN9_CreIresColumn), Value, dt760_122.TN9_CreIresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Keep the overload next to its read-write twin. The two only make sense as a pair and are
        ''' easier to check side by side.
        ''' </summary>
        Public ReadOnly Property TN9_CreIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN9_CreIresColumn), dt760_122.TN9_CreIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long is a 64-bit type, so any amount from about -9.2 quintillion to 9.2 quintillion
        ''' passes through the getter and setter without narrowing. Limits on the stored value come
        ''' from SetField or the column, not from this property.
        ''' </summary>
        Public Property TN9_EccIres() As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN9_EccIresColumn), dt760_122.TN9_EccIresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN9_EccIresColumn), Value, dt760_122.TN9_EccIresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN9_EccIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN9_EccIresColumn), dt760_122.TN9_EccIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Nothing in this class adds TN10VocSociale and TN10Erog into TN10. Setting them to 100
        ''' and 50 leaves TN10 at whatever value it held before.
        ''' </summary>
        Public Property TN10VocSociale() As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN10VocSocialeColumn), dt760_122.TN10VocSocialeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN10VocSocialeColumn), Value, dt760_122.TN10VocSocialeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN10VocSociale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN10VocSocialeColumn), dt760_122.TN10VocSocialeColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each setter writes one cell, so the order in which callers set TN10Erog and
        ''' TN10VocSociale does not affect either value.
        ''' </summary>
        Public Property TN10Erog() As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN10ErogColumn), dt760_122.TN10ErogColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN10ErogColumn), Value, dt760_122.TN10ErogColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN10Erog(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN10ErogColumn), dt760_122.TN10ErogColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TN10 is stored and read like any other column. Keeping it in step with TN10VocSociale
        ''' and TN10Erog is not done by this property.
        ''' </summary>
        Public Property TN10() As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN10Column), dt760_122.TN10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN10Column), Value, dt760_122.TN10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN10Column), dt760_122.TN10Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotSpese_III and TotSpeseSism_III are two separate columns with separate cells. Writing
        ''' one leaves the other unchanged.
        ''' </summary>
        Public Property TotSpese_III() As Long
            Get
                Return GetFieldlong(Me(dt760_122.TotSpese_IIIColumn), dt760_122.TotSpese_IIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TotSpese_IIIColumn), Value, dt760_122.TotSpese_IIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotSpese_III(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.TotSpese_IIIColumn), dt760_122.TotSpese_IIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotSpeseSism_III follows the same pair pattern. Its name must be spelled exactly as the
        ''' column property on dt760_122, because the getter, the setter and the overload all
        ''' reference that property directly.
        ''' </summary>
        Public Property TotSpeseSism_III() As Long
            Get
                Return GetFieldlong(Me(dt760_122.TotSpeseSism_IIIColumn), dt760_122.TotSpeseSism_IIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TotSpeseSism_IIIColumn), Value, dt760_122.TotSpeseSism_IIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotSpeseSism_III(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.TotSpeseSism_IIIColumn), dt760_122.TotSpeseSism_IIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' NumMod_III is a Short read through GetFieldShort, which takes no sign flag, so it has no
        ''' bolNegative overload. The stored value must fit in a Short, from -32768 to 32767. With
        ''' Option Strict Off, a Long outside that range is narrowed implicitly and fails at run
        ''' time rather than at compile time.
        ''' </summary>
        Public Property NumMod_III() As Short
            Get
                ' GetFieldShort takes two arguments, the cell and the column name, where
                ' GetFieldlong takes three. Swapping in GetFieldlong here would also change the
                ' property's type from Short.
                Return GetFieldShort(Me(dt760_122.NumMod_IIIColumn), dt760_122.NumMod_IIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value is already a Short when the setter starts. Any narrowing of a wider caller
                ' value, such as an Integer of 40000, happens at the caller's assignment before
                ' this setter runs, so SetField only receives values inside the Short range.
                Me.SetField(Me(dt760_122.NumMod_IIIColumn), Value, dt760_122.NumMod_IIIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Column names in this group are not uniform (TN12_DaCE has an underscore and TN12DaRF
        ''' does not). Use each one exactly as it stands in all of its references.
        ''' </summary>
        Public Property TN12_DaCE() As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN12_DaCEColumn), dt760_122.TN12_DaCEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN12_DaCEColumn), Value, dt760_122.TN12_DaCEColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN12_DaCE(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN12_DaCEColumn), dt760_122.TN12_DaCEColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TN12DaRF reads and writes only its own column, independent of TN12_DaCE and TN12Altri.
        ''' </summary>
        Public Property TN12DaRF() As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN12DaRFColumn), dt760_122.TN12DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN12DaRFColumn), Value, dt760_122.TN12DaRFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN12DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN12DaRFColumn), dt760_122.TN12DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' As with the other amount columns, a plain read passes False as the flag. Callers that
        ''' need a different flag must use the overload below.
        ''' </summary>
        Public Property TN12Altri() As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN12AltriColumn), dt760_122.TN12AltriColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN12AltriColumn), Value, dt760_122.TN12AltriColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN12Altri(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN12AltriColumn), dt760_122.TN12AltriColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TN12 has its own column and is not derived from TN12_DaCE, TN12DaRF or TN12Altri
        ''' anywhere in this class.
        ''' </summary>
        Public Property TN12() As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN12Column), dt760_122.TN12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN12Column), Value, dt760_122.TN12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN12(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN12Column), dt760_122.TN12Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The TN13 group follows the same pattern: three component columns, then TN13. Each is a
        ''' separate cell written only through its own setter.
        ''' </summary>
        Public Property TN13DaRF() As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN13DaRFColumn), dt760_122.TN13DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN13DaRFColumn), Value, dt760_122.TN13DaRFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN13DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN13DaRFColumn), dt760_122.TN13DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TN13AltriCred keeps the full pair, so its sign flag can be supplied, unlike
        ''' TN14AltriCred further down.
        ''' </summary>
        Public Property TN13AltriCred() As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN13AltriCredColumn), dt760_122.TN13AltriCredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN13AltriCredColumn), Value, dt760_122.TN13AltriCredColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN13AltriCred(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN13AltriCredColumn), dt760_122.TN13AltriCredColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The getter and the overload differ only in the flag argument. A read of TN13c1 equals a
        ''' read of TN13c1(False).
        ''' </summary>
        Public Property TN13c1() As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN13c1Column), dt760_122.TN13c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN13c1Column), Value, dt760_122.TN13c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TN13c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN13c1Column), dt760_122.TN13c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Setting TN13 writes only the TN13 cell. TN13DaRF, TN13AltriCred and TN13c1 remain as
        ''' they were.
        ''' </summary>
        Public Property TN13() As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN13Column), dt760_122.TN13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN13Column), Value, dt760_122.TN13Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag goes straight through to GetFieldlong, as in every other overload of this kind.
        ''' </summary>
        Public ReadOnly Property TN13(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN13Column), dt760_122.TN13Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TN14DaRF has both the read-write property and the flagged overload, so the two columns
        ''' in the TN14 group differ in how callers may read them.
        ''' </summary>
        Public Property TN14DaRF() As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN14DaRFColumn), dt760_122.TN14DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_122.TN14DaRFColumn), Value, dt760_122.TN14DaRFColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the last flagged overload in the class. Any code that reads TN14 columns with a
        ''' sign flag can only do so through this one.
        ''' </summary>
        Public ReadOnly Property TN14DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.TN14DaRFColumn), dt760_122.TN14DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Unlike the other amount columns, TN14AltriCred has only the parameterless property. Bridator
        ''' reads always pass False, and callers cannot supply the sign flag for this column.
        ''' </summary>
        Public Property TN14AltriCred() As Long
            Get
                ' Because no overload exists for this column, a call such as
                ' row.TN14AltriCred(True) finds no property with a matching parameter list and
                ' does not compile.
                Return GetFieldlong(Me(dt760_122.TN14AltriCredColumn), dt760_122.TN14AltriCredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter matches all the others: current cell, new value, then column name,
                ' with SetField deciding what is stored.
                Me.SetField(Me(dt760_122.TN14AltriCredColumn), Value, dt760_122.TN14AltriCredColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
