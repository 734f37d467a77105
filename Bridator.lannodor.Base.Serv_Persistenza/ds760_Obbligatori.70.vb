' Gives typed Int64 access to eighteen columns of one row type in the dataset, grouped under the
' Q3BS, Q4AS, Q4BS and Q5S prefixes with Deb, Rimb, Comp, Ecc and CredTra suffixes, where Q5S has
' only the first three. Each column gets a read-write property and a read-only overload that takes
' a Boolean. Both reads fetch the cell through the row's indexer, using a column object from
' dt760_032, and pass it with the column name to GetFieldlong. Writes go through SetField(Of
' Int64) with the same cell and name. The row keeps no state of its own, so every property depends
' on dt760_032 exposing its matching column before it is used.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_032Row
        Inherits DataRowBase

#Region "Private Variables"


#End Region

#Region "Public Properties"

        ''' <summary>
        ''' This is the pattern for all eighteen read-write properties below. The getter always
        ''' passes False, so reading Q3BS_Deb gives exactly what Q3BS_Deb(False) gives. The setter
        ''' stores the Int64 as given, with no range or sign check at this level.
        ''' </summary>
        Public Overloads Property Q3BS_Deb() As Int64
            Get
                ' Nothing here checks for a null or empty cell. What such a cell yields as an
                ' Int64 depends entirely on GetFieldlong, which receives the raw cell value and
                ' the column name.
                Return Me.GetFieldlong(Me(Me.dt760_032.Q3BS_DebColumn), Me.dt760_032.Q3BS_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The cell is addressed by bridator DataColumn object, and the column name is passed
                ' alongside as a separate argument. Both come from the same column property, so a
                ' new field must use one column for all three arguments. Nothing here checks that
                ' they match.
                Me.SetField(Of Int64)(Me(Me.dt760_032.Q3BS_DebColumn), value, Me.dt760_032.Q3BS_DebColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload hands the caller's flag to GetFieldlong unchanged, and that is bridator only
        ''' difference from the plain getter. It is read-only, so every write goes through the
        ''' parameterless property.
        ''' </summary>
        Public Overloads ReadOnly Property Q3BS_Deb(ByVal bolNegative As Boolean) As Int64
            Get
                ' Because this overload has a parameter and no setter, an assignment such as
                ' Q3BS_Deb(True) = x does not compile. A caller that has just read with the flag
                ' must write back with the plain name.
                Return Me.GetFieldlong(Me(Me.dt760_032.Q3BS_DebColumn), Me.dt760_032.Q3BS_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This property is bound only to Q3BS_RimbColumn, so assigning Q3BS_Deb leaves this value
        ''' untouched. Each property in the row reads and writes its own cell and shares nothing
        ''' with its neighbours.
        ''' </summary>
        Public Overloads Property Q3BS_Rimb() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q3BS_RimbColumn), Me.dt760_032.Q3BS_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' SetField is called with an explicit Of Int64, so the value keeps its Int64 type
                ' instead of going through Object. An Integer argument from a caller is widened
                ' implicitly before the call, so a value such as 5 arrives as 5L.
                Me.SetField(Of Int64)(Me(Me.dt760_032.Q3BS_RimbColumn), value, Me.dt760_032.Q3BS_RimbColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Q3BS_Rimb(True) and Q3BS_Rimb(False) read the very same cell. Any difference between the
        ''' two results can only come from how GetFieldlong handles the flag.
        ''' </summary>
        Public Overloads ReadOnly Property Q3BS_Rimb(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q3BS_RimbColumn), Me.dt760_032.Q3BS_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This property follows the same get and set shape as Q3BS_Deb, bound to the Comp column
        ''' of the Q3BS group.
        ''' </summary>
        Public Overloads Property Q3BS_Comp() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q3BS_CompColumn), Me.dt760_032.Q3BS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_032.Q3BS_CompColumn), value, Me.dt760_032.Q3BS_CompColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passing False here returns the same value as the plain Q3BS_Comp getter, since the flag
        ''' is the only argument that changes.
        ''' </summary>
        Public Overloads ReadOnly Property Q3BS_Comp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q3BS_CompColumn), Me.dt760_032.Q3BS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the Ecc column of the Q3BS group. The read-write form always reads with the flag
        ''' set to False.
        ''' </summary>
        Public Overloads Property Q3BS_Ecc() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q3BS_EccColumn), Me.dt760_032.Q3BS_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_032.Q3BS_EccColumn), value, Me.dt760_032.Q3BS_EccColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q3BS_Ecc(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q3BS_EccColumn), Me.dt760_032.Q3BS_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CredTra is the last of the five Q3BS columns. The Q4AS and Q4BS groups repeat the same
        ''' five suffixes in the same order.
        ''' </summary>
        Public Overloads Property Q3BS_CredTra() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q3BS_CredTraColumn), Me.dt760_032.Q3BS_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_032.Q3BS_CredTraColumn), value, Me.dt760_032.Q3BS_CredTraColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Only the flag is forwarded to GetFieldlong. The column and its name are fixed to
        ''' Q3BS_CredTraColumn, just as in the plain getter.
        ''' </summary>
        Public Overloads ReadOnly Property Q3BS_CredTra(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q3BS_CredTraColumn), Me.dt760_032.Q3BS_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q4AS group starts here with five columns of its own. A Q3BS property and a Q4AS
        ''' property with the same suffix never share a cell, because each names a different column
        ''' property on dt760_032.
        ''' </summary>
        Public Overloads Property Q4AS_Deb() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4AS_DebColumn), Me.dt760_032.Q4AS_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' This write touches only the Q4AS_Deb cell. Setting it to 0 stores 0; no other
                ' column in the row is recalculated here.
                Me.SetField(Of Int64)(Me(Me.dt760_032.Q4AS_DebColumn), value, Me.dt760_032.Q4AS_DebColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q4AS_Deb(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4AS_DebColumn), Me.dt760_032.Q4AS_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q4AS_Rimb has the same shape as Q3BS_Rimb, bound to the Q4AS Rimb column.
        ''' </summary>
        Public Overloads Property Q4AS_Rimb() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4AS_RimbColumn), Me.dt760_032.Q4AS_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_032.Q4AS_RimbColumn), value, Me.dt760_032.Q4AS_RimbColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q4AS_Rimb(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4AS_RimbColumn), Me.dt760_032.Q4AS_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the Comp column of the Q4AS group. Its plain getter equals Q4AS_Comp(False),
        ''' since both forward the same cell and name.
        ''' </summary>
        Public Overloads Property Q4AS_Comp() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4AS_CompColumn), Me.dt760_032.Q4AS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_032.Q4AS_CompColumn), value, Me.dt760_032.Q4AS_CompColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Only the caller's flag reaches GetFieldlong. Q4AS_Comp(True) reads the same cell as the
        ''' plain getter.
        ''' </summary>
        Public Overloads ReadOnly Property Q4AS_Comp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4AS_CompColumn), Me.dt760_032.Q4AS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the Ecc column of the Q4AS group, read and written through Q4AS_EccColumn alone.
        ''' </summary>
        Public Overloads Property Q4AS_Ecc() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4AS_EccColumn), Me.dt760_032.Q4AS_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_032.Q4AS_EccColumn), value, Me.dt760_032.Q4AS_EccColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q4AS_Ecc(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4AS_EccColumn), Me.dt760_032.Q4AS_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CredTra closes the Q4AS group. Its getter and setter both name Q4AS_CredTraColumn, so
        ''' reads and writes address the same cell.
        ''' </summary>
        Public Overloads Property Q4AS_CredTra() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4AS_CredTraColumn), Me.dt760_032.Q4AS_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_032.Q4AS_CredTraColumn), value, Me.dt760_032.Q4AS_CredTraColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q4AS_CredTra(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4AS_CredTraColumn), Me.dt760_032.Q4AS_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q4BS group starts here, mirroring Q4AS suffix by suffix but bound to separate
        ''' columns. For example, setting Q4BS_Deb leaves Q4AS_Deb unchanged.
        ''' </summary>
        Public Overloads Property Q4BS_Deb() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4BS_DebColumn), Me.dt760_032.Q4BS_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The value goes to SetField unchanged as an Int64. Negative values are passed
                ' through as they are, since nothing at this level filters them.
                Me.SetField(Of Int64)(Me(Me.dt760_032.Q4BS_DebColumn), value, Me.dt760_032.Q4BS_DebColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q4BS_Deb(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4BS_DebColumn), Me.dt760_032.Q4BS_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the Rimb column of the Q4BS group, with the usual pair of a read-write property
        ''' and a flagged read-only overload.
        ''' </summary>
        Public Overloads Property Q4BS_Rimb() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4BS_RimbColumn), Me.dt760_032.Q4BS_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_032.Q4BS_RimbColumn), value, Me.dt760_032.Q4BS_RimbColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q4BS_Rimb(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4BS_RimbColumn), Me.dt760_032.Q4BS_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the Comp column of the Q4BS group. The plain getter always reads with the flag
        ''' set to False.
        ''' </summary>
        Public Overloads Property Q4BS_Comp() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4BS_CompColumn), Me.dt760_032.Q4BS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_032.Q4BS_CompColumn), value, Me.dt760_032.Q4BS_CompColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q4BS_Comp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4BS_CompColumn), Me.dt760_032.Q4BS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the Ecc column of the Q4BS group, bound to Q4BS_EccColumn for both reading and
        ''' writing.
        ''' </summary>
        Public Overloads Property Q4BS_Ecc() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4BS_EccColumn), Me.dt760_032.Q4BS_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_032.Q4BS_EccColumn), value, Me.dt760_032.Q4BS_EccColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q4BS_Ecc(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4BS_EccColumn), Me.dt760_032.Q4BS_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CredTra closes the Q4BS group, the last group that carries all five suffixes.
        ''' </summary>
        Public Overloads Property Q4BS_CredTra() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4BS_CredTraColumn), Me.dt760_032.Q4BS_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_032.Q4BS_CredTraColumn), value, Me.dt760_032.Q4BS_CredTraColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q4BS_CredTra(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4BS_CredTraColumn), Me.dt760_032.Q4BS_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q5S group has only Deb, Rimb and Comp, and this row has no Q5S_Ecc or Q5S_CredTra
        ''' property. Code that walks the five suffixes for every group must stop at Comp for Q5S.
        ''' </summary>
        Public Overloads Property Q5S_Deb() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q5S_DebColumn), Me.dt760_032.Q5S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_032.Q5S_DebColumn), value, Me.dt760_032.Q5S_DebColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q5S_Deb(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q5S_DebColumn), Me.dt760_032.Q5S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the Rimb column of the Q5S group. Reading and writing it does not affect any
        ''' Q3BS or Q4 Rimb value.
        ''' </summary>
        Public Overloads Property Q5S_Rimb() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q5S_RimbColumn), Me.dt760_032.Q5S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_032.Q5S_RimbColumn), value, Me.dt760_032.Q5S_RimbColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q5S_Rimb(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q5S_RimbColumn), Me.dt760_032.Q5S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q5S_Comp is the last column exposed by the row. Its plain getter matches
        ''' Q5S_Comp(False).
        ''' </summary>
        Public Overloads Property Q5S_Comp() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q5S_CompColumn), Me.dt760_032.Q5S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_032.Q5S_CompColumn), value, Me.dt760_032.Q5S_CompColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q5S_Comp(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the final member of the row. With this overload, the row exposes 36
                ' properties, two for each of its 18 columns.
                Return Me.GetFieldlong(Me(Me.dt760_032.Q5S_CompColumn), Me.dt760_032.Q5S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property


#End Region

    End Class


End Class
