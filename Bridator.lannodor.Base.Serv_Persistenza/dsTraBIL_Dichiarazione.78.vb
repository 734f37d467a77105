' Gives typed Int64 access to the columns of one BIL_006 row inside the dsTraBIL_Dichiarazione
' data set. Every column is exposed as a pair. One is a read/write property whose getter calls
' GetFieldlong with False and whose setter hands the cell's current value, the new value and the
' column name to SetField. The other is a read-only overload taking a Boolean, which forwards that
' Boolean to GetFieldlong instead. Both halves find their column through dtBIL_006, so the value
' and the name sent to the DataRowBase helpers always come from one column object. No property
' keeps state of its own, and each read or write goes through those helpers to the DataRow cell.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_006Row
        Inherits DataRowBase

        ''' <summary>
        ''' Getter and setter go through the DataRowBase helpers rather than a typed cast, so any
        ''' conversion of the stored object to Int64 happens inside GetFieldlong. The plain form
        ''' always passes False, and only AVI1Decre(True) asks GetFieldlong for the other behaviour.
        ''' </summary>
        Public Property AVI1Decre() As Int64
            Get
                ' The value and bridator column name both come from AVI1DecreColumn. When copying this
                ' pattern for a new field, change both references, or the value of one column is
                ' passed along with the name of another.
                Return GetFieldlong(Me(Me.dtBIL_006.AVI1DecreColumn), Me.dtBIL_006.AVI1DecreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' SetField gets the current cell value as its first argument, ahead of the new
                ' value. The name travels separately because that first argument is only a value
                ' and carries no link back to its column.
                Me.SetField(Me(Me.dtBIL_006.AVI1DecreColumn), Value, Me.dtBIL_006.AVI1DecreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload shares bridator name with the property above. VB picks it when one
        ''' Boolean argument is given, so AVI1Decre and AVI1Decre(True) read the same column and
        ''' differ only in the flag passed to GetFieldlong. It has no setter, so writes always go
        ''' through the parameterless form.
        ''' </summary>
        Public ReadOnly Property AVI1Decre(ByVal bolNegative As Boolean) As Int64
            Get
                ' bolNegative is passed through unchanged, so AVI1Decre(False) returns exactly
                ' what the parameterless AVI1Decre returns.
                Return GetFieldlong(Me(Me.dtBIL_006.AVI1DecreColumn), Me.dtBIL_006.AVI1DecreColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AVI1Ricla uses the same pair layout as AVI1Decre, and these two are the only AVI1
        ''' columns with properties in this class.
        ''' </summary>
        Public Property AVI1Ricla() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.AVI1RiclaColumn), Me.dtBIL_006.AVI1RiclaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dtBIL_006.AVI1RiclaColumn), Value, Me.dtBIL_006.AVI1RiclaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AVI1Ricla(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.AVI1RiclaColumn), Me.dtBIL_006.AVI1RiclaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The AVI2 and AVI3 groups carry the same seven columns in the same order: total, Q_
        ''' amount, Attr, AltreDest, Incre, Decre and Ricla. Nothing here checks one amount against
        ''' another, so any relation between a total and bridator breakdown is left to callers. A new
        ''' column needs both properties of the pair here and a matching column on
        ''' _BIL_006DataTable.
        ''' </summary>
        Public Property AVI2() As Int64
            Get
                ' Because the name is read from ColumnName at run time, renaming the underlying
                ' DataColumn needs no edit here. Only renaming the AVI2Column member on the table
                ' class would.
                Return GetFieldlong(Me(Me.dtBIL_006.AVI2Column), Me.dtBIL_006.AVI2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Writing the total leaves the six AVI2 breakdown columns untouched, and writing
                ' any of them leaves AVI2 as it was, so each one has to be assigned explicitly.
                Me.SetField(Me(Me.dtBIL_006.AVI2Column), Value, Me.dtBIL_006.AVI2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AVI2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.AVI2Column), Me.dtBIL_006.AVI2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Q_ amount is stored and read on bridator own, like the other columns; no property derives
        ''' it from AVI2 or the reverse.
        ''' </summary>
        Public Property Q_AVI2() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.Q_AVI2Column), Me.dtBIL_006.Q_AVI2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Each setter is its own SetField call, so updating AVI2 and Q_AVI2 together takes
                ' two assignments, and nothing here groups them into one edit.
                Me.SetField(Me(Me.dtBIL_006.Q_AVI2Column), Value, Me.dtBIL_006.Q_AVI2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_AVI2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.Q_AVI2Column), Me.dtBIL_006.Q_AVI2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' For example, row.AVI2Attr = 1200 becomes SetField(current cell value, 1200,
        ''' AVI2AttrColumn.ColumnName). A later row.AVI2Attr(True) reads that same cell but passes
        ''' True to GetFieldlong.
        ''' </summary>
        Public Property AVI2Attr() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.AVI2AttrColumn), Me.dtBIL_006.AVI2AttrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dtBIL_006.AVI2AttrColumn), Value, Me.dtBIL_006.AVI2AttrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AVI2Attr(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.AVI2AttrColumn), Me.dtBIL_006.AVI2AttrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AVI2AltreDest() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.AVI2AltreDestColumn), Me.dtBIL_006.AVI2AltreDestColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dtBIL_006.AVI2AltreDestColumn), Value, Me.dtBIL_006.AVI2AltreDestColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB binds AVI2AltreDest with no argument to the read/write form and with one argument to
        ''' this form. Under Option Strict Off a non-Boolean argument such as 1 still binds here and
        ''' is converted to True.
        ''' </summary>
        Public ReadOnly Property AVI2AltreDest(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.AVI2AltreDestColumn), Me.dtBIL_006.AVI2AltreDestColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Incre and Decre are separate columns, and the setter stores Value exactly as given. A
        ''' decrease is therefore whatever number the caller assigns to the Decre property, with no
        ''' sign change applied here.
        ''' </summary>
        Public Property AVI2Incre() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.AVI2IncreColumn), Me.dtBIL_006.AVI2IncreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dtBIL_006.AVI2IncreColumn), Value, Me.dtBIL_006.AVI2IncreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AVI2Incre(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.AVI2IncreColumn), Me.dtBIL_006.AVI2IncreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AVI2Decre() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.AVI2DecreColumn), Me.dtBIL_006.AVI2DecreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' The Decre setter passes Value unchanged, just like the Incre setter, so the sign
                ' of a stored decrease is set only by the caller.
                Me.SetField(Me(Me.dtBIL_006.AVI2DecreColumn), Value, Me.dtBIL_006.AVI2DecreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AVI2Decre(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.AVI2DecreColumn), Me.dtBIL_006.AVI2DecreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AVI2Ricla() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.AVI2RiclaColumn), Me.dtBIL_006.AVI2RiclaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dtBIL_006.AVI2RiclaColumn), Value, Me.dtBIL_006.AVI2RiclaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Only the getter path accepts the flag. No setter takes bolNegative, so whatever
        ''' GetFieldlong does with True affects reading alone.
        ''' </summary>
        Public ReadOnly Property AVI2Ricla(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.AVI2RiclaColumn), Me.dtBIL_006.AVI2RiclaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The AVI3 properties mirror AVI2's line for line and differ only in the column member
        ''' they use. Any change to the pattern has to be repeated in both groups to keep them
        ''' alike.
        ''' </summary>
        Public Property AVI3() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.AVI3Column), Me.dtBIL_006.AVI3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dtBIL_006.AVI3Column), Value, Me.dtBIL_006.AVI3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AVI3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.AVI3Column), Me.dtBIL_006.AVI3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q_AVI3() As Int64
            Get
                ' Q_AVI3 reads its own column, so it is independent of AVI3 just as Q_AVI2 is
                ' independent of AVI2.
                Return GetFieldlong(Me(Me.dtBIL_006.Q_AVI3Column), Me.dtBIL_006.Q_AVI3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dtBIL_006.Q_AVI3Column), Value, Me.dtBIL_006.Q_AVI3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_AVI3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.Q_AVI3Column), Me.dtBIL_006.Q_AVI3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AVI3Attr() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.AVI3AttrColumn), Me.dtBIL_006.AVI3AttrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Each setter reads the current cell through the row indexer before calling
                ' SetField. That read uses the row's current version of the cell.
                Me.SetField(Me(Me.dtBIL_006.AVI3AttrColumn), Value, Me.dtBIL_006.AVI3AttrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AVI3Attr(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.AVI3AttrColumn), Me.dtBIL_006.AVI3AttrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AVI3AltreDest() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.AVI3AltreDestColumn), Me.dtBIL_006.AVI3AltreDestColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' The setter sends the column name from AVI3AltreDestColumn, the same member that
                ' supplies the cell value. Copying this pair for a new column means changing both
                ' references together.
                Me.SetField(Me(Me.dtBIL_006.AVI3AltreDestColumn), Value, Me.dtBIL_006.AVI3AltreDestColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AVI3AltreDest(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.AVI3AltreDestColumn), Me.dtBIL_006.AVI3AltreDestColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AVI3Incre() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.AVI3IncreColumn), Me.dtBIL_006.AVI3IncreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dtBIL_006.AVI3IncreColumn), Value, Me.dtBIL_006.AVI3IncreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AVI3Incre(ByVal bolNegative As Boolean) As Int64
            Get
                ' This overload has the same single Boolean signature as every other one in the
                ' class. Callers choose the column only by property name, never by argument.
                Return GetFieldlong(Me(Me.dtBIL_006.AVI3IncreColumn), Me.dtBIL_006.AVI3IncreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AVI3Decre() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.AVI3DecreColumn), Me.dtBIL_006.AVI3DecreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dtBIL_006.AVI3DecreColumn), Value, Me.dtBIL_006.AVI3DecreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AVI3Decre(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.AVI3DecreColumn), Me.dtBIL_006.AVI3DecreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AVI3Ricla() As Int64
            Get
                ' The last AVI3 column follows the same rules as AVI2Ricla: the plain getter
                ' passes False, and a write stores the value as given.
                Return GetFieldlong(Me(Me.dtBIL_006.AVI3RiclaColumn), Me.dtBIL_006.AVI3RiclaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dtBIL_006.AVI3RiclaColumn), Value, Me.dtBIL_006.AVI3RiclaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AVI3Ricla(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.AVI3RiclaColumn), Me.dtBIL_006.AVI3RiclaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AVI4 is the last pair in this class and has only the total. None of the Q_, Attr,
        ''' AltreDest, Incre, Decre or Ricla columns that AVI2 and AVI3 carry appear for it.
        ''' </summary>
        Public Property AVI4() As Int64
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.AVI4Column), Me.dtBIL_006.AVI4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Option Strict Off lets the Return statements in this class convert whatever
                ' GetFieldlong yields into Int64 without an explicit cast. A value that does not
                ' fit raises an overflow at run time rather than being truncated.
                Me.SetField(Me(Me.dtBIL_006.AVI4Column), Value, Me.dtBIL_006.AVI4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AVI4(ByVal bolNegative As Boolean) As Int64
            Get
                ' As in every overload here, the caller's flag goes straight to GetFieldlong, and
                ' that flag is the only difference between AVI4(True) and AVI4.
                Return GetFieldlong(Me(Me.dtBIL_006.AVI4Column), Me.dtBIL_006.AVI4Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
