' Exposes the cells of one row of the dtBIL_006 table as typed Long properties for the AVI4, AVI5
' and AVI6 field groups. Each field comes as a pair of properties. The first is read/write: its
' getter calls GetFieldlong with False as the third argument, and its setter hands the value to
' SetField. The second is a read-only overload that passes a caller's bolNegative flag to the same
' GetFieldlong call. All reads and writes go through the DataRowBase helpers, so how a stored
' value is turned into a Long is decided there, not here.
Imports System
Imports System.Data


Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
#Region "Classi Righe tabelle DATASET"
Partial Public Class _BIL_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Q_AVI4 and Q_AVI4(False) make the same GetFieldlong call on the same cell, so they
        ''' always return the same value; only Q_AVI4(True) can differ.
        ''' </summary>
        Public Property Q_AVI4() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.Q_AVI4Column), dtBIL_006.Q_AVI4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is a Long, which is a value type, so it can never be Nothing; these
                ' setters can't put an empty cell back into the row and always hand SetField a
                ' number.
                Me.SetField(Me(dtBIL_006.Q_AVI4Column), Value, dtBIL_006.Q_AVI4Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Visual Basic picks between the two forms by arguments: AVI4-style access with no
        ''' argument reaches the read/write property, and an access with a Boolean reaches this
        ''' read-only one, so an assignment must use the form without the argument.
        ''' </summary>
        Public ReadOnly Property Q_AVI4(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads the same cell as the plain getter above; only the flag passed to
                ' GetFieldlong differs.
                Return Me.GetFieldlong(Me(dtBIL_006.Q_AVI4Column), dtBIL_006.Q_AVI4Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property AVI4Attr() As Long
            Get
                ' Each call names bridator column twice, once to fetch the cell through Me(...) and
                ' once for ColumnName. When copying this pattern for another field, change both,
                ' or one column's value would be paired with another column's name.
                Return Me.GetFieldlong(Me(dtBIL_006.AVI4AttrColumn), dtBIL_006.AVI4AttrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes only the AVI4Attr cell; the other AVI4 columns keep their values.
                Me.SetField(Me(dtBIL_006.AVI4AttrColumn), Value, dtBIL_006.AVI4AttrColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Passing True here changes only how GetFieldlong is asked to read the cell; nothing is
        ''' written back to the row.
        ''' </summary>
        Public ReadOnly Property AVI4Attr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI4AttrColumn), dtBIL_006.AVI4AttrColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' AltreDest follows the same pair layout over bridator own column. The flag default is again
        ''' False in the plain getter.
        ''' </summary>
        Public Property AVI4AltreDest() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI4AltreDestColumn), dtBIL_006.AVI4AltreDestColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_006.AVI4AltreDestColumn), Value, dtBIL_006.AVI4AltreDestColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Like the other overloads, this one is read-only, so code that wants the flagged reading
        ''' can't also assign through it.
        ''' </summary>
        Public ReadOnly Property AVI4AltreDest(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI4AltreDestColumn), dtBIL_006.AVI4AltreDestColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' AVI4Incre and AVI4Decre are separate columns, and nothing here nets one against the
        ''' other; each read returns its own cell as GetFieldlong yields it.
        ''' </summary>
        Public Property AVI4Incre() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI4IncreColumn), dtBIL_006.AVI4IncreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_006.AVI4IncreColumn), Value, dtBIL_006.AVI4IncreColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property AVI4Incre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI4IncreColumn), dtBIL_006.AVI4IncreColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Setting AVI4Decre does not adjust AVI4Incre or any other AVI4 column; callers that need
        ''' the columns to agree must write each one.
        ''' </summary>
        Public Property AVI4Decre() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI4DecreColumn), dtBIL_006.AVI4DecreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_006.AVI4DecreColumn), Value, dtBIL_006.AVI4DecreColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property AVI4Decre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI4DecreColumn), dtBIL_006.AVI4DecreColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' AVI4Ricla has the same getter and setter shape as the Incre and Decre pair, with its own
        ''' column.
        ''' </summary>
        Public Property AVI4Ricla() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI4RiclaColumn), dtBIL_006.AVI4RiclaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_006.AVI4RiclaColumn), Value, dtBIL_006.AVI4RiclaColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property AVI4Ricla(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI4RiclaColumn), dtBIL_006.AVI4RiclaColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The AVI5 group repeats the AVI4 group's fields, each tied to its own AVI5 column object,
        ''' so renaming or reordering properties here never moves data between cells.
        ''' </summary>
        Public Property AVI5() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI5Column), dtBIL_006.AVI5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Worked example: row.AVI5 = 1200 sends 1200 to SetField with the AVI5Column cell
                ' and name; afterwards row.AVI5 and row.AVI5(False) issue identical GetFieldlong
                ' calls, so they cannot disagree.
                Me.SetField(Me(dtBIL_006.AVI5Column), Value, dtBIL_006.AVI5Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property AVI5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI5Column), dtBIL_006.AVI5Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Writing AVI5 leaves the Q_AVI5 cell untouched, and writing Q_AVI5 leaves AVI5 untouched.
        ''' </summary>
        Public Property Q_AVI5() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.Q_AVI5Column), dtBIL_006.Q_AVI5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_006.Q_AVI5Column), Value, dtBIL_006.Q_AVI5Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Q_AVI5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.Q_AVI5Column), dtBIL_006.Q_AVI5Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' AVI5Attr reads and writes only the AVI5AttrColumn cell, never the AVI4 or AVI6 Attr
        ''' cells.
        ''' </summary>
        Public Property AVI5Attr() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI5AttrColumn), dtBIL_006.AVI5AttrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_006.AVI5AttrColumn), Value, dtBIL_006.AVI5AttrColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property AVI5Attr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI5AttrColumn), dtBIL_006.AVI5AttrColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property AVI5AltreDest() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI5AltreDestColumn), dtBIL_006.AVI5AltreDestColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_006.AVI5AltreDestColumn), Value, dtBIL_006.AVI5AltreDestColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property AVI5AltreDest(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI5AltreDestColumn), dtBIL_006.AVI5AltreDestColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' AVI5Incre and AVI5Decre, like their AVI4 counterparts, are stored and returned
        ''' independently.
        ''' </summary>
        Public Property AVI5Incre() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI5IncreColumn), dtBIL_006.AVI5IncreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_006.AVI5IncreColumn), Value, dtBIL_006.AVI5IncreColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property AVI5Incre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI5IncreColumn), dtBIL_006.AVI5IncreColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter fixes the flag at False; use AVI5Decre(True) below to read the same cell with
        ''' the flag set.
        ''' </summary>
        Public Property AVI5Decre() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI5DecreColumn), dtBIL_006.AVI5DecreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_006.AVI5DecreColumn), Value, dtBIL_006.AVI5DecreColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property AVI5Decre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI5DecreColumn), dtBIL_006.AVI5DecreColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' AVI5Ricla closes the AVI5 group; its cell is read and written only through this pair.
        ''' </summary>
        Public Property AVI5Ricla() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI5RiclaColumn), dtBIL_006.AVI5RiclaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_006.AVI5RiclaColumn), Value, dtBIL_006.AVI5RiclaColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property AVI5Ricla(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI5RiclaColumn), dtBIL_006.AVI5RiclaColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The AVI6 group uses the same layout again over bridator own columns.
        ''' </summary>
        Public Property AVI6() As Long
            Get
                ' As in the other groups, AVI6 with no argument can be both read and assigned,
                ' while AVI6(bolNegative) can only be read.
                Return Me.GetFieldlong(Me(dtBIL_006.AVI6Column), dtBIL_006.AVI6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_006.AVI6Column), Value, dtBIL_006.AVI6Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The flag is passed through unchanged, so AVI6(False) returns exactly what the plain AVI6
        ''' getter returns.
        ''' </summary>
        Public ReadOnly Property AVI6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI6Column), dtBIL_006.AVI6Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Q_AVI6 is stored apart from AVI6, so each must be written on bridator own.
        ''' </summary>
        Public Property Q_AVI6() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.Q_AVI6Column), dtBIL_006.Q_AVI6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_006.Q_AVI6Column), Value, dtBIL_006.Q_AVI6Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Q_AVI6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.Q_AVI6Column), dtBIL_006.Q_AVI6Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' AVI6Attr uses its own column for both the cell lookup and the name, keeping this pair
        ''' independent of AVI4Attr and AVI5Attr.
        ''' </summary>
        Public Property AVI6Attr() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI6AttrColumn), dtBIL_006.AVI6AttrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_006.AVI6AttrColumn), Value, dtBIL_006.AVI6AttrColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property AVI6Attr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI6AttrColumn), dtBIL_006.AVI6AttrColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' AVI6AltreDest is the last field pair in this class; its setter writes only the
        ''' AVI6AltreDestColumn cell.
        ''' </summary>
        Public Property AVI6AltreDest() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI6AltreDestColumn), dtBIL_006.AVI6AltreDestColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_006.AVI6AltreDestColumn), Value, dtBIL_006.AVI6AltreDestColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The flagged read of AVI6AltreDest shares its cell with the property above, so a value
        ''' set there is the one read here.
        ''' </summary>
        Public ReadOnly Property AVI6AltreDest(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AVI6AltreDestColumn), dtBIL_006.AVI6AltreDestColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

#End Region

End Class
