' Gives the typed row of the ds760_355 dataset typed access to a run of numbered code and value
' columns and to three total columns. Each accessor gets its column from the row's dt760_355 table
' and indexes the row with that column to fetch the raw cell. It then hands the cell and the
' column name to the base-row helpers GetFieldlong, GetFieldString or SetField. No field of its
' own holds a value, so every read and write goes through those helpers to the row. Long columns
' get a read/write property and a read-only overload whose Boolean becomes the helper's third
' argument, while String columns get only the read/write form. No accessor reads or updates any
' column besides its own, so totals and the values they cover agree only if callers keep them in
' step.
Partial Public Class ds760_355
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_355Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Parameterless form for the value-75 column. Visual Basic picks it for plain reads and
        ''' for every assignment, because the Boolean overload further down is read-only.
        ''' </summary>
        Public Property F55_VarDimVal75() As Long
            Get
                ' Me(column) uses the row's DataColumn indexer to fetch the raw cell object, and
                ' GetFieldlong turns it into a Long with the flag fixed at False. This read
                ' therefore returns the same figure as F55_VarDimVal75(False).
                Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal75Column), dt760_355.F55_VarDimVal75Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the cell's current content first, then the new Long, then the
                ' column name. Me.dt760_355 and the unqualified dt760_355 used elsewhere name the
                ' same table member.
                Me.SetField(Me(Me.dt760_355.F55_VarDimVal75Column), value, Me.dt760_355.F55_VarDimVal75Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only a getter is offered. Callers pass True when they need the figure with bridator sign
        ''' reversed, for example a stored 1200 read back as -1200. Writing always goes through the
        ''' argument-free property.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal75(ByVal bolNegative As Boolean) As Long
            Get
                ' Both branches make the same call and differ only in the literal passed as the
                ' third argument, so the result is whatever GetFieldlong returns for bolNegative.
                ' If the column or the helper changes, edit both branches together.
                If bolNegative Then
                    Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal75Column), dt760_355.F55_VarDimVal75Column.ColumnName, True)
                Else
                    ' Trace: F55_VarDimVal75(False) lands here and makes exactly the call the
                    ' parameterless getter makes, so both reads give the same number for the same
                    ' row.
                    Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal75Column), dt760_355.F55_VarDimVal75Column.ColumnName, False)
                End If
            End Get
        End Property

        ''' <summary>
        ''' Code column that matches F55_VarDimVal76 by number. String columns have no Boolean
        ''' overload, and GetFieldString takes only the cell and the column name.
        ''' </summary>
        Public Property F55_VarDimCod76() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod76Column), dt760_355.F55_VarDimCod76Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The code goes through the same SetField used for the Long columns, so how
                ' Nothing is stored is decided there and not in this setter.
                Me.SetField(Me(Me.dt760_355.F55_VarDimCod76Column), value, Me.dt760_355.F55_VarDimCod76Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value column for code 76. Like every Long column in this class, it has this read/write
        ''' form and a read-only overload that takes the flag.
        ''' </summary>
        Public Property F55_VarDimVal76() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal76Column), dt760_355.F55_VarDimVal76Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F55_VarDimVal76Column), value, Me.dt760_355.F55_VarDimVal76Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' F55_VarDimVal76(True) resolves to this overload. An assignment through it does not
        ''' compile, so writes must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal76(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag changes only the third argument to GetFieldlong, and neither branch
                ' writes the cell, so reading with True leaves the row unchanged.
                If bolNegative Then
                    Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal76Column), dt760_355.F55_VarDimVal76Column.ColumnName, True)
                Else
                    Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal76Column), dt760_355.F55_VarDimVal76Column.ColumnName, False)
                End If
            End Get
        End Property

        ''' <summary>
        ''' Code 77 follows the same pattern. The column objects are fetched from dt760_355 on each
        ''' access, so renaming a column property on that table breaks these lines at compile time.
        ''' </summary>
        Public Property F55_VarDimCod77() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod77Column), dt760_355.F55_VarDimCod77Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F55_VarDimCod77Column), value, Me.dt760_355.F55_VarDimCod77Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Writing this value leaves F55_AltreVarDimTOT, F56_VarDimTOT and F57_SommaAlg as they
        ''' were, because none of them is recomputed here.
        ''' </summary>
        Public Property F55_VarDimVal77() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal77Column), dt760_355.F55_VarDimVal77Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F55_VarDimVal77Column), value, Me.dt760_355.F55_VarDimVal77Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload for value 77. The branch on the flag works the same way as for every
        ''' other Long column.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal77(ByVal bolNegative As Boolean) As Long
            Get
                If bolNegative Then
                    Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal77Column), dt760_355.F55_VarDimVal77Column.ColumnName, True)
                Else
                    Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal77Column), dt760_355.F55_VarDimVal77Column.ColumnName, False)
                End If
            End Get
        End Property

        ''' <summary>
        ''' Code 78 is read as a String with no conversion flag, unlike its value column.
        ''' </summary>
        Public Property F55_VarDimCod78() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod78Column), dt760_355.F55_VarDimCod78Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F55_VarDimCod78Column), value, Me.dt760_355.F55_VarDimCod78Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value 78 uses the standard pair: the getter passes False, and the setter forwards the
        ''' Long together with the column name.
        ''' </summary>
        Public Property F55_VarDimVal78() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal78Column), dt760_355.F55_VarDimVal78Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F55_VarDimVal78Column), value, Me.dt760_355.F55_VarDimVal78Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Requesting F55_VarDimVal78(False) runs the Else branch, which is the same call as the
        ''' parameterless getter.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal78(ByVal bolNegative As Boolean) As Long
            Get
                If bolNegative Then
                    Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal78Column), dt760_355.F55_VarDimVal78Column.ColumnName, True)
                Else
                    Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal78Column), dt760_355.F55_VarDimVal78Column.ColumnName, False)
                End If
            End Get
        End Property

        ''' <summary>
        ''' Code 79 is a String column; its setter and getter pass the column name next to the cell,
        ''' just as the Long accessors do.
        ''' </summary>
        Public Property F55_VarDimCod79() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod79Column), dt760_355.F55_VarDimCod79Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F55_VarDimCod79Column), value, Me.dt760_355.F55_VarDimCod79Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value 79 is stored on its own, and nothing ties it to code 79 except the shared number
        ''' in the names.
        ''' </summary>
        Public Property F55_VarDimVal79() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal79Column), dt760_355.F55_VarDimVal79Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F55_VarDimVal79Column), value, Me.dt760_355.F55_VarDimVal79Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same overload shape. Because the read-only form cannot be assigned, the argument-free
        ''' property is the single write path.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal79(ByVal bolNegative As Boolean) As Long
            Get
                If bolNegative Then
                    Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal79Column), dt760_355.F55_VarDimVal79Column.ColumnName, True)
                Else
                    Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal79Column), dt760_355.F55_VarDimVal79Column.ColumnName, False)
                End If
            End Get
        End Property

        ''' <summary>
        ''' Code 80 accessor. Neither the getter nor the setter checks or trims the string before
        ''' passing it on.
        ''' </summary>
        Public Property F55_VarDimCod80() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod80Column), dt760_355.F55_VarDimCod80Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F55_VarDimCod80Column), value, Me.dt760_355.F55_VarDimCod80Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value 80 read and write. The Long goes to SetField unchanged, with no range check in
        ''' this class.
        ''' </summary>
        Public Property F55_VarDimVal80() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal80Column), dt760_355.F55_VarDimVal80Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F55_VarDimVal80Column), value, Me.dt760_355.F55_VarDimVal80Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only value-80 overload. Only the third argument to GetFieldlong depends on
        ''' bolNegative.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal80(ByVal bolNegative As Boolean) As Long
            Get
                If bolNegative Then
                    Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal80Column), dt760_355.F55_VarDimVal80Column.ColumnName, True)
                Else
                    Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal80Column), dt760_355.F55_VarDimVal80Column.ColumnName, False)
                End If
            End Get
        End Property

        ''' <summary>
        ''' Code 81 follows the shared code-column pattern.
        ''' </summary>
        Public Property F55_VarDimCod81() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod81Column), dt760_355.F55_VarDimCod81Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F55_VarDimCod81Column), value, Me.dt760_355.F55_VarDimCod81Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value 81. Setting it does not touch any of the total columns further down.
        ''' </summary>
        Public Property F55_VarDimVal81() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal81Column), dt760_355.F55_VarDimVal81Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F55_VarDimVal81Column), value, Me.dt760_355.F55_VarDimVal81Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read for value 81, with the same two-branch shape as the others.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal81(ByVal bolNegative As Boolean) As Long
            Get
                If bolNegative Then
                    Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal81Column), dt760_355.F55_VarDimVal81Column.ColumnName, True)
                Else
                    Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal81Column), dt760_355.F55_VarDimVal81Column.ColumnName, False)
                End If
            End Get
        End Property

        ''' <summary>
        ''' Code 82 String accessor, the last of the consecutive run.
        ''' </summary>
        Public Property F55_VarDimCod82() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod82Column), dt760_355.F55_VarDimCod82Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F55_VarDimCod82Column), value, Me.dt760_355.F55_VarDimCod82Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value 82 read/write pair, built the same way as values 75 to 81.
        ''' </summary>
        Public Property F55_VarDimVal82() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal82Column), dt760_355.F55_VarDimVal82Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F55_VarDimVal82Column), value, Me.dt760_355.F55_VarDimVal82Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read for value 82.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal82(ByVal bolNegative As Boolean) As Long
            Get
                If bolNegative Then
                    Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal82Column), dt760_355.F55_VarDimVal82Column.ColumnName, True)
                Else
                    Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal82Column), dt760_355.F55_VarDimVal82Column.ColumnName, False)
                End If
            End Get
        End Property

        ''' <summary>
        ''' The numbering jumps from 82 to 85 and then to 99. Accessors exist only for the numbers
        ''' shown, and each name must match a column property on dt760_355.
        ''' </summary>
        Public Property F55_VarDimCod85() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod85Column), dt760_355.F55_VarDimCod85Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F55_VarDimCod85Column), value, Me.dt760_355.F55_VarDimCod85Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value 85 behaves like the other values. Its getter passes False, so F55_VarDimVal85
        ''' equals F55_VarDimVal85(False).
        ''' </summary>
        Public Property F55_VarDimVal85() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal85Column), dt760_355.F55_VarDimVal85Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F55_VarDimVal85Column), value, Me.dt760_355.F55_VarDimVal85Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read for value 85.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal85(ByVal bolNegative As Boolean) As Long
            Get
                If bolNegative Then
                    Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal85Column), dt760_355.F55_VarDimVal85Column.ColumnName, True)
                Else
                    Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal85Column), dt760_355.F55_VarDimVal85Column.ColumnName, False)
                End If
            End Get
        End Property

        ''' <summary>
        ''' Code 99 String column, handled like the other codes.
        ''' </summary>
        Public Property F55_VarDimCod99() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod99Column), dt760_355.F55_VarDimCod99Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F55_VarDimCod99Column), value, Me.dt760_355.F55_VarDimCod99Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value 99 read/write. No accessor here sums values 75 to 99 into a total.
        ''' </summary>
        Public Property F55_VarDimVal99() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal99Column), dt760_355.F55_VarDimVal99Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F55_VarDimVal99Column), value, Me.dt760_355.F55_VarDimVal99Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read for value 99, the last of the numbered values.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal99(ByVal bolNegative As Boolean) As Long
            Get
                If bolNegative Then
                    Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal99Column), dt760_355.F55_VarDimVal99Column.ColumnName, True)
                Else
                    Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal99Column), dt760_355.F55_VarDimVal99Column.ColumnName, False)
                End If
            End Get
        End Property

        ''' <summary>
        ''' This total is stored in bridator own column. Nothing in this class adds up the separate
        ''' values to fill it, so it can disagree with them until the caller writes it.
        ''' </summary>
        Public Property F55_AltreVarDimTOT() As Long
            Get
                ' Read with the flag False, like every parameterless Long getter.
                Return Me.GetFieldlong(Me(Me.dt760_355.F55_AltreVarDimTOTColumn), dt760_355.F55_AltreVarDimTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Stores whatever total the caller supplies. For example, writing 500 here while
                ' the value columns hold other amounts leaves 500 in the cell.
                Me.SetField(Me(Me.dt760_355.F55_AltreVarDimTOTColumn), value, Me.dt760_355.F55_AltreVarDimTOTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read of the total forwards bolNegative the same way as the value columns do.
        ''' </summary>
        Public ReadOnly Property F55_AltreVarDimTOT(ByVal bolNegative As Boolean) As Long
            Get
                If bolNegative Then
                    Return Me.GetFieldlong(Me(Me.dt760_355.F55_AltreVarDimTOTColumn), dt760_355.F55_AltreVarDimTOTColumn.ColumnName, True)
                Else
                    Return Me.GetFieldlong(Me(Me.dt760_355.F55_AltreVarDimTOTColumn), dt760_355.F55_AltreVarDimTOTColumn.ColumnName, False)
                End If
            End Get
        End Property

        ''' <summary>
        ''' Another stored total with no computation behind it. Reading it returns the cell's
        ''' content, not a sum of the F55 columns.
        ''' </summary>
        Public Property F56_VarDimTOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F56_VarDimTOTColumn), dt760_355.F56_VarDimTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing this total updates only its own column; F55_AltreVarDimTOT and
                ' F57_SommaAlg keep their current contents.
                Me.SetField(Me(Me.dt760_355.F56_VarDimTOTColumn), value, Me.dt760_355.F56_VarDimTOTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of F56_VarDimTOT, with the same branch shape as every Long overload.
        ''' </summary>
        Public ReadOnly Property F56_VarDimTOT(ByVal bolNegative As Boolean) As Long
            Get
                If bolNegative Then
                    Return Me.GetFieldlong(Me(Me.dt760_355.F56_VarDimTOTColumn), dt760_355.F56_VarDimTOTColumn.ColumnName, True)
                Else
                    Return Me.GetFieldlong(Me(Me.dt760_355.F56_VarDimTOTColumn), dt760_355.F56_VarDimTOTColumn.ColumnName, False)
                End If
            End Get
        End Property

        ''' <summary>
        ''' The figure is stored, not calculated. The getter reads the cell and the setter writes
        ''' it, with no arithmetic over other columns.
        ''' </summary>
        Public Property F57_SommaAlg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F57_SommaAlgColumn), dt760_355.F57_SommaAlgColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' As with the other totals, the caller must supply the value, because nothing in
                ' this class derives it.
                Me.SetField(Me(Me.dt760_355.F57_SommaAlgColumn), value, Me.dt760_355.F57_SommaAlgColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read for F57_SommaAlg. With False it gives the same result as the parameterless
        ''' getter.
        ''' </summary>
        Public ReadOnly Property F57_SommaAlg(ByVal bolNegative As Boolean) As Long
            Get
                If bolNegative Then
                    Return Me.GetFieldlong(Me(Me.dt760_355.F57_SommaAlgColumn), dt760_355.F57_SommaAlgColumn.ColumnName, True)
                Else
                    Return Me.GetFieldlong(Me(Me.dt760_355.F57_SommaAlgColumn), dt760_355.F57_SommaAlgColumn.ColumnName, False)
                End If
            End Get
        End Property

    End Class

End Class
