' Typed Long accessors for the columns of the dt760_032 table in the ds760_Obbligatori data set,
' with one or two properties per column. Reads go through GetFieldlong, which is given the
' column's current cell value and the column's name. The parameterless form passes False as the
' flag and also writes through SetField. The overload that takes bolNegative is read-only and
' forwards the caller's flag. Each accessor looks its column up through Me.dt760_032 on every
' call, so the row object keeps no column-specific state of its own. With Option Strict Off,
' implicit narrowing conversions and late binding are accepted anywhere in this file.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_032Row
        Inherits DataRowBase

        ''' <summary>
        ''' This flagged overload passes the caller's flag straight to GetFieldlong. The same stored
        ''' amount can then be read as stored or in bridator negative form without a second column.
        ''' </summary>
        Public ReadOnly Property T2_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                ' The column object is used twice: as the key for Me.Item, which yields the cell's
                ' current value, and as the source of the name handed to GetFieldlong alongside
                ' that value.
                Return GetFieldlong(Me.Item(Me.dt760_032.T2_RimbColumn), Me.dt760_032.T2_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This read/write property shares its name with the flagged overload below. Visual Basic
        ''' picks between them by whether an argument is supplied, so T2_Comp reads with the flag
        ''' False and T2_Comp(True) reads with it set.
        ''' </summary>
        Public Property T2_Comp() As Long
            Get
                ' The hard-coded False makes a plain read give the same result as calling the
                ' flagged overload with False, so the two forms agree for that flag value.
                Return GetFieldlong(Me.Item(Me.dt760_032.T2_CompColumn), Me.dt760_032.T2_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives three things: the cell's current value read through Me.Item,
                ' the new value, and the column name. Reading Item on a DataRow that has been
                ' deleted raises an exception in ADO.NET, so this setter fails on such rows, and
                ' so do the getters.
                Me.SetField(Me.Item(Me.dt760_032.T2_CompColumn), value, Me.dt760_032.T2_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' There is no setter that takes a flag, so every write to this column goes through the
        ''' parameterless T2_Comp, whichever form the value was read in.
        ''' </summary>
        Public ReadOnly Property T2_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.T2_CompColumn), Me.dt760_032.T2_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This follows the same pattern as T2_Comp; only the column taken from dt760_032 differs.
        ''' </summary>
        Public Property T2_Ecc() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.T2_EccColumn), Me.dt760_032.T2_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The current value is fetched before the new one is handed over, so each write
                ' costs one cell read as well as the SetField call.
                Me.SetField(Me.Item(Me.dt760_032.T2_EccColumn), value, Me.dt760_032.T2_EccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A caller that already holds a Boolean can pass it straight through, as in T2_Ecc(flag),
        ''' instead of branching between the two overloads.
        ''' </summary>
        Public ReadOnly Property T2_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.T2_EccColumn), Me.dt760_032.T2_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The M1 group starts here with four columns: Deb, Rimb, Comp and Ecc. Each has a
        ''' read/write property and a flagged read-only overload.
        ''' </summary>
        Public Property M1_Deb() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M1_DebColumn), Me.dt760_032.M1_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_032.M1_DebColumn), value, Me.dt760_032.M1_DebColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no setter, so it gives no way to write the cell; its flag reaches only
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property M1_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M1_DebColumn), Me.dt760_032.M1_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Adding a new column pair means copying both properties and changing all three column
        ''' references in each, the Item key and both ColumnName lookups; a mismatch would pair one
        ''' column's value with another column's name.
        ''' </summary>
        Public Property M1_Rimb() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M1_RimbColumn), Me.dt760_032.M1_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_032.M1_RimbColumn), value, Me.dt760_032.M1_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M1_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M1_RimbColumn), Me.dt760_032.M1_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each get and set resolves the column afresh through Me.dt760_032, so nothing about the
        ''' column is cached in the row object.
        ''' </summary>
        Public Property M1_Comp() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M1_CompColumn), Me.dt760_032.M1_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_032.M1_CompColumn), value, Me.dt760_032.M1_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M1_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M1_CompColumn), Me.dt760_032.M1_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' M1_Ecc closes the M1 group. Its getter and setter use the same M1_EccColumn, so a value
        ''' written here reads back from the same cell.
        ''' </summary>
        Public Property M1_Ecc() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M1_EccColumn), Me.dt760_032.M1_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_032.M1_EccColumn), value, Me.dt760_032.M1_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M1_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M1_EccColumn), Me.dt760_032.M1_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The M2 group has six columns: Deb, Rimb, Comp and Ecc, plus Cred and ImpDaVers, which
        ''' appear in no other group in this class.
        ''' </summary>
        Public Property M2_Deb() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M2_DebColumn), Me.dt760_032.M2_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_032.M2_DebColumn), value, Me.dt760_032.M2_DebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M2_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M2_DebColumn), Me.dt760_032.M2_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' M2_Cred is the only Cred column in this row class. Its accessors follow the same
        ''' getter/setter and flagged-read pattern as the rest.
        ''' </summary>
        Public Property M2_Cred() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M2_CredColumn), Me.dt760_032.M2_CredColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_032.M2_CredColumn), value, Me.dt760_032.M2_CredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M2_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M2_CredColumn), Me.dt760_032.M2_CredColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Getter, setter and flagged overload all resolve M2_RimbColumn, so the three stay bound
        ''' to one cell.
        ''' </summary>
        Public Property M2_Rimb() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M2_RimbColumn), Me.dt760_032.M2_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_032.M2_RimbColumn), value, Me.dt760_032.M2_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M2_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M2_RimbColumn), Me.dt760_032.M2_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern again; note that M2_Comp and M1_Comp are separate columns, not views of one
        ''' value.
        ''' </summary>
        Public Property M2_Comp() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M2_CompColumn), Me.dt760_032.M2_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_032.M2_CompColumn), value, Me.dt760_032.M2_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M2_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M2_CompColumn), Me.dt760_032.M2_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The property applies no range check or conversion of its own before SetField is called;
        ''' the Long value is handed over as given.
        ''' </summary>
        Public Property M2_ImpDaVers() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M2_ImpDaVersColumn), Me.dt760_032.M2_ImpDaVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_032.M2_ImpDaVersColumn), value, Me.dt760_032.M2_ImpDaVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every flagged overload here, this one is read-only and passes bolNegative unchanged
        ''' as the third argument to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property M2_ImpDaVers(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M2_ImpDaVersColumn), Me.dt760_032.M2_ImpDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M2_Ecc() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M2_EccColumn), Me.dt760_032.M2_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_032.M2_EccColumn), value, Me.dt760_032.M2_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M2_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M2_EccColumn), Me.dt760_032.M2_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The M3 group repeats M1's four columns, Deb, Rimb, Comp and Ecc, with no Cred or
        ''' ImpDaVers.
        ''' </summary>
        Public Property M3_Deb() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M3_DebColumn), Me.dt760_032.M3_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_032.M3_DebColumn), value, Me.dt760_032.M3_DebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M3_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M3_DebColumn), Me.dt760_032.M3_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M3_Rimb() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M3_RimbColumn), Me.dt760_032.M3_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_032.M3_RimbColumn), value, Me.dt760_032.M3_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M3_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M3_RimbColumn), Me.dt760_032.M3_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reading M3_Comp(False) and reading M3_Comp go through identical GetFieldlong calls, so
        ''' they return the same value.
        ''' </summary>
        Public Property M3_Comp() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M3_CompColumn), Me.dt760_032.M3_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_032.M3_CompColumn), value, Me.dt760_032.M3_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M3_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M3_CompColumn), Me.dt760_032.M3_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' M3_Ecc ends the M3 group; the next accessors move to the Q3E columns.
        ''' </summary>
        Public Property M3_Ecc() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M3_EccColumn), Me.dt760_032.M3_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_032.M3_EccColumn), value, Me.dt760_032.M3_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M3_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M3_EccColumn), Me.dt760_032.M3_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q3E group has only Deb and Rimb, which are the last two columns exposed by this row
        ''' class.
        ''' </summary>
        Public Property Q3E_Deb() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.Q3E_DebColumn), Me.dt760_032.Q3E_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_032.Q3E_DebColumn), value, Me.dt760_032.Q3E_DebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q3E_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.Q3E_DebColumn), Me.dt760_032.Q3E_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter writes Q3E_RimbColumn through SetField, using the same three-argument shape
        ''' as every other setter here.
        ''' </summary>
        Public Property Q3E_Rimb() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.Q3E_RimbColumn), Me.dt760_032.Q3E_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_032.Q3E_RimbColumn), value, Me.dt760_032.Q3E_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q3E_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the final flagged read; like the others, its result depends only on the
                ' cell value, the column name and the caller's flag passed to GetFieldlong.
                Return GetFieldlong(Me.Item(Me.dt760_032.Q3E_RimbColumn), Me.dt760_032.Q3E_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
