Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_172
    Inherits DataSetBase
    Partial Public Class _760_172Row
        Inherits DataRowBase

        ''' <summary>
        ''' Every total on this row is a pair of members with one name: this read-write property and
        ''' a read-only overload that takes bolNegative. Both read the same column, so they always
        ''' start from the same stored value. Adding a total needs both members and bridator column in
        ''' the table.
        ''' </summary>
        Public Property Tot_S1_CodG1() As Long
            Get
                ' Me(column) returns the row's Default version: the Proposed value while an edit
                ' is open, the Current value otherwise. On a deleted row this read throws before
                ' GetFieldlong is entered.
                Return GetFieldlong(Me(dt760_172.Tot_S1_CodG1Column), dt760_172.Tot_S1_CodG1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The existing field value is read as the first argument before SetField is
                ' entered, so writing to a deleted row throws here and nothing is changed. A
                ' caller compiled with Option Strict Off that passes a Double has it rounded to
                ' even first: 2.5 stores 2 and 3.5 stores 4.
                SetField(Of Long)(Me(dt760_172.Tot_S1_CodG1Column), Value, dt760_172.Tot_S1_CodG1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks this overload by bridator argument, so Tot_S1_CodG1 alone calls the read-write
        ''' property and Tot_S1_CodG1(True) calls this one. There is no setter here, so writes
        ''' always go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodG1( _
                       ByVal bolNegative As Boolean _
                      ) As Long
            Get
                ' This matches the plain getter except that bolNegative is handed to GetFieldlong,
                ' so any difference between the two reads comes only from that call.
                Return GetFieldlong(Me(dt760_172.Tot_S1_CodG1Column), dt760_172.Tot_S1_CodG1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G2 and every total after it repeat the G1 shape exactly. Each accessor is written out
        ''' separately, so a change to how one total is read or written has to be made in all of
        ''' them.
        ''' </summary>
        Public Property Tot_S1_CodG2() As Long
            Get
                ' A null cell reaches GetFieldlong as DBNull.Value, not Nothing, because that is
                ' what the DataRow indexer returns for an empty field. So whatever an unset total
                ' reads as is decided inside GetFieldlong, not in this property.
                Return GetFieldlong(Me(dt760_172.Tot_S1_CodG2Column), dt760_172.Tot_S1_CodG2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Value is already a Long when this setter runs. A loosely typed caller passing a
                ' Double outside the Long range, such as 1E19, gets an OverflowException during
                ' its own conversion, and the setter is never entered.
                SetField(Of Long)(Me(dt760_172.Tot_S1_CodG2Column), Value, dt760_172.Tot_S1_CodG2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Whether Tot_S1_CodG2(False) gives the same result as the plain Tot_S1_CodG2 depends only
        ''' on how GetFieldlong treats an explicit False compared with no flag at all. Nothing in
        ''' this row class settles that.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodG2( _
                       ByVal bolNegative As Boolean _
                      ) As Long
            Get
                ' dt760_172.Tot_S1_CodG2Column is evaluated twice, once for the indexer and once
                ' for the name, and both uses expect the same column. If that property returned a
                ' column of another table, Me(column) would throw ArgumentException before
                ' GetFieldlong runs.
                Return GetFieldlong(Me(dt760_172.Tot_S1_CodG2Column), dt760_172.Tot_S1_CodG2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodG3() As Long
            Get
                ' The name handed to GetFieldlong is read from ColumnName on every call. Renaming
                ' the column in the table therefore changes the string passed here without any
                ' edit to this property.
                Return GetFieldlong(Me(dt760_172.Tot_S1_CodG3Column), dt760_172.Tot_S1_CodG3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' SetField is called with an explicit Of Long. The new value goes in typed as
                ' Long, while the first argument is the Object the indexer returned for the
                ' current cell.
                SetField(Of Long)(Me(dt760_172.Tot_S1_CodG3Column), Value, dt760_172.Tot_S1_CodG3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodG3( _
                       ByVal bolNegative As Boolean _
                      ) As Long
            Get
                ' This reads the G3 column, not G2 or G4. Since each overload repeats its column
                ' reference, a copy-and-paste slip would silently read a neighbouring total, so
                ' the column name must match the property name in both members.
                Return GetFieldlong(Me(dt760_172.Tot_S1_CodG3Column), dt760_172.Tot_S1_CodG3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodG4() As Long
            Get
                ' Long is a signed 64-bit type, so the property type itself allows negative totals
                ' from -9223372036854775808 up to 9223372036854775807. Any narrower rule is up to
                ' GetFieldlong or the table.
                Return GetFieldlong(Me(dt760_172.Tot_S1_CodG4Column), dt760_172.Tot_S1_CodG4Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The setter passes only the G4 column, so assigning this total changes no other
                ' field on the row. Keeping any sum or link between the G totals consistent is
                ' left to callers.
                SetField(Of Long)(Me(dt760_172.Tot_S1_CodG4Column), Value, dt760_172.Tot_S1_CodG4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodG4( _
                       ByVal bolNegative As Boolean _
                      ) As Long
            Get
                Return GetFieldlong(Me(dt760_172.Tot_S1_CodG4Column), dt760_172.Tot_S1_CodG4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_U26_c1_Cod23() As Long
            Get
                ' U26 has two separate columns, c1 and c2, each with its own accessor pair.
                ' Reading or writing one never touches the other.
                Return GetFieldlong(Me(dt760_172.Tot_U26_c1_Cod23Column), dt760_172.Tot_U26_c1_Cod23Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_172.Tot_U26_c1_Cod23Column), Value, dt760_172.Tot_U26_c1_Cod23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_U26_c1_Cod23( _
                       ByVal bolNegative As Boolean _
                      ) As Long
            Get
                ' The flag goes straight through to GetFieldlong unchanged. For example,
                ' Tot_U26_c1_Cod23(True) and Tot_U26_c1_Cod23(False) differ only in the third
                ' argument of that call.
                Return GetFieldlong(Me(dt760_172.Tot_U26_c1_Cod23Column), dt760_172.Tot_U26_c1_Cod23Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_U26_c2_Cod23() As Long
            Get
                Return GetFieldlong(Me(dt760_172.Tot_U26_c2_Cod23Column), dt760_172.Tot_U26_c2_Cod23Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' As with every setter here, the cell's current value is read before SetField is
                ' entered. A failure in that read leaves the c2 field exactly as it was.
                SetField(Of Long)(Me(dt760_172.Tot_U26_c2_Cod23Column), Value, dt760_172.Tot_U26_c2_Cod23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_U26_c2_Cod23( _
                       ByVal bolNegative As Boolean _
                      ) As Long
            Get
                Return GetFieldlong(Me(dt760_172.Tot_U26_c2_Cod23Column), dt760_172.Tot_U26_c2_Cod23Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_U36_Int_Cod76() As Long
            Get
                ' Int and Cap under U36 are two independent columns. Assigning Tot_U36_Int_Cod76
                ' does not alter Tot_U36_Cap_Cod76, and no code in this row ties the two together.
                Return GetFieldlong(Me(dt760_172.Tot_U36_Int_Cod76Column), dt760_172.Tot_U36_Int_Cod76Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_172.Tot_U36_Int_Cod76Column), Value, dt760_172.Tot_U36_Int_Cod76Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_U36_Int_Cod76( _
                       ByVal bolNegative As Boolean _
                      ) As Long
            Get
                Return GetFieldlong(Me(dt760_172.Tot_U36_Int_Cod76Column), dt760_172.Tot_U36_Int_Cod76Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_U36_Cap_Cod76() As Long
            Get
                ' The same DBNull handling applies here: an empty Cap cell is handed to
                ' GetFieldlong as DBNull.Value, and the getter's result for it comes from there.
                Return GetFieldlong(Me(dt760_172.Tot_U36_Cap_Cod76Column), dt760_172.Tot_U36_Cap_Cod76Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_172.Tot_U36_Cap_Cod76Column), Value, dt760_172.Tot_U36_Cap_Cod76Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_U36_Cap_Cod76( _
                       ByVal bolNegative As Boolean _
                      ) As Long
            Get
                Return GetFieldlong(Me(dt760_172.Tot_U36_Cap_Cod76Column), dt760_172.Tot_U36_Cap_Cod76Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_U406_Cod99() As Long
            Get
                ' The getter returns a Long, so an empty or unconvertible cell can only become a
                ' number or an exception. The property has no way to report that the field is
                ' missing.
                Return GetFieldlong(Me(dt760_172.Tot_U406_Cod99Column), dt760_172.Tot_U406_Cod99Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_172.Tot_U406_Cod99Column), Value, dt760_172.Tot_U406_Cod99Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_U406_Cod99( _
                       ByVal bolNegative As Boolean _
                      ) As Long
            Get
                Return GetFieldlong(Me(dt760_172.Tot_U406_Cod99Column), dt760_172.Tot_U406_Cod99Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotVeicEle_IV() As Long
            Get
                ' Reading TotVeicEle_IV on a row whose edit was cancelled with CancelEdit or
                ' RejectChanges returns the Current value again, because the indexer's Default
                ' version falls back to Current once no Proposed value exists.
                Return GetFieldlong(Me(dt760_172.TotVeicEle_IVColumn), dt760_172.TotVeicEle_IVColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_172.TotVeicEle_IVColumn), Value, dt760_172.TotVeicEle_IVColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotVeicEle_IV( _
                       ByVal bolNegative As Boolean _
                      ) As Long
            Get
                Return GetFieldlong(Me(dt760_172.TotVeicEle_IVColumn), dt760_172.TotVeicEle_IVColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the other members this one has no Tot_ prefix, but it is still a Long column with
        ''' the same read, write and sign-variant accessors.
        ''' </summary>
        Public Property GC36c3() As Long
            Get
                ' GC36c3 uses the same column lookup through dt760_172 as the Tot_ members. Its
                ' different naming changes nothing about how the field is read or written.
                Return GetFieldlong(Me(dt760_172.GC36c3Column), dt760_172.GC36c3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_172.GC36c3Column), Value, dt760_172.GC36c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property GC36c3( _
                       ByVal bolNegative As Boolean _
                      ) As Long
            Get
                ' Like every sign-variant getter in this class, this overload has no setter. Code
                ' that needs to write GC36c3 must use the parameterless form.
                Return GetFieldlong(Me(dt760_172.GC36c3Column), dt760_172.GC36c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotElimBarr_IV() As Long
            Get
                ' TotElimBarr_IV is read through the same two-argument GetFieldlong call as every
                ' other plain getter. A change to GetFieldlong's default behaviour affects this
                ' total and all the others at once.
                Return GetFieldlong(Me(dt760_172.TotElimBarr_IVColumn), dt760_172.TotElimBarr_IVColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_172.TotElimBarr_IVColumn), Value, dt760_172.TotElimBarr_IVColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotElimBarr_IV( _
                       ByVal bolNegative As Boolean _
                      ) As Long
            Get
                Return GetFieldlong(Me(dt760_172.TotElimBarr_IVColumn), dt760_172.TotElimBarr_IVColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod2H() As Long
            Get
                ' Cod2H and Cod2L are stored in separate columns, and each setter writes only its
                ' own. Setting one half leaves the other at whatever value it already held.
                Return GetFieldlong(Me(dt760_172.Tot_S1_Cod2HColumn), dt760_172.Tot_S1_Cod2HColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_172.Tot_S1_Cod2HColumn), Value, dt760_172.Tot_S1_Cod2HColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod2H( _
                       ByVal bolNegative As Boolean _
                      ) As Long
            Get
                Return GetFieldlong(Me(dt760_172.Tot_S1_Cod2HColumn), dt760_172.Tot_S1_Cod2HColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod2L() As Long
            Get
                ' The L column is looked up independently of the H column, so both can be read in
                ' any order with no effect on each other.
                Return GetFieldlong(Me(dt760_172.Tot_S1_Cod2LColumn), dt760_172.Tot_S1_Cod2LColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_172.Tot_S1_Cod2LColumn), Value, dt760_172.Tot_S1_Cod2LColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod2L( _
                       ByVal bolNegative As Boolean _
                      ) As Long
            Get
                Return GetFieldlong(Me(dt760_172.Tot_S1_Cod2LColumn), dt760_172.Tot_S1_Cod2LColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod3H() As Long
            Get
                ' Cod3H follows the same H and L split as Cod2, with two independent Long columns
                ' and two accessor pairs each.
                Return GetFieldlong(Me(dt760_172.Tot_S1_Cod3HColumn), dt760_172.Tot_S1_Cod3HColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_172.Tot_S1_Cod3HColumn), Value, dt760_172.Tot_S1_Cod3HColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod3H( _
                       ByVal bolNegative As Boolean _
                      ) As Long
            Get
                Return GetFieldlong(Me(dt760_172.Tot_S1_Cod3HColumn), dt760_172.Tot_S1_Cod3HColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod3L() As Long
            Get
                Return GetFieldlong(Me(dt760_172.Tot_S1_Cod3LColumn), dt760_172.Tot_S1_Cod3LColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_172.Tot_S1_Cod3LColumn), Value, dt760_172.Tot_S1_Cod3LColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod3L( _
                       ByVal bolNegative As Boolean _
                      ) As Long
            Get
                Return GetFieldlong(Me(dt760_172.Tot_S1_Cod3LColumn), dt760_172.Tot_S1_Cod3LColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodG5() As Long
            Get
                ' G5 and G6 are declared after the Cod3 members rather than after G4. Each
                ' property finds its column through dt760_172, so the order of declarations here
                ' has no bearing on column positions in the table.
                Return GetFieldlong(Me(dt760_172.Tot_S1_CodG5Column), dt760_172.Tot_S1_CodG5Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_172.Tot_S1_CodG5Column), Value, dt760_172.Tot_S1_CodG5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodG5( _
                       ByVal bolNegative As Boolean _
                      ) As Long
            Get
                Return GetFieldlong(Me(dt760_172.Tot_S1_CodG5Column), dt760_172.Tot_S1_CodG5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodG6() As Long
            Get
                ' Assigning Tot_S1_CodG6 while an edit is open changes only the Proposed value. A
                ' later CancelEdit discards it, and the getter then reads the earlier Current
                ' value.
                Return GetFieldlong(Me(dt760_172.Tot_S1_CodG6Column), dt760_172.Tot_S1_CodG6Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_172.Tot_S1_CodG6Column), Value, dt760_172.Tot_S1_CodG6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodG6( _
                       ByVal bolNegative As Boolean _
                      ) As Long
            Get
                ' This is the last sign-variant getter. It reads the Default version through
                ' Me(column), just as its parameterless partner does, so both see the same stored
                ' value during and after an edit.
                Return GetFieldlong(Me(dt760_172.Tot_S1_CodG6Column), dt760_172.Tot_S1_CodG6Column.ColumnName, bolNegative)
            End Get
        End Property


    End Class
End Class
