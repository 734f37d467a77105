' Adds typed Long accessors for the BIII2 columns of the dtBIL_005 table to the _BIL_005Row row
' class of the partial dsTraBIL_Dichiarazione dataset. Each read hands GetFieldlong three things:
' the row's current cell for the column, the column's name and a Boolean flag. Each write hands
' SetField(Of Long) the cell, the new value and the same name. Most columns get a read/write
' property that fixes the flag to False, plus a read-only overload of the same name that lets the
' caller choose the flag. The class holds no state of its own, so every value lives in the
' underlying row.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_005Row
        Inherits DataRowBase

        ''' <summary>
        ''' BIII2bEntroColumn is named in the getter, the setter and the overload below. If the
        ''' column is renamed or replaced, all three must change together, or reads and writes will
        ''' reach different cells.
        ''' </summary>
        Public Property BIII2bEntro() As Long
            Get
                ' Because False is passed here, reading the plain property gives the same result
                ' as BIII2bEntro(False). Only the overload can pass True.
                Return GetFieldlong(Me(dtBIL_005.BIII2bEntroColumn), dtBIL_005.BIII2bEntroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Assignments go through SetField(Of Long) rather than straight into the row
                ' indexer, so whatever SetField does with the column name applies to every write
                ' of this property.
                SetField(Of Long)(Me(dtBIL_005.BIII2bEntroColumn), value, dtBIL_005.BIII2bEntroColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB chooses between the two forms by argument count. row.BIII2bEntro(True) lands here and
        ''' forwards True to GetFieldlong, while row.BIII2bEntro with no argument uses the property
        ''' above. This form is read-only, so values can be set only through the parameterless one.
        ''' </summary>
        Public ReadOnly Property BIII2bEntro(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2bEntroColumn), dtBIL_005.BIII2bEntroColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Follows the same pattern as BIII2bEntro but is bound to BIII2bOltreColumn. An edit
        ''' copied from the Entro block that leaves the Entro column reference in place would
        ''' compile and quietly read the wrong cell.
        ''' </summary>
        Public Property BIII2bOltre() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2bOltreColumn), dtBIL_005.BIII2bOltreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dtBIL_005.BIII2bOltreColumn), value, dtBIL_005.BIII2bOltreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passes the caller's flag through unchanged. With False it returns the same value as the
        ''' plain BIII2bOltre property.
        ''' </summary>
        Public ReadOnly Property BIII2bOltre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2bOltreColumn), dtBIL_005.BIII2bOltreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BIII2bOltre5 is the last of the b group's three columns. Each of the three has both a
        ''' read/write form and a read-only form that takes the flag.
        ''' </summary>
        Public Property BIII2bOltre5() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2bOltre5Column), dtBIL_005.BIII2bOltre5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dtBIL_005.BIII2bOltre5Column), value, dtBIL_005.BIII2bOltre5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is the only way to read BIII2bOltre5 with a flag other than False.
        ''' </summary>
        Public ReadOnly Property BIII2bOltre5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2bOltre5Column), dtBIL_005.BIII2bOltre5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The letter c group begins here with bridator base amount and Var column before the
        ''' due-date split, unlike the letter b group above, which has only the due-date
        ''' columns.
        ''' </summary>
        Public Property BIII2c() As Long
            Get
                ' The c-group reads use the same call shape as the b group, with only the column
                ' object changed. Passing the cell and the column's name together keeps them
                ' describing the same column.
                Return GetFieldlong(Me(dtBIL_005.BIII2cColumn), dtBIL_005.BIII2cColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dtBIL_005.BIII2cColumn), value, dtBIL_005.BIII2cColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BIII2c(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2cColumn), dtBIL_005.BIII2cColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BIII2cVar holds a Long like every other column here. Its getter, setter and overload
        ''' each reference BIII2cVarColumn, which must stay distinct from BIII2cColumn.
        ''' </summary>
        Public Property BIII2cVar() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2cVarColumn), dtBIL_005.BIII2cVarColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dtBIL_005.BIII2cVarColumn), value, dtBIL_005.BIII2cVarColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BIII2cVar(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2cVarColumn), dtBIL_005.BIII2cVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The getter and setter must name the same column object. If they differ, a value written
        ''' through BIII2cEntro would not be the value read back.
        ''' </summary>
        Public Property BIII2cEntro() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2cEntroColumn), dtBIL_005.BIII2cEntroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dtBIL_005.BIII2cEntroColumn), value, dtBIL_005.BIII2cEntroColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' For example, row.BIII2cEntro(True) calls GetFieldlong with BIII2cEntroColumn's cell, its
        ''' name and True.
        ''' </summary>
        Public ReadOnly Property BIII2cEntro(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2cEntroColumn), dtBIL_005.BIII2cEntroColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern, bound to BIII2cOltreColumn.
        ''' </summary>
        Public Property BIII2cOltre() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2cOltreColumn), dtBIL_005.BIII2cOltreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dtBIL_005.BIII2cOltreColumn), value, dtBIL_005.BIII2cOltreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BIII2cOltre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2cOltreColumn), dtBIL_005.BIII2cOltreColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BIII2cOltre5 is the last column of the c group. The d group that follows repeats the c
        ''' group's layout.
        ''' </summary>
        Public Property BIII2cOltre5() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2cOltre5Column), dtBIL_005.BIII2cOltre5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dtBIL_005.BIII2cOltre5Column), value, dtBIL_005.BIII2cOltre5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BIII2cOltre5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2cOltre5Column), dtBIL_005.BIII2cOltre5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The d group lists a base amount, a Var column, then Entro, Oltre and Oltre5. Each has a
        ''' read/write property and a read-only overload that takes the flag.
        ''' </summary>
        Public Property BIII2d() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2dColumn), dtBIL_005.BIII2dColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dtBIL_005.BIII2dColumn), value, dtBIL_005.BIII2dColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BIII2d(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2dColumn), dtBIL_005.BIII2dColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BIII2dVar reads and writes BIII2dVarColumn. Keep it apart from BIII2cVarColumn when
        ''' copying blocks between groups.
        ''' </summary>
        Public Property BIII2dVar() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2dVarColumn), dtBIL_005.BIII2dVarColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dtBIL_005.BIII2dVarColumn), value, dtBIL_005.BIII2dVarColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BIII2dVar(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2dVarColumn), dtBIL_005.BIII2dVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Entro column of the d group follows the same getter/setter pairing as the groups
        ''' before it.
        ''' </summary>
        Public Property BIII2dEntro() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2dEntroColumn), dtBIL_005.BIII2dEntroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dtBIL_005.BIII2dEntroColumn), value, dtBIL_005.BIII2dEntroColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BIII2dEntro(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2dEntroColumn), dtBIL_005.BIII2dEntroColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Bound to BIII2dOltreColumn in all three accessors.
        ''' </summary>
        Public Property BIII2dOltre() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2dOltreColumn), dtBIL_005.BIII2dOltreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dtBIL_005.BIII2dOltreColumn), value, dtBIL_005.BIII2dOltreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BIII2dOltre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2dOltreColumn), dtBIL_005.BIII2dOltreColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Bound to BIII2dOltre5Column in all three accessors.
        ''' </summary>
        Public Property BIII2dOltre5() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2dOltre5Column), dtBIL_005.BIII2dOltre5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dtBIL_005.BIII2dOltre5Column), value, dtBIL_005.BIII2dOltre5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BIII2dOltre5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2dOltre5Column), dtBIL_005.BIII2dOltre5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BIII2dbis uses its own column objects, separate from BIII2d. These accessors must not be
        ''' pointed at the BIII2d columns, even though the names share a prefix.
        ''' </summary>
        Public Property BIII2dbis() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2dbisColumn), dtBIL_005.BIII2dbisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dtBIL_005.BIII2dbisColumn), value, dtBIL_005.BIII2dbisColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BIII2dbis(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2dbisColumn), dtBIL_005.BIII2dbisColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BIII2dbisVar keeps the same Var position in the dbis group that BIII2cVar and BIII2dVar
        ''' hold in theirs.
        ''' </summary>
        Public Property BIII2dbisVar() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2dbisVarColumn), dtBIL_005.BIII2dbisVarColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dtBIL_005.BIII2dbisVarColumn), value, dtBIL_005.BIII2dbisVarColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BIII2dbisVar(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2dbisVarColumn), dtBIL_005.BIII2dbisVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reads pass False and writes go through SetField(Of Long), as for every other read/write
        ''' property here.
        ''' </summary>
        Public Property BIII2dbisEntro() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2dbisEntroColumn), dtBIL_005.BIII2dbisEntroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dtBIL_005.BIII2dbisEntroColumn), value, dtBIL_005.BIII2dbisEntroColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards the caller's flag for BIII2dbisEntroColumn.
        ''' </summary>
        Public ReadOnly Property BIII2dbisEntro(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2dbisEntroColumn), dtBIL_005.BIII2dbisEntroColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter always passes False as the flag. Any caller that needs a different flag for
        ''' BIII2dbisOltre has no overload here to pass it through.
        ''' </summary>
        Public Property BIII2dbisOltre() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII2dbisOltreColumn), dtBIL_005.BIII2dbisOltreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' A new column follows the same pattern: a getter passing False, a setter through
                ' SetField(Of Long), and a read-only overload forwarding the flag, all naming one
                ' column object.
                SetField(Of Long)(Me(dtBIL_005.BIII2dbisOltreColumn), value, dtBIL_005.BIII2dbisOltreColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
