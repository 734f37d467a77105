' Typed accessors on the nested row class of ds760_355 map dimension columns exposed by dt760_355
' to properties. Codes are Strings and values are Longs, and there are filler columns of each
' type. Every getter reads the row's raw cell through the DataRow indexer and passes it, with the
' column name, to GetFieldString or GetFieldlong. Every setter passes the current raw cell, the
' new value and the column name to SetField. Each Long value has a read/write form and a read-only
' form taking bolNegative, and both read the same cell. Option Strict Off lets implicit narrowing
' conversions compile here, so a wrongly typed argument in these calls may only fail at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_355
    Inherits DataSetBase

    Partial Public Class _760_355Row
        Inherits DataRowBase

        ''' <summary>Codice dimensione di variabilità 60</summary>
        Public Property F55_VarDimCod60() As String
            Get
                ' Me(column) is the DataRow indexer, and it returns the cell's current value as
                ' Object before any conversion. The column taken from dt760_355 must belong to
                ' this row's table, or the indexer throws an ArgumentException. On a deleted row
                ' the indexer throws before GetFieldString is reached.
                Return Me.GetFieldString(Me(dt760_355.F55_VarDimCod60Column), dt760_355.F55_VarDimCod60Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The column object and bridator ColumnName are passed as a pair. When copying this
                ' block for another field, change both, or the value taken from one column is
                ' handed over under the name of another.
                Me.SetField(Me(dt760_355.F55_VarDimCod60Column), Value, dt760_355.F55_VarDimCod60Column.ColumnName)
            End Set
        End Property
        ''' <summary>Valore della variabile 60</summary>
        Public Property F55_VarDimVal60() As Long
            Get
                ' The parameterless getter always passes False as the third argument. So
                ' row.F55_VarDimVal60 and row.F55_VarDimVal60(False) make the identical
                ' GetFieldlong call and return the same result; only the overload lets a caller
                ' pass True.
                Return Me.GetFieldlong(Me(dt760_355.F55_VarDimVal60Column), dt760_355.F55_VarDimVal60Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The first argument is the cell as it stands before this write, read through the
                ' indexer, not the column object. Value keeps its Long type at the call.
                Me.SetField(Me(dt760_355.F55_VarDimVal60Column), Value, dt760_355.F55_VarDimVal60Column.ColumnName)
            End Set
        End Property
        ''' <summary>Valore della variabile 60</summary>
        Public ReadOnly Property F55_VarDimVal60(ByVal bolNegative As Boolean) As Long
            Get
                ' This read-only overload can reuse the property name because bridator parameter list
                ' differs. bolNegative goes straight to GetFieldlong, and both forms read the same
                ' stored field.
                Return Me.GetFieldlong(Me(dt760_355.F55_VarDimVal60Column), dt760_355.F55_VarDimVal60Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>Codice dimensione di variabilità 61</summary>
        Public Property F55_VarDimCod61() As String
            Get
                ' Codes are read with GetFieldString and take no bolNegative flag; only the Long
                ' values come in the two-form pattern.
                Return Me.GetFieldString(Me(dt760_355.F55_VarDimCod61Column), dt760_355.F55_VarDimCod61Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writing a code uses the same SetField name as the Long values, so the type of
                ' Value alone decides which form of the call is made.
                Me.SetField(Me(dt760_355.F55_VarDimCod61Column), Value, dt760_355.F55_VarDimCod61Column.ColumnName)
            End Set
        End Property
        ''' <summary>Valore della variabile 61</summary>
        Public Property F55_VarDimVal61() As Long
            Get
                ' This form never takes a sign flag from the caller. To pass bolNegative, index
                ' the property as F55_VarDimVal61(True).
                Return Me.GetFieldlong(Me(dt760_355.F55_VarDimVal61Column), dt760_355.F55_VarDimVal61Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The overload with bolNegative only reads, so every write to this column goes
                ' through this setter.
                Me.SetField(Me(dt760_355.F55_VarDimVal61Column), Value, dt760_355.F55_VarDimVal61Column.ColumnName)
            End Set
        End Property
        ''' <summary>Valore della variabile 61</summary>
        Public ReadOnly Property F55_VarDimVal61(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload is reached only with an argument, as F55_VarDimVal61(flag). Writing
                ' F55_VarDimVal61 with no argument resolves to the read/write property above.
                Return Me.GetFieldlong(Me(dt760_355.F55_VarDimVal61Column), dt760_355.F55_VarDimVal61Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>Codice dimensione di variabilità 62</summary>
        Public Property F55_VarDimCod62() As String
            Get
                ' The suffix, here 62, must match in the property name, the Column member and the
                ' ColumnName of the same call. The suffixes run 60 to 65, then 67, 70, 71, 73 and
                ' 75, so they cannot be generated from a simple counter.
                Return Me.GetFieldString(Me(dt760_355.F55_VarDimCod62Column), dt760_355.F55_VarDimCod62Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F55_VarDimCod62Column), Value, dt760_355.F55_VarDimCod62Column.ColumnName)
            End Set
        End Property
        ''' <summary>Valore della variabile 62</summary>
        Public Property F55_VarDimVal62() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F55_VarDimVal62Column), dt760_355.F55_VarDimVal62Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F55_VarDimVal62Column), Value, dt760_355.F55_VarDimVal62Column.ColumnName)
            End Set
        End Property
        ''' <summary>Valore della variabile 62</summary>
        Public ReadOnly Property F55_VarDimVal62(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged, and any effect of True on the returned Long
                ' is decided inside GetFieldlong, not here.
                Return Me.GetFieldlong(Me(dt760_355.F55_VarDimVal62Column), dt760_355.F55_VarDimVal62Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>Codice dimensione di variabilità 63</summary>
        Public Property F55_VarDimCod63() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F55_VarDimCod63Column), dt760_355.F55_VarDimCod63Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' A String Value of Nothing or empty is passed to SetField as it is; this setter
                ' does no trimming, length check or format check.
                Me.SetField(Me(dt760_355.F55_VarDimCod63Column), Value, dt760_355.F55_VarDimCod63Column.ColumnName)
            End Set
        End Property
        ''' <summary>Valore della variabile 63</summary>
        Public Property F55_VarDimVal63() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F55_VarDimVal63Column), dt760_355.F55_VarDimVal63Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F55_VarDimVal63Column), Value, dt760_355.F55_VarDimVal63Column.ColumnName)
            End Set
        End Property
        ''' <summary>Valore della variabile 63</summary>
        Public ReadOnly Property F55_VarDimVal63(ByVal bolNegative As Boolean) As Long
            Get
                ' Because this property is ReadOnly and takes a parameter, it cannot be assigned,
                ' and an assignment such as row.F55_VarDimVal63(True) = 5 does not compile.
                Return Me.GetFieldlong(Me(dt760_355.F55_VarDimVal63Column), dt760_355.F55_VarDimVal63Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>Codice dimensione di variabilità 64</summary>
        Public Property F55_VarDimCod64() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F55_VarDimCod64Column), dt760_355.F55_VarDimCod64Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F55_VarDimCod64Column), Value, dt760_355.F55_VarDimCod64Column.ColumnName)
            End Set
        End Property
        ''' <summary>Valore della variabile 64</summary>
        Public Property F55_VarDimVal64() As Long
            Get
                ' F55_VarDimVal64Column appears twice in this getter, twice in the setter and
                ' twice in the overload, so changing the column means touching all six places.
                Return Me.GetFieldlong(Me(dt760_355.F55_VarDimVal64Column), dt760_355.F55_VarDimVal64Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F55_VarDimVal64Column), Value, dt760_355.F55_VarDimVal64Column.ColumnName)
            End Set
        End Property
        ''' <summary>Valore della variabile 64</summary>
        Public ReadOnly Property F55_VarDimVal64(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F55_VarDimVal64Column), dt760_355.F55_VarDimVal64Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>Codice dimensione di variabilità 65</summary>
        Public Property F55_VarDimCod65() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F55_VarDimCod65Column), dt760_355.F55_VarDimCod65Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F55_VarDimCod65Column), Value, dt760_355.F55_VarDimCod65Column.ColumnName)
            End Set
        End Property
        ''' <summary>Valore della variabile 65</summary>
        Public Property F55_VarDimVal65() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F55_VarDimVal65Column), dt760_355.F55_VarDimVal65Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F55_VarDimVal65Column), Value, dt760_355.F55_VarDimVal65Column.ColumnName)
            End Set
        End Property
        ''' <summary>Valore della variabile 65</summary>
        Public ReadOnly Property F55_VarDimVal65(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the last value of the 60 to 65 run; filler columns follow, and the
                ' numbering resumes at 67.
                Return Me.GetFieldlong(Me(dt760_355.F55_VarDimVal65Column), dt760_355.F55_VarDimVal65Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>Campo filler</summary>
        Public Property Filler05() As String
            Get
                ' Filler05 is a String filler read through GetFieldString exactly like the codes,
                ' so it comes back in the same form as any F55_VarDimCod property.
                Return Me.GetFieldString(Me(dt760_355.Filler05Column), dt760_355.Filler05Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' A filler write takes the same SetField path as the named fields, under the name
                ' of Filler05Column.
                Me.SetField(Me(dt760_355.Filler05Column), Value, dt760_355.Filler05Column.ColumnName)
            End Set
        End Property
        ''' <summary>Campo filler</summary>
        Public Property Filler06() As Long
            Get
                ' Filler06 is a Long filler. Unlike Filler05, it follows the value pattern: a
                ' read/write form with bolNegative fixed at False and a read-only overload below.
                Return Me.GetFieldlong(Me(dt760_355.Filler06Column), dt760_355.Filler06Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.Filler06Column), Value, dt760_355.Filler06Column.ColumnName)
            End Set
        End Property
        ''' <summary>Campo filler</summary>
        Public ReadOnly Property Filler06(ByVal bolNegative As Boolean) As Long
            Get
                ' Filler06(True) and Filler06 read the same cell and differ only in the flag
                ' handed to GetFieldlong.
                Return Me.GetFieldlong(Me(dt760_355.Filler06Column), dt760_355.Filler06Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>Codice dimensione di variabilità 67</summary>
        Public Property F55_VarDimCod67() As String
            Get
                ' Code 67 follows the fillers. The property name, the Column member and the
                ' ColumnName all carry 67, not the field's position in the row.
                Return Me.GetFieldString(Me(dt760_355.F55_VarDimCod67Column), dt760_355.F55_VarDimCod67Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F55_VarDimCod67Column), Value, dt760_355.F55_VarDimCod67Column.ColumnName)
            End Set
        End Property
        ''' <summary>Valore della variabile 67</summary>
        Public Property F55_VarDimVal67() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F55_VarDimVal67Column), dt760_355.F55_VarDimVal67Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F55_VarDimVal67Column), Value, dt760_355.F55_VarDimVal67Column.ColumnName)
            End Set
        End Property
        ''' <summary>Valore della variabile 67</summary>
        Public ReadOnly Property F55_VarDimVal67(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F55_VarDimVal67Column), dt760_355.F55_VarDimVal67Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>Codice dimensione di variabilità 70</summary>
        Public Property F55_VarDimCod70() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F55_VarDimCod70Column), dt760_355.F55_VarDimCod70Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F55_VarDimCod70Column), Value, dt760_355.F55_VarDimCod70Column.ColumnName)
            End Set
        End Property
        ''' <summary>Valore della variabile 70</summary>
        Public Property F55_VarDimVal70() As Long
            Get
                ' When the cell holds DBNull, the indexer returns DBNull.Value and the result is
                ' whatever GetFieldlong gives for it, since this getter adds no check of its own.
                Return Me.GetFieldlong(Me(dt760_355.F55_VarDimVal70Column), dt760_355.F55_VarDimVal70Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F55_VarDimVal70Column), Value, dt760_355.F55_VarDimVal70Column.ColumnName)
            End Set
        End Property
        ''' <summary>Valore della variabile 70</summary>
        Public ReadOnly Property F55_VarDimVal70(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F55_VarDimVal70Column), dt760_355.F55_VarDimVal70Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>Codice dimensione di variabilità 71</summary>
        Public Property F55_VarDimCod71() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F55_VarDimCod71Column), dt760_355.F55_VarDimCod71Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F55_VarDimCod71Column), Value, dt760_355.F55_VarDimCod71Column.ColumnName)
            End Set
        End Property
        ''' <summary>Valore della variabile 71</summary>
        Public Property F55_VarDimVal71() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F55_VarDimVal71Column), dt760_355.F55_VarDimVal71Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F55_VarDimVal71Column), Value, dt760_355.F55_VarDimVal71Column.ColumnName)
            End Set
        End Property
        ''' <summary>Valore della variabile 71</summary>
        Public ReadOnly Property F55_VarDimVal71(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F55_VarDimVal71Column), dt760_355.F55_VarDimVal71Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>Codice dimensione di variabilità 73</summary>
        Public Property F55_VarDimCod73() As String
            Get
                ' Nothing in this class links a code to its value except the shared number in
                ' their names.
                Return Me.GetFieldString(Me(dt760_355.F55_VarDimCod73Column), dt760_355.F55_VarDimCod73Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F55_VarDimCod73Column), Value, dt760_355.F55_VarDimCod73Column.ColumnName)
            End Set
        End Property
        ''' <summary>Valore della variabile 73</summary>
        Public Property F55_VarDimVal73() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F55_VarDimVal73Column), dt760_355.F55_VarDimVal73Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F55_VarDimVal73Column), Value, dt760_355.F55_VarDimVal73Column.ColumnName)
            End Set
        End Property
        ''' <summary>Valore della variabile 73</summary>
        Public ReadOnly Property F55_VarDimVal73(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F55_VarDimVal73Column), dt760_355.F55_VarDimVal73Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>Codice dimensione di variabilità 75</summary>
        Public Property F55_VarDimCod75() As String
            Get
                ' Code 75 is read like the other codes, through GetFieldString with the cell and
                ' the name of F55_VarDimCod75Column.
                Return Me.GetFieldString(Me(dt760_355.F55_VarDimCod75Column), dt760_355.F55_VarDimCod75Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Assigning row.F55_VarDimCod75 = "AB" sends three arguments to SetField in this
                ' order: the current cell value, "AB", and the name of F55_VarDimCod75Column.
                Me.SetField(Me(dt760_355.F55_VarDimCod75Column), Value, dt760_355.F55_VarDimCod75Column.ColumnName)
            End Set
        End Property
    End Class

End Class
