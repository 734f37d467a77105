Imports System.Runtime.Serialization.Formatters.Binary
Imports System.ComponentModel
Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_122
    Inherits DataSetBase

#Region " 760_122Row "
    Partial Public Class _760_122Row
        Inherits DataRowBase

#Region " Get/Set "

        ''' <summary>
        ''' Read-only accessor that passes the caller's bolNegative flag unchanged to GetFieldlong.
        ''' Being ReadOnly, it cannot store a value.
        ''' </summary>
        Public ReadOnly Property TN14AltriCred(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell value and the column name both come from TN14AltriCredColumn. Keep the
                ' two pointing at the same column, or the helper gets one column's value under
                ' another column's name.
                Return GetFieldlong(Me(Me.dt760_122.TN14AltriCredColumn), Me.dt760_122.TN14AltriCredColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " Get/Set "

        ''' <summary>
        ''' Each figure is exposed as a pair with one name: this read/write property, and a ReadOnly
        ''' overload taking bolNegative. VB picks the overload by whether an argument is passed, so
        ''' TN14_Abruzzo and TN14_Abruzzo(False) read the same cell through the same call.
        ''' </summary>
        Public Property TN14_Abruzzo() As Long
            Get
                ' The plain getter always passes False, so it matches the flagged overload called
                ' with False. If the column reference changes, change it in both members of the
                ' pair.
                Return GetFieldlong(Me(Me.dt760_122.TN14_AbruzzoColumn), Me.dt760_122.TN14_AbruzzoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter takes no flag and hands Value to SetField as given. A number read
                ' with bolNegative = True is stored as that returned value, not as the cell's
                ' earlier content.
                SetField(Me(Me.dt760_122.TN14_AbruzzoColumn), Value, Me.dt760_122.TN14_AbruzzoColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " Get/Set "

        ''' <summary>
        ''' Flagged overload of TN14_Abruzzo. It has no Set block, so a statement such as
        ''' row.TN14_Abruzzo(True) = 5 does not compile. Writes must go through the parameterless
        ''' form above.
        ''' </summary>
        Public ReadOnly Property TN14_Abruzzo(ByVal bolNegative As Boolean) As Long
            Get
                ' Only the third argument differs from the plain getter. The cell is read afresh
                ' on each call, so reads with True and False see the same stored value unless a
                ' write happens between them.
                Return GetFieldlong(Me(Me.dt760_122.TN14_AbruzzoColumn), Me.dt760_122.TN14_AbruzzoColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " Get/Set "

        ''' <summary>
        ''' Each pair names its column six times: twice in the getter, twice in the setter and twice
        ''' in the overload. For TN14DaRS all six are TN14DaRSColumn, and a rename has to touch each
        ''' one.
        ''' </summary>
        Public Property TN14DaRS() As Long
            Get
                ' Me(column) is the DataRow indexer taking a DataColumn, and it reads the current
                ' version of the cell. On a row whose state is Deleted, that read throws before
                ' GetFieldlong is reached. A column belonging to another table raises
                ' ArgumentException.
                Return GetFieldlong(Me(Me.dt760_122.TN14DaRSColumn), Me.dt760_122.TN14DaRSColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField takes its arguments in a different order from GetFieldlong: the current
                ' cell value first, the new Value second and the column name last. Keep that order
                ' when copying a setter, because GetFieldlong puts the name second.
                SetField(Me(Me.dt760_122.TN14DaRSColumn), Value, Me.dt760_122.TN14DaRSColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " Get/Set "

        ''' <summary>
        ''' Called with False, this returns exactly what the parameterless TN14DaRS getter returns,
        ''' because both build the same call.
        ''' </summary>
        Public ReadOnly Property TN14DaRS(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_122.TN14DaRSColumn), Me.dt760_122.TN14DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " Get/Set "

        ''' <summary>
        ''' No accessor in this class derives TN14 from the other TN14 fields. It is stored and read
        ''' like any other column, so changing those fields leaves it untouched here.
        ''' </summary>
        Public Property TN14() As Long
            Get
                ' TN14 is read from its own cell only. Nothing here adds TN14_Abruzzo, TN14DaRS or
                ' TN14AltriCred into it.
                Return GetFieldlong(Me(Me.dt760_122.TN14Column), Me.dt760_122.TN14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The accessors share no state other than the row. A write here leaves the other
                ' TN14 columns as they were, and writing them leaves this cell as it was.
                SetField(Me(Me.dt760_122.TN14Column), Value, Me.dt760_122.TN14Column.ColumnName)
            End Set
        End Property

#End Region

#Region " Get/Set "

        Public ReadOnly Property TN14(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative reaches GetFieldlong untouched, so whatever the helper does with it
                ' applies here the same way as for every other figure in the row.
                Return GetFieldlong(Me(Me.dt760_122.TN14Column), Me.dt760_122.TN14Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " Get/Set "

        ''' <summary>
        ''' TN15DaRF62 and TN15DaRF are distinct columns with distinct accessors. When a pair is
        ''' copied to add a figure, every column reference in the getter, setter and overload must
        ''' be replaced.
        ''' </summary>
        Public Property TN15DaRF62() As Long
            Get
                ' The column name differs from TN15DaRFColumn only by the trailing 62. A slip in
                ' either reference still compiles and then reads or writes the neighbouring
                ' figure.
                Return GetFieldlong(Me(Me.dt760_122.TN15DaRF62Column), Me.dt760_122.TN15DaRF62Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_122.TN15DaRF62Column), Value, Me.dt760_122.TN15DaRF62Column.ColumnName)
            End Set
        End Property

#End Region

#Region " Get/Set "

        Public ReadOnly Property TN15DaRF62(ByVal bolNegative As Boolean) As Long
            Get
                ' Both references point at TN15DaRF62Column, matching the getter and setter above.
                Return GetFieldlong(Me(Me.dt760_122.TN15DaRF62Column), Me.dt760_122.TN15DaRF62Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " Get/Set "

        Public Property TN15DaRF() As Long
            Get
                ' Separate from TN16DaRFColumn further down. TN15DaRF and TN16DaRF share a suffix
                ' but not a cell.
                Return GetFieldlong(Me(Me.dt760_122.TN15DaRFColumn), Me.dt760_122.TN15DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The name passed last comes from the same column object as the cell, so the value
                ' and the name SetField receives always describe one column.
                SetField(Me(Me.dt760_122.TN15DaRFColumn), Value, Me.dt760_122.TN15DaRFColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " Get/Set "

        Public ReadOnly Property TN15DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_122.TN15DaRFColumn), Me.dt760_122.TN15DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " Get/Set "

        Public Property TN15DaRS() As Long
            Get
                ' A caller wanting the flagged reading must use TN15DaRS(True), because this form
                ' has no way to pass the flag.
                Return GetFieldlong(Me(Me.dt760_122.TN15DaRSColumn), Me.dt760_122.TN15DaRSColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_122.TN15DaRSColumn), Value, Me.dt760_122.TN15DaRSColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " Get/Set "

        Public ReadOnly Property TN15DaRS(ByVal bolNegative As Boolean) As Long
            Get
                ' Same cell and name as the getter above, with the caller's flag in place of the
                ' fixed False.
                Return GetFieldlong(Me(Me.dt760_122.TN15DaRSColumn), Me.dt760_122.TN15DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " Get/Set "

        Public Property TN15AltreRit() As Long
            Get
                ' The call takes the same shape as TN14AltriCred's read. This figure also has a
                ' parameterless read/write form, so it can be assigned.
                Return GetFieldlong(Me(Me.dt760_122.TN15AltreRitColumn), Me.dt760_122.TN15AltreRitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Like every setter in this class, this writes one cell only, and TN15 is not
                ' adjusted to match.
                SetField(Me(Me.dt760_122.TN15AltreRitColumn), Value, Me.dt760_122.TN15AltreRitColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " Get/Set "

        Public ReadOnly Property TN15AltreRit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_122.TN15AltreRitColumn), Me.dt760_122.TN15AltreRitColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " Get/Set "

        ''' <summary>
        ''' TN15 is a stored column too. No accessor here computes it from TN15DaRF62, TN15DaRF,
        ''' TN15DaRS or TN15AltreRit.
        ''' </summary>
        Public Property TN15() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_122.TN15Column), Me.dt760_122.TN15Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_122.TN15Column), Value, Me.dt760_122.TN15Column.ColumnName)
            End Set
        End Property

#End Region

#Region " Get/Set "

        Public ReadOnly Property TN15(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads TN15Column with the caller's flag. Row state and column ownership apply to
                ' this read exactly as they do to the plain getter.
                Return GetFieldlong(Me(Me.dt760_122.TN15Column), Me.dt760_122.TN15Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " Get/Set "

        ''' <summary>
        ''' TN16DaRK17 and TN16DaRK18 differ by one digit, so check both references in each member
        ''' when editing either pair.
        ''' </summary>
        Public Property TN16DaRK17() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_122.TN16DaRK17Column), Me.dt760_122.TN16DaRK17Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_122.TN16DaRK17Column), Value, Me.dt760_122.TN16DaRK17Column.ColumnName)
            End Set
        End Property

#End Region

#Region " Get/Set "

        Public ReadOnly Property TN16DaRK17(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads TN16DaRK17Column, not the TN16DaRK18Column used below.
                Return GetFieldlong(Me(Me.dt760_122.TN16DaRK17Column), Me.dt760_122.TN16DaRK17Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " Get/Set "

        Public Property TN16DaRF() As Long
            Get
                ' Reads TN16DaRFColumn. It is distinct from TN15DaRFColumn above, even though the
                ' property names share the DaRF ending.
                Return GetFieldlong(Me(Me.dt760_122.TN16DaRFColumn), Me.dt760_122.TN16DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_122.TN16DaRFColumn), Value, Me.dt760_122.TN16DaRFColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " Get/Set "

        Public ReadOnly Property TN16DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_122.TN16DaRFColumn), Me.dt760_122.TN16DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " Get/Set "

        Public Property TN16AltriAcc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_122.TN16AltriAccColumn), Me.dt760_122.TN16AltriAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_122.TN16AltriAccColumn), Value, Me.dt760_122.TN16AltriAccColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " Get/Set "

        ''' <summary>
        ''' No setter. The flagged overloads in this class are all read-only, so every write goes
        ''' through a parameterless property.
        ''' </summary>
        Public ReadOnly Property TN16AltriAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_122.TN16AltriAccColumn), Me.dt760_122.TN16AltriAccColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " Get/Set "

        Public Property TN16DaRK18() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_122.TN16DaRK18Column), Me.dt760_122.TN16DaRK18Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_122.TN16DaRK18Column), Value, Me.dt760_122.TN16DaRK18Column.ColumnName)
            End Set
        End Property

#End Region

#Region " Get/Set "

        ''' <summary>
        ''' Reads TN16DaRK18Column, matching the getter and setter of the same name above.
        ''' </summary>
        Public ReadOnly Property TN16DaRK18(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_122.TN16DaRK18Column), Me.dt760_122.TN16DaRK18Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " Get/Set "

        Public Property TN16Ecc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_122.TN16EccColumn), Me.dt760_122.TN16EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes TN16Ecc only. The figures that precede and follow it in the TN16 group
                ' keep their cells unchanged.
                SetField(Me(Me.dt760_122.TN16EccColumn), Value, Me.dt760_122.TN16EccColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " Get/Set "

        Public ReadOnly Property TN16Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_122.TN16EccColumn), Me.dt760_122.TN16EccColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " Get/Set "

        Public Property TN16Vers() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_122.TN16VersColumn), Me.dt760_122.TN16VersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_122.TN16VersColumn), Value, Me.dt760_122.TN16VersColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " Get/Set "

        ''' <summary>
        ''' Passing False here is equivalent to reading TN16Vers without an argument.
        ''' </summary>
        Public ReadOnly Property TN16Vers(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_122.TN16VersColumn), Me.dt760_122.TN16VersColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " Get/Set "

        Public Property TN16AccCed() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_122.TN16AccCedColumn), Me.dt760_122.TN16AccCedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the cell's current content as well as Value, so it has both
                ' the old and the new number for this column.
                SetField(Me(Me.dt760_122.TN16AccCedColumn), Value, Me.dt760_122.TN16AccCedColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " Get/Set "

        Public ReadOnly Property TN16AccCed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_122.TN16AccCedColumn), Me.dt760_122.TN16AccCedColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " Get/Set "

        Public Property TN16CreRiv() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_122.TN16CreRivColumn), Me.dt760_122.TN16CreRivColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Example: writing 250 here stores 250 in TN16CreRiv only. TN16Tot keeps its
                ' earlier value until something sets it.
                SetField(Me(Me.dt760_122.TN16CreRivColumn), Value, Me.dt760_122.TN16CreRivColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " Get/Set "

        Public ReadOnly Property TN16CreRiv(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_122.TN16CreRivColumn), Me.dt760_122.TN16CreRivColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " Get/Set "

        ''' <summary>
        ''' Like TN14, TN16Tot is a stored column. Setting the TN16 fields above does not recompute
        ''' it in this class.
        ''' </summary>
        Public Property TN16Tot() As Long
            Get
                ' Example: if TN16Tot holds 0 and TN16AccCed is then set to 40, this getter still
                ' returns 0, because it reads only TN16TotColumn.
                Return GetFieldlong(Me(Me.dt760_122.TN16TotColumn), Me.dt760_122.TN16TotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_122.TN16TotColumn), Value, Me.dt760_122.TN16TotColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " Get/Set "

        ''' <summary>
        ''' TN16Tot(True) and TN16Tot(False) pass the same cell and name. Any difference between the
        ''' two results comes from GetFieldlong alone.
        ''' </summary>
        Public ReadOnly Property TN16Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_122.TN16TotColumn), Me.dt760_122.TN16TotColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " Get/Set "

        Public Property TN17AceRes() As Long
            Get
                ' The TN17 figures follow the same pattern as the TN14 to TN16 groups, with the
                ' flag fixed at False in the plain getter.
                Return GetFieldlong(Me(Me.dt760_122.TN17AceResColumn), Me.dt760_122.TN17AceResColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_122.TN17AceResColumn), Value, Me.dt760_122.TN17AceResColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " Get/Set "

        Public ReadOnly Property TN17AceRes(ByVal bolNegative As Boolean) As Long
            Get
                ' Forwards the flag for TN17AceRes exactly as the other overloads do for their
                ' columns.
                Return GetFieldlong(Me(Me.dt760_122.TN17AceResColumn), Me.dt760_122.TN17AceResColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " Get/Set "

        ''' <summary>
        ''' TN17StartUpRes is the last figure in this row class. Its read/write property follows the
        ''' same getter and setter pattern.
        ''' </summary>
        Public Property TN17StartUpRes() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_122.TN17StartUpResColumn), Me.dt760_122.TN17StartUpResColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is written as passed. Reading it back through the plain getter goes
                ' through GetFieldlong with False, so the result is whatever that helper yields
                ' for the stored cell.
                SetField(Me(Me.dt760_122.TN17StartUpResColumn), Value, Me.dt760_122.TN17StartUpResColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class
#End Region

End Class
