' Gives typed Long access to the cells of a row in the BIL_005 table, for the BIII3 and BIII4
' column groups, as one part of a partial row class nested in the partial dataset class. Each
' column gets two accessors that share the same cell. The first is a read/write property with no
' parameters. The second is a read-only overload taking bolNegative. Every read goes through the
' row's GetFieldlong and every write through SetField, and the column objects come from dtBIL_005,
' so no property touches the cell any other way.
Option Explicit On
Option Strict On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_005Row
        Inherits DataRowBase

        ''' <summary>
        ''' Because the getter and setter name only BIII3RivalColumn, writing this value changes no
        ''' other cell of the row, and no other property in this class writes it.
        ''' </summary>
        Public Property BIII3Rival() As Long
            Get
                ' Me(column) reads the cell's current value through the row indexer, and the same
                ' column's name is the second argument; when copying this line for a new column,
                ' both must name the same column, or one cell would be read under another column's
                ' name.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII3RivalColumn), Me.dtBIL_005.BIII3RivalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the cell's current value, then the new Value, then the column
                ' name, the same value-then-name order GetFieldlong uses; with Option Strict On,
                ' callers holding a Double or Decimal must convert to Long explicitly before
                ' assigning.
                Me.SetField(Me(Me.dtBIL_005.BIII3RivalColumn), Value, Me.dtBIL_005.BIII3RivalColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic picks this overload for row.BIII3Rival(True) and the one above for
        ''' row.BIII3Rival, so a flagged form can only be read; all writes go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property BIII3Rival(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is passed through unchanged as GetFieldlong's third argument, so
                ' BIII3Rival(False) makes exactly the call the parameterless getter makes and
                ' returns the same result.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII3RivalColumn), Me.dtBIL_005.BIII3RivalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the same pair as BIII3Rival, bound to BIII3RiclaColumn; a value of 500 written
        ''' here is read back by both BIII3Ricla and BIII3Ricla(False), since both call GetFieldlong
        ''' with False.
        ''' </summary>
        Public Property BIII3Ricla() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII3RiclaColumn), Me.dtBIL_005.BIII3RiclaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII3RiclaColumn), Value, Me.dtBIL_005.BIII3RiclaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The read-only form is the only way to pass True to GetFieldlong for this column.
        ''' </summary>
        Public ReadOnly Property BIII3Ricla(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII3RiclaColumn), Me.dtBIL_005.BIII3RiclaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to BIII3AltreVarColumn; like the other BIII3 parts, it is not added into
        ''' BIII3TotVar by any code here.
        ''' </summary>
        Public Property BIII3AltreVar() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII3AltreVarColumn), Me.dtBIL_005.BIII3AltreVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII3AltreVarColumn), Value, Me.dtBIL_005.BIII3AltreVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same flag pass-through as the other read-only overloads, so the result for a given flag
        ''' depends only on GetFieldlong.
        ''' </summary>
        Public ReadOnly Property BIII3AltreVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII3AltreVarColumn), Me.dtBIL_005.BIII3AltreVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Nothing in this class derives BIII3TotVar from BIII3Rival, BIII3Ricla or BIII3AltreVar.
        ''' The total is stored and read as a column of bridator own, so it matches bridator parts only if
        ''' callers keep it that way.
        ''' </summary>
        Public Property BIII3TotVar() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII3TotVarColumn), Me.dtBIL_005.BIII3TotVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII3TotVarColumn), Value, Me.dtBIL_005.BIII3TotVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reading the total with a flag does not recompute it either; it passes the stored cell to
        ''' GetFieldlong just as the BIII3Rival overload does.
        ''' </summary>
        Public ReadOnly Property BIII3TotVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII3TotVarColumn), Me.dtBIL_005.BIII3TotVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to BIII3CostoColumn; no property here derives it from the variation columns or
        ''' writes them when it changes.
        ''' </summary>
        Public Property BIII3Costo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII3CostoColumn), Me.dtBIL_005.BIII3CostoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII3CostoColumn), Value, Me.dtBIL_005.BIII3CostoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII3Costo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII3CostoColumn), Me.dtBIL_005.BIII3CostoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BIII3RivalTot is a column of bridator own and is not computed from BIII3Rival here. Writing
        ''' one leaves the other unchanged.
        ''' </summary>
        Public Property BIII3RivalTot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII3RivalTotColumn), Me.dtBIL_005.BIII3RivalTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII3RivalTotColumn), Value, Me.dtBIL_005.BIII3RivalTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII3RivalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII3RivalTotColumn), Me.dtBIL_005.BIII3RivalTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BIII3SvalTot has its own column and is written only through this setter; it stays apart
        ''' from BIII4Sval, which is bound to BIII4SvalColumn.
        ''' </summary>
        Public Property BIII3SvalTot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII3SvalTotColumn), Me.dtBIL_005.BIII3SvalTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII3SvalTotColumn), Value, Me.dtBIL_005.BIII3SvalTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag overload mirrors the parameterless getter, with bolNegative replacing the fixed
        ''' False argument.
        ''' </summary>
        Public ReadOnly Property BIII3SvalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII3SvalTotColumn), Me.dtBIL_005.BIII3SvalTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BIII4 and the columns after it belong to the second fixed-asset line. They follow the
        ''' same three-accessor pattern as the BIII3 group, and each cell is read and written on bridator
        ''' own.
        ''' </summary>
        Public Property BIII4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII4Column), Me.dtBIL_005.BIII4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning the same Long here again still calls SetField, so whatever SetField
                ' does on a write happens each time.
                Me.SetField(Me(Me.dtBIL_005.BIII4Column), Value, Me.dtBIL_005.BIII4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII4Column), Me.dtBIL_005.BIII4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q_BIII4 is a separate column from BIII4. Setting one leaves the other unchanged, since
        ''' each accessor names only bridator own column.
        ''' </summary>
        Public Property Q_BIII4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_BIII4Column), Me.dtBIL_005.Q_BIII4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.Q_BIII4Column), Value, Me.dtBIL_005.Q_BIII4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads Q_BIII4Column only; a flagged read of Q_BIII4 never consults BIII4.
        ''' </summary>
        Public ReadOnly Property Q_BIII4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_BIII4Column), Me.dtBIL_005.Q_BIII4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BIII4Incre and BIII4Decre are two separate columns; an increase and a decrease are
        ''' stored apart, and no code here nets one against the other.
        ''' </summary>
        Public Property BIII4Incre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII4IncreColumn), Me.dtBIL_005.BIII4IncreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII4IncreColumn), Value, Me.dtBIL_005.BIII4IncreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII4Incre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII4IncreColumn), Me.dtBIL_005.BIII4IncreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to BIII4DecreColumn; setting 200 here and 300 on BIII4Incre leaves both cells
        ''' holding their own values, with no combined figure written.
        ''' </summary>
        Public Property BIII4Decre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII4DecreColumn), Me.dtBIL_005.BIII4DecreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII4DecreColumn), Value, Me.dtBIL_005.BIII4DecreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII4Decre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII4DecreColumn), Me.dtBIL_005.BIII4DecreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to BIII4SvalColumn, separate from BIII3SvalTot.
        ''' </summary>
        Public Property BIII4Sval() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII4SvalColumn), Me.dtBIL_005.BIII4SvalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII4SvalColumn), Value, Me.dtBIL_005.BIII4SvalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII4Sval(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII4SvalColumn), Me.dtBIL_005.BIII4SvalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From here on, the BIII4 properties repeat the BIII3 names with the 4 prefix, each bound
        ''' to its own BIII4 column, so editing a BIII3 property never alters its BIII4 counterpart.
        ''' </summary>
        Public Property BIII4Rival() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII4RivalColumn), Me.dtBIL_005.BIII4RivalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII4RivalColumn), Value, Me.dtBIL_005.BIII4RivalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII4Rival(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII4RivalColumn), Me.dtBIL_005.BIII4RivalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to BIII4RiclaColumn, with the same getter and setter shape as BIII3Ricla.
        ''' </summary>
        Public Property BIII4Ricla() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII4RiclaColumn), Me.dtBIL_005.BIII4RiclaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII4RiclaColumn), Value, Me.dtBIL_005.BIII4RiclaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII4Ricla(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII4RiclaColumn), Me.dtBIL_005.BIII4RiclaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to BIII4AltreVarColumn; this setter writes no total.
        ''' </summary>
        Public Property BIII4AltreVar() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII4AltreVarColumn), Me.dtBIL_005.BIII4AltreVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII4AltreVarColumn), Value, Me.dtBIL_005.BIII4AltreVarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII4AltreVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII4AltreVarColumn), Me.dtBIL_005.BIII4AltreVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As with BIII3TotVar, this total is a stored column; keeping it equal to the sum of
        ''' BIII4Rival, BIII4Ricla and BIII4AltreVar falls to the callers.
        ''' </summary>
        Public Property BIII4TotVar() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII4TotVarColumn), Me.dtBIL_005.BIII4TotVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII4TotVarColumn), Value, Me.dtBIL_005.BIII4TotVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passes bolNegative through unchanged, as the other overloads do.
        ''' </summary>
        Public ReadOnly Property BIII4TotVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII4TotVarColumn), Me.dtBIL_005.BIII4TotVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to BIII4CostoColumn and set only here.
        ''' </summary>
        Public Property BIII4Costo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII4CostoColumn), Me.dtBIL_005.BIII4CostoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII4CostoColumn), Value, Me.dtBIL_005.BIII4CostoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last accessor of the row class; a new column added to this class needs both the
        ''' read/write property and this read-only flag overload to match the pattern above.
        ''' </summary>
        Public ReadOnly Property BIII4Costo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII4CostoColumn), Me.dtBIL_005.BIII4CostoColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
