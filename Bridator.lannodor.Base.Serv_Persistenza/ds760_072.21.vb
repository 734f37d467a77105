Option Strict Off
Option Explicit On

Partial Public Class ds760_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The plain getter always passes False as the negative flag, so it and the overload below
        ''' can return different values for the same stored amount. Only this property has a setter;
        ''' the overload is read-only.
        ''' </summary>
        Public Property VarDimVal79() As Long
            Get
                ' The indexer Me(column) reads the cell's current content as an Object before the
                ' call, so GetFieldlong gets the raw value rather than the row, plus the column
                ' name as a separate string. Any conversion to Long, including what happens for a
                ' DBNull cell, is left to GetFieldlong.
                Return GetFieldlong(Me(dt760_072.VarDimVal79Column), dt760_072.VarDimVal79Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This setter writes nothing to the row itself. SetField receives the cell's
                ' present content, the new Long and the column name, and whether and how the
                ' stored value changes is up to SetField.
                SetField(Of Long)(Me(dt760_072.VarDimVal79Column), Value, dt760_072.VarDimVal79Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload passes bolNegative through unchanged and reads the same column as the
        ''' property above.
        ''' </summary>
        Public ReadOnly Property VarDimVal79(ByVal bolNegative As Boolean) As Long
            Get
                ' A read written as VarDimVal79(True) binds here by its argument, while a bare
                ' VarDimVal79 binds to the parameterless getter above. Both start from the same
                ' cell, so any difference between the two results comes only from the flag handed
                ' to GetFieldlong.
                Return GetFieldlong(Me(dt760_072.VarDimVal79Column), dt760_072.VarDimVal79Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Codes are read and written as text, in a column separate from the amount columns.
        ''' Setting a code never changes an amount, and setting an amount never changes a code.
        ''' </summary>
        Public Property VarDimCod80() As String
            Get
                ' GetFieldString takes no negative flag, which is why text columns have a single
                ' read-write property and no read-only overload.
                Return GetFieldString(Me(dt760_072.VarDimCod80Column), dt760_072.VarDimCod80Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Value is already typed String, so with Option Strict Off any implicit conversion
                ' of a caller's value happens at the assignment, before SetField is reached.
                SetField(Of String)(Me(dt760_072.VarDimCod80Column), Value, dt760_072.VarDimCod80Column.ColumnName)
            End Set

        End Property
        ''' <summary>
        ''' Nothing in this class links VarDimVal80 to the code in VarDimCod80. Reading or writing
        ''' one never reads the other's cell.
        ''' </summary>
        Public Property VarDimVal80() As Long
            Get
                ' Reading through the DataRow indexer fails for a row that has been deleted, so
                ' this getter throws before GetFieldlong runs in that case.
                Return GetFieldlong(Me(dt760_072.VarDimVal80Column), dt760_072.VarDimVal80Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Me(...) is evaluated before SetField runs, so the first argument is always the
                ' cell's content as it stood before this assignment.
                SetField(Of Long)(Me(dt760_072.VarDimVal80Column), Value, dt760_072.VarDimVal80Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Because this overload is ReadOnly, an assignment such as row.VarDimVal80 = 5 can only
        ''' bind to the parameterless property above.
        ''' </summary>
        Public ReadOnly Property VarDimVal80(ByVal bolNegative As Boolean) As Long
            Get
                ' Example: with the same stored cell, VarDimVal80 hands False to GetFieldlong and
                ' VarDimVal80(True) hands True. Comparing the two reads isolates what GetFieldlong
                ' does with the flag.
                Return GetFieldlong(Me(dt760_072.VarDimVal80Column), dt760_072.VarDimVal80Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Like VarDimCod80, this is stored on bridator own, and writing it leaves every amount column
        ''' as it was.
        ''' </summary>
        Public Property VarDimCod99() As String
            Get
                ' The same path as VarDimCod80 applies: the raw cell content and the column name
                ' go to GetFieldString, and nothing else in the row is consulted.
                Return GetFieldString(Me(dt760_072.VarDimCod99Column), dt760_072.VarDimCod99Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_072.VarDimCod99Column), Value, dt760_072.VarDimCod99Column.ColumnName)
            End Set

        End Property
        ''' <summary>
        ''' The amount columns 79, 80 and 99 share one layout. Each has a read-write property that
        ''' fixes the flag to False and a read-only overload that lets the caller choose it.
        ''' </summary>
        Public Property VarDimVal99() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarDimVal99Column), dt760_072.VarDimVal99Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_072.VarDimVal99Column), Value, dt760_072.VarDimVal99Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal99(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload returns the same cell as VarDimVal99. Only the third argument
                ' differs from the parameterless getter.
                Return GetFieldlong(Me(dt760_072.VarDimVal99Column), dt760_072.VarDimVal99Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AltreVarDimTOT is a stored column, not computed here from the variation amounts. Whoever
        ''' changes those amounts has to set it as well.
        ''' </summary>
        Public Property AltreVarDimTOT() As Long
            Get
                Return GetFieldlong(Me(dt760_072.AltreVarDimTOTColumn), dt760_072.AltreVarDimTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' No check against VarDimVal79, VarDimVal80 or VarDimVal99 is made before
                ' SetField, so an inconsistent total is accepted as given.
                SetField(Of Long)(Me(dt760_072.AltreVarDimTOTColumn), Value, dt760_072.AltreVarDimTOTColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltreVarDimTOT(ByVal bolNegative As Boolean) As Long
            Get
                ' The read-only overload follows the same rule as the other amounts: the column is
                ' fixed, and the flag comes straight from the caller.
                Return GetFieldlong(Me(dt760_072.AltreVarDimTOTColumn), dt760_072.AltreVarDimTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarDimTOT is also stored rather than derived, so it keeps bridator old value when any other
        ''' column in this row changes.
        ''' </summary>
        Public Property VarDimTOT() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarDimTOTColumn), dt760_072.VarDimTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Setting VarDimTOT does not compare it with AltreVarDimTOT or any variation
                ' amount. The value goes to SetField unchecked.
                SetField(Of Long)(Me(dt760_072.VarDimTOTColumn), Value, dt760_072.VarDimTOTColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimTOT(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True here instead of using the plain getter is the only way in this
                ' class to read VarDimTOT with the flag set.
                Return GetFieldlong(Me(dt760_072.VarDimTOTColumn), dt760_072.VarDimTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' SommaAlg is a plain stored amount with no calculation in this class. It is read and
        ''' written like the other amounts.
        ''' </summary>
        Public Property SommaAlg() As Long
            Get
                Return GetFieldlong(Me(dt760_072.SommaAlgColumn), dt760_072.SommaAlgColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_072.SommaAlgColumn), Value, dt760_072.SommaAlgColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like the other overloads, this one has no setter, so writes to SommaAlg always go
        ''' through the parameterless property.
        ''' </summary>
        Public ReadOnly Property SommaAlg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.SommaAlgColumn), dt760_072.SommaAlgColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S100_c2 is declared before S100_c1, but declaration order has no effect. Each property
        ''' addresses its column through a column object rather than by position.
        ''' </summary>
        Public Property S100_c2() As Long
            Get
                Return GetFieldlong(Me(dt760_072.S100_c2Column), dt760_072.S100_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_072.S100_c2Column), Value, dt760_072.S100_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S100_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' Only the flag differs from the getter of S100_c2. Both read the same cell.
                Return GetFieldlong(Me(dt760_072.S100_c2Column), dt760_072.S100_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ReddPartAltro and RedPartAltroMin are separate columns with separate properties, and
        ''' neither property reads the other's cell.
        ''' </summary>
        Public Property ReddPartAltro() As Long
            Get
                Return GetFieldlong(Me(dt760_072.ReddPartAltroColumn), dt760_072.ReddPartAltroColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_072.ReddPartAltroColumn), Value, dt760_072.ReddPartAltroColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddPartAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.ReddPartAltroColumn), dt760_072.ReddPartAltroColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S100_c1() As Long
            Get
                ' The row is read through the S100_c1 column object here. Renaming that column
                ' would not change which cell is read, though the name passed alongside would
                ' follow it.
                Return GetFieldlong(Me(dt760_072.S100_c1Column), dt760_072.S100_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_072.S100_c1Column), Value, dt760_072.S100_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S100_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.S100_c1Column), dt760_072.S100_c1Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RedPartAltroMin() As Long
            Get
                ' Reading RedPartAltroMin compares it with nothing. Any relation to ReddPartAltro
                ' is not enforced in this class.
                Return GetFieldlong(Me(dt760_072.RedPartAltroMinColumn), dt760_072.RedPartAltroMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_072.RedPartAltroMinColumn), Value, dt760_072.RedPartAltroMinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RedPartAltroMin(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.RedPartAltroMinColumn), dt760_072.RedPartAltroMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddPart_c1, ReddPart_c2 and ReddPart_c3 are three independent stored parts, and setting
        ''' one never writes another.
        ''' </summary>
        Public Property ReddPart_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_072.ReddPart_c1Column), dt760_072.ReddPart_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_072.ReddPart_c1Column), Value, dt760_072.ReddPart_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddPart_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload for ReddPart_c1 reads the same cell as the property above and
                ' passes the caller's flag through.
                Return GetFieldlong(Me(dt760_072.ReddPart_c1Column), dt760_072.ReddPart_c1Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property ReddPart_c2() As Long
            Get
                Return GetFieldlong(Me(dt760_072.ReddPart_c2Column), dt760_072.ReddPart_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The second part is written only through this setter. Nothing here copies it into
                ' ReddPart_TOT.
                SetField(Of Long)(Me(dt760_072.ReddPart_c2Column), Value, dt760_072.ReddPart_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddPart_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.ReddPart_c2Column), dt760_072.ReddPart_c2Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property ReddPart_c3() As Long
            Get
                Return GetFieldlong(Me(dt760_072.ReddPart_c3Column), dt760_072.ReddPart_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The third part follows the same rule: SetField gets the old cell content, the
                ' new value and the name of ReddPart_c3 only.
                SetField(Of Long)(Me(dt760_072.ReddPart_c3Column), Value, dt760_072.ReddPart_c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddPart_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.ReddPart_c3Column), dt760_072.ReddPart_c3Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' ReddPart_TOT is not recomputed from ReddPart_c1, ReddPart_c2 and ReddPart_c3. Writing
        ''' one of those parts leaves this total unchanged until it is set directly.
        ''' </summary>
        Public Property ReddPart_TOT() As Long
            Get
                ' Example: if the parts hold 10, 20 and 30 while ReddPart_TOT holds 50, this
                ' getter hands 50 to GetFieldlong with flag False, never 60.
                Return GetFieldlong(Me(dt760_072.ReddPart_TOTColumn), dt760_072.ReddPart_TOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_072.ReddPart_TOTColumn), Value, dt760_072.ReddPart_TOTColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddPart_TOT(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag the caller gives affects only this read of ReddPart_TOT, not the parts.
                Return GetFieldlong(Me(dt760_072.ReddPart_TOTColumn), dt760_072.ReddPart_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' PerdPart_c1 and PerdPart_c2 follow the same two-property layout as the ReddPart parts,
        ''' but there is no third part.
        ''' </summary>
        Public Property PerdPart_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_072.PerdPart_c1Column), dt760_072.PerdPart_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_072.PerdPart_c1Column), Value, dt760_072.PerdPart_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdPart_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.PerdPart_c1Column), dt760_072.PerdPart_c1Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property PerdPart_c2() As Long
            Get
                Return GetFieldlong(Me(dt760_072.PerdPart_c2Column), dt760_072.PerdPart_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing PerdPart_c2 leaves PerdPart_c1 as it was, since each setter names only
                ' its own column.
                SetField(Of Long)(Me(dt760_072.PerdPart_c2Column), Value, dt760_072.PerdPart_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdPart_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.PerdPart_c2Column), dt760_072.PerdPart_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerdPart_TOT is likewise independent of PerdPart_c1 and PerdPart_c2. Updating a part
        ''' does not touch it.
        ''' </summary>
        Public Property PerdPart_TOT() As Long
            Get
                ' Example: with parts of 5 and 7 and a stored PerdPart_TOT of 0, this getter works
                ' from the stored 0, not from 12.
                Return GetFieldlong(Me(dt760_072.PerdPart_TOTColumn), dt760_072.PerdPart_TOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_072.PerdPart_TOTColumn), Value, dt760_072.PerdPart_TOTColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdPart_TOT(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload for the total takes the flag from the caller, just as the part
                ' overloads do.
                Return GetFieldlong(Me(dt760_072.PerdPart_TOTColumn), dt760_072.PerdPart_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PerditeNoComp has no overload that takes bolNegative, so reading it always passes False
        ''' as the negative flag.
        ''' </summary>
        Public Property PerditeNoComp() As Long
            Get
                Return GetFieldlong(Me(dt760_072.PerditeNoCompColumn), dt760_072.PerditeNoCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' PerditeNoComp is written like every other amount in this row class, through
                ' SetField with the cell's current content and its column name.
                SetField(Of Long)(Me(dt760_072.PerditeNoCompColumn), Value, dt760_072.PerditeNoCompColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
