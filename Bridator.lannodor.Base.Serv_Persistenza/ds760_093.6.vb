' Exposes the columns of one row of the 760_093 table as typed properties. Each property fetches
' its DataColumn from dt760_093 and hands the cell value and the column's name to the base-class
' helpers GetFieldlong, GetFieldString and SetField. Numeric fields come in pairs: a read/write
' Long property whose getter always passes False as the sign flag, and a read-only overload of the
' same name that takes the flag from the caller. Text fields have only the read/write form and no
' flag. No property keeps state of its own; every read and write goes through the row's indexer,
' so values live only in the underlying DataRow.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Schema

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_093
    Inherits DataSetBase

    Partial Public Class _760_093Row
        Inherits DataRowBase


        ''' <summary>
        ''' The read-only overload forwards the caller's bolNegative flag unchanged to GetFieldlong,
        ''' so U23_c2(True) and U23_c2(False) read the same cell and differ only in what the helper
        ''' does with that flag.
        ''' </summary>
        Public ReadOnly Property U23_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U23_c2Column), dt760_093.U23_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VB lets this parameterless read/write property share its name with the flagged read-only
        ''' overload below. An assignment such as row.U24DaF24 = 5 resolves to this setter, while
        ''' row.U24DaF24(True) can only be read.
        ''' </summary>
        Public Property U24DaF24() As Long
            Get
                ' Passing False here makes the plain getter equivalent to the overload called with
                ' False: U24DaF24 and U24DaF24(False) return the same Long for the same cell.
                Return GetFieldlong(Me(dt760_093.U24DaF24Column), dt760_093.U24DaF24Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter has no flag parameter, so the sign choice exists only on reads;
                ' SetField receives the Long together with the column name.
                SetField(Me(dt760_093.U24DaF24Column), Value, dt760_093.U24DaF24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U24DaF24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U24DaF24Column), dt760_093.U24DaF24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U24_c1 and U24_c2 follow the same pattern with distinct columns, so each property must
        ''' stay paired with its own ...Column member in all three places. A block copied without
        ''' renaming one column reference would silently read or write the wrong cell.
        ''' </summary>
        Public Property U24_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U24_c1Column), dt760_093.U24_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.U24_c1Column), Value, dt760_093.U24_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U24_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U24_c1Column), dt760_093.U24_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U24_c2() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U24_c2Column), dt760_093.U24_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.U24_c2Column), Value, dt760_093.U24_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U24_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U24_c2Column), dt760_093.U24_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U25_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U25_c1Column), dt760_093.U25_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.U25_c1Column), Value, dt760_093.U25_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U25_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U25_c1Column), dt760_093.U25_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U25_c2() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U25_c2Column), dt760_093.U25_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.U25_c2Column), Value, dt760_093.U25_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U25_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U25_c2Column), dt760_093.U25_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The U26 group holds several variants of the same line, told apart by suffix. Each one
        ''' maps to bridator own column, so writing one never updates the others.
        ''' </summary>
        Public Property U26_c2TN() As Long
            Get
                ' As with every accessor, the column object is looked up from dt760_093 on each
                ' call and its ColumnName is passed alongside the cell value. The helpers
                ' therefore receive whatever name the table defines for that column, with no
                ' string duplicated here.
                Return GetFieldlong(Me(dt760_093.U26_c2TNColumn), dt760_093.U26_c2TNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.U26_c2TNColumn), Value, dt760_093.U26_c2TNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U26_c2TN(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U26_c2TNColumn), dt760_093.U26_c2TNColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The suffixed variants and the unsuffixed U26_c1 and U26_c2 share no code path. Adding or
        ''' renaming a variant needs its own getter, setter and flagged overload, each pointing at
        ''' the matching column.
        ''' </summary>
        Public Property U26_c1GNGC() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U26_c1GNGCColumn), dt760_093.U26_c1GNGCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.U26_c1GNGCColumn), Value, dt760_093.U26_c1GNGCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U26_c1GNGC(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U26_c1GNGCColumn), dt760_093.U26_c1GNGCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U26_c2GNGC() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U26_c2GNGCColumn), dt760_093.U26_c2GNGCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.U26_c2GNGCColumn), Value, dt760_093.U26_c2GNGCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U26_c2GNGC(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U26_c2GNGCColumn), dt760_093.U26_c2GNGCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U26_c2PN() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U26_c2PNColumn), dt760_093.U26_c2PNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.U26_c2PNColumn), Value, dt760_093.U26_c2PNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U26_c2PN(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U26_c2PNColumn), dt760_093.U26_c2PNColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The unsuffixed U26_c1 is not a total of the suffixed c1 variants above; it reads its own
        ''' column, and none of these properties derives its value from another.
        ''' </summary>
        Public Property U26_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U26_c1Column), dt760_093.U26_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.U26_c1Column), Value, dt760_093.U26_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U26_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U26_c1Column), dt760_093.U26_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U26_c2() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U26_c2Column), dt760_093.U26_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.U26_c2Column), Value, dt760_093.U26_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U26_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U26_c2Column), dt760_093.U26_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U27 exposes only a c1 column and U28 below only a c2 column, so neither has a
        ''' counterpart property to pair with as the U24 to U26 groups do.
        ''' </summary>
        Public Property U27_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U27_c1Column), dt760_093.U27_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.U27_c1Column), Value, dt760_093.U27_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U27_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U27_c1Column), dt760_093.U27_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U28_c2() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U28_c2Column), dt760_093.U28_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.U28_c2Column), Value, dt760_093.U28_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U28_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U28_c2Column), dt760_093.U28_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F24Trimestre is text. GetFieldString takes no sign flag, so string fields have only this
        ''' read/write form and no read-only overload.
        ''' </summary>
        Public Property F24Trimestre() As String
            Get
                Return GetFieldString(Me(dt760_093.F24TrimestreColumn), dt760_093.F24TrimestreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The same SetField name serves both Long and String properties; the argument type
                ' decides which overload of the base helper is used.
                SetField(Me(dt760_093.F24TrimestreColumn), Value, dt760_093.F24TrimestreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NoTrasfCredF24 is stored as a String, not a Long, so it cannot be read through the
        ''' flagged numeric path.
        ''' </summary>
        Public Property NoTrasfCredF24() As String
            Get
                Return GetFieldString(Me(dt760_093.NoTrasfCredF24Column), dt760_093.NoTrasfCredF24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_093.NoTrasfCredF24Column), Value, dt760_093.NoTrasfCredF24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' AnnoRicCreII is held as a String, so callers that need it as a number must convert it
        ''' themselves; with Option Strict Off an implicit conversion of non-numeric text to Long
        ''' fails only at run time.
        ''' </summary>
        Public Property AnnoRicCreII() As String
            Get
                Return GetFieldString(Me(dt760_093.AnnoRicCreIIColumn), dt760_093.AnnoRicCreIIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_093.AnnoRicCreIIColumn), Value, dt760_093.AnnoRicCreIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The U31 and U32 pairs split one amount into an Int column and a Cap column. Each half is
        ''' read, written and sign-flipped on bridator own, so callers that need the whole must combine
        ''' the two themselves.
        ''' </summary>
        Public Property U31Int() As Long
            Get
                ' This property holds only the Int half of the amount. To get the whole, a caller
                ' adds U31Int and U31Cap, for example 120 and 880 give 1000, and should pass the
                ' same bolNegative to both halves so the sum uses one sign choice.
                Return GetFieldlong(Me(dt760_093.U31IntColumn), dt760_093.U31IntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.U31IntColumn), Value, dt760_093.U31IntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U31Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U31IntColumn), dt760_093.U31IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Cap half is read and written through its own column, so setting U31Cap leaves U31Int
        ''' unchanged and vice versa.
        ''' </summary>
        Public Property U31Cap() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U31CapColumn), dt760_093.U31CapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.U31CapColumn), Value, dt760_093.U31CapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U31Cap(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U31CapColumn), dt760_093.U31CapColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U32CreRicInt and U32CreRicCap repeat the U31 split for a second amount. Swapping the Int
        ''' and Cap column references when copying this code would exchange the two halves without
        ''' raising any error.
        ''' </summary>
        Public Property U32CreRicInt() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U32CreRicIntColumn), dt760_093.U32CreRicIntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.U32CreRicIntColumn), Value, dt760_093.U32CreRicIntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U32CreRicInt(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U32CreRicIntColumn), dt760_093.U32CreRicIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the last read/write numeric property. Like the others it gets with False and
        ''' sets through SetField with its own column name.
        ''' </summary>
        Public Property U32CreRicCap() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U32CreRicCapColumn), dt760_093.U32CreRicCapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_093.U32CreRicCapColumn), Value, dt760_093.U32CreRicCapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U32CreRicCap(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged overload reads the same cell as the U32CreRicCap read/write property
                ' above, differing only in the flag passed to GetFieldlong.
                Return GetFieldlong(Me(dt760_093.U32CreRicCapColumn), dt760_093.U32CreRicCapColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
