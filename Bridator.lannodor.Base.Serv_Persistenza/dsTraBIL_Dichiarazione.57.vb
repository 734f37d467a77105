' Exposes each column of the dtBIL_005 table as a typed property on the row class _BIL_005Row.
' Every column gets two members: a read/write property and a read-only overload that takes a
' Boolean. Reads go through GetFieldlong, or GetFieldDec for the two Decimal columns, passing the
' cell value, the column name and the Boolean flag. Writes hand the current cell value, the new
' value and the column name to SetField. Every member reads its column and name from dtBIL_005, so
' that table object has to be reachable from the row before any property is touched.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_005Row
        Inherits DataRowBase

        ''' <summary>
        ''' The parameterless getter always passes False as the last argument. Reading CII4Oltre5
        ''' therefore gives the same result as CII4Oltre5(False).
        ''' </summary>
        Public Property CII4Oltre5 As Long
            Get
                ' The column object and bridator name are taken from the same column, so renaming the
                ' column in the table keeps the two in step without touching this line.
                Return GetFieldlong(Me(dtBIL_005.CII4Oltre5Column), dtBIL_005.CII4Oltre5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField gets the current cell, read through the row's default indexer with the
                ' column object, along with the new Long and the column name. Conversion and
                ' storage happen in SetField, not here.
                SetField(Me(dtBIL_005.CII4Oltre5Column), value, dtBIL_005.CII4Oltre5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is ReadOnly, so a line such as row.CII4Oltre5(True) = x will not compile.
        ''' All writes have to go through the parameterless property above. The Boolean is passed to
        ''' GetFieldlong unchanged, and this property does not read it.
        ''' </summary>
        Public ReadOnly Property CII4Oltre5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII4Oltre5Column), dtBIL_005.CII4Oltre5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Visual Basic tells the two CII5 members apart by their parameter list. A bare CII5 binds
        ''' to the read/write property, and CII5(flag) binds to the read-only overload below.
        ''' </summary>
        Public Property CII5 As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5Column), dtBIL_005.CII5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.CII5Column), value, dtBIL_005.CII5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same lookup as the CII5 getter, with the caller's flag in place of False.
        ''' </summary>
        Public ReadOnly Property CII5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5Column), dtBIL_005.CII5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' CII5Var is read and written as Long. Keep the getter, setter and overload on
        ''' GetFieldlong and a Long value so all three agree.
        ''' </summary>
        Public Property CII5Var As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5VarColumn), dtBIL_005.CII5VarColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.CII5VarColumn), value, dtBIL_005.CII5VarColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CII5Var(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5VarColumn), dtBIL_005.CII5VarColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same two-member pattern on the CII5Entro column. If the column object were swapped for
        ''' another in only one member, the getter and setter would silently read and write
        ''' different cells.
        ''' </summary>
        Public Property CII5Entro As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5EntroColumn), dtBIL_005.CII5EntroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.CII5EntroColumn), value, dtBIL_005.CII5EntroColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CII5Entro(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5EntroColumn), dtBIL_005.CII5EntroColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' CII5Oltre and CII5Oltre5 are separate columns. Each member names its own column object
        ''' twice, so check both occurrences when editing.
        ''' </summary>
        Public Property CII5Oltre As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5OltreColumn), dtBIL_005.CII5OltreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.CII5OltreColumn), value, dtBIL_005.CII5OltreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CII5Oltre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5OltreColumn), dtBIL_005.CII5OltreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CII5Oltre5 As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5Oltre5Column), dtBIL_005.CII5Oltre5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.CII5Oltre5Column), value, dtBIL_005.CII5Oltre5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CII5Oltre5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5Oltre5Column), dtBIL_005.CII5Oltre5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The CII5bis group repeats the layout of the CII5 group: the base value, its Var column,
        ''' then the Entro and Oltre columns.
        ''' </summary>
        Public Property CII5bis As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5bisColumn), dtBIL_005.CII5bisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.CII5bisColumn), value, dtBIL_005.CII5bisColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CII5bis(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5bisColumn), dtBIL_005.CII5bisColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CII5bisVar As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5bisVarColumn), dtBIL_005.CII5bisVarColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.CII5bisVarColumn), value, dtBIL_005.CII5bisVarColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CII5bisVar(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5bisVarColumn), dtBIL_005.CII5bisVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the first member in the class that reads through GetFieldDec instead of
        ''' GetFieldlong. The setter also takes a Decimal, so fractional amounts reach SetField
        ''' without being converted to Long first.
        ''' </summary>
        Public Property CII5bisEntroCont As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_005.CII5bisEntroContColumn), dtBIL_005.CII5bisEntroContColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dtBIL_005.CII5bisEntroContColumn), value, dtBIL_005.CII5bisEntroContColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Decimal counterpart of the Boolean overload. It passes the caller's flag to
        ''' GetFieldDec and returns a Decimal.
        ''' </summary>
        Public ReadOnly Property CII5bisEntroCont(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_005.CII5bisEntroContColumn), dtBIL_005.CII5bisEntroContColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is Decimal like CII5bisEntroCont. Keep bridator getter, setter and overload on the same
        ''' type.
        ''' </summary>
        Public Property CII5bisEntroImp As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_005.CII5bisEntroImpColumn), dtBIL_005.CII5bisEntroImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dtBIL_005.CII5bisEntroImpColumn), value, dtBIL_005.CII5bisEntroImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like its read/write property, this overload stays on GetFieldDec.
        ''' </summary>
        Public ReadOnly Property CII5bisEntroImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_005.CII5bisEntroImpColumn), dtBIL_005.CII5bisEntroImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' CII5bisEntro goes back to Long, even though its name starts like the two Decimal columns
        ''' above it. Check each column's type when adding members to this group.
        ''' </summary>
        Public Property CII5bisEntro As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5bisEntroColumn), dtBIL_005.CII5bisEntroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.CII5bisEntroColumn), value, dtBIL_005.CII5bisEntroColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CII5bisEntro(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5bisEntroColumn), dtBIL_005.CII5bisEntroColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long column, read through GetFieldlong with False and written through SetField.
        ''' </summary>
        Public Property CII5bisOltre As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5bisOltreColumn), dtBIL_005.CII5bisOltreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.CII5bisOltreColumn), value, dtBIL_005.CII5bisOltreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CII5bisOltre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5bisOltreColumn), dtBIL_005.CII5bisOltreColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' CII5bisOltre5 follows the same Long pattern as CII5Oltre5 in the CII5 group.
        ''' </summary>
        Public Property CII5bisOltre5 As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5bisOltre5Column), dtBIL_005.CII5bisOltre5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.CII5bisOltre5Column), value, dtBIL_005.CII5bisOltre5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CII5bisOltre5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5bisOltre5Column), dtBIL_005.CII5bisOltre5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' CII5ter starts a third group, with only a base value and a Var column, both Long.
        ''' </summary>
        Public Property CII5ter As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5terColumn), dtBIL_005.CII5terColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.CII5terColumn), value, dtBIL_005.CII5terColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CII5ter(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5terColumn), dtBIL_005.CII5terColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long column. The overload two members below shares its column object and name.
        ''' </summary>
        Public Property CII5terVar As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5terVarColumn), dtBIL_005.CII5terVarColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.CII5terVarColumn), value, dtBIL_005.CII5terVarColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CII5terVar(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5terVarColumn), dtBIL_005.CII5terVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' FILLER01 uses the same typed pattern as every other column in the class, so reads and
        ''' writes go through the same helpers.
        ''' </summary>
        Public Property FILLER01 As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER01Column), dtBIL_005.FILLER01Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.FILLER01Column), value, dtBIL_005.FILLER01Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Boolean overload for FILLER01, passing the flag to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property FILLER01(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER01Column), dtBIL_005.FILLER01Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' FILLER02 mirrors FILLER01 on its own column.
        ''' </summary>
        Public Property FILLER02 As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER02Column), dtBIL_005.FILLER02Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.FILLER02Column), value, dtBIL_005.FILLER02Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the last member of the row class. A new column added to the table needs a
        ''' matching pair here: a read/write property and a ReadOnly Boolean overload on the same
        ''' type.
        ''' </summary>
        Public ReadOnly Property FILLER02(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER02Column), dtBIL_005.FILLER02Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
