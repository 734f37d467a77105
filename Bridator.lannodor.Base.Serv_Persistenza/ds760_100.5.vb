' Exposes the cells of one table's rows as typed Int16 properties, one per column, on a row class
' that inherits DataRowBase. Every getter indexes the row with a column object taken from
' dt760_100 and passes that cell, with the column's name, to GetFieldShort. Every setter passes
' the current cell, the new value and the same name to SetField. The properties keep no state of
' their own and do not call one another, so they can be read or written in any order.
Imports System
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_100
    Inherits DataSetBase

#Region "Classes"
    Partial Public Class _760_100Row
        Inherits DataRowBase

#Region "Columns"
        ''' <summary>
        ''' NumS_F and each property after it have the same shape. Within one property, the getter
        ''' and the setter both name the same column object twice: once to index the row and once
        ''' for its ColumnName. Adding a column means copying a block and changing all four
        ''' references together. A mismatch still compiles, but it pairs one column's cell with
        ''' another column's name.
        ''' </summary>
        Public Property NumS_F() As Int16
            Get
                ' The raw cell is handed to GetFieldShort as it stands, and this getter does no
                ' DBNull check of bridator own. What comes back for an empty cell is decided entirely
                ' by that helper. The indexer reads the current version of the row, so a row in
                ' the Deleted state throws DeletedRowInaccessibleException here.
                Return GetFieldShort(Me(Me.dt760_100.NumS_FColumn), Me.dt760_100.NumS_FColumn.ColumnName)
            End Get
            Set(Value As Int16)
                ' The current cell value is the first argument. If SetField declares that
                ' parameter ByRef, Visual Basic writes its final value back through the row
                ' indexer after the call. If it is ByVal, this line itself writes nothing back to
                ' the row.
                SetField(Me(Me.dt760_100.NumS_FColumn), Value, Me.dt760_100.NumS_FColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Int16 holds -32768 to 32767. If a caller assigns an Integer such as 40000, the
        ''' conversion happens before this setter runs. The OverflowException, or under Option
        ''' Strict On the compile error, arises at the call site, and SetField never sees the value.
        ''' </summary>
        Public Property NumS_A() As Int16
            Get
                ' No DataRowVersion is passed to the indexer. While the row is inside BeginEdit,
                ' this reads the proposed value rather than the one last accepted. Outside an
                ' edit, it reads the current value.
                Return GetFieldShort(Me(Me.dt760_100.NumS_AColumn), Me.dt760_100.NumS_AColumn.ColumnName)
            End Get
            Set(Value As Int16)
                ' The name is read from the column object at each call rather than stored here.
                ' Renaming the column in the table therefore changes the name passed here without
                ' any edit to this class.
                SetField(Me(Me.dt760_100.NumS_AColumn), Value, Me.dt760_100.NumS_AColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reading into an Integer widens without loss. The reverse can fail: row.NumS_B += 1 at
        ''' 32767 computes 32768 as an Integer, which cannot narrow back to Int16.
        ''' </summary>
        Public Property NumS_B() As Int16
            Get
                ' Arguments are evaluated left to right, so the cell read, and any exception it
                ' raises, comes before the ColumnName lookup. If dt760_100 is Nothing, a
                ' NullReferenceException is thrown before GetFieldShort is reached.
                Return GetFieldShort(Me(Me.dt760_100.NumS_BColumn), Me.dt760_100.NumS_BColumn.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_BColumn), Value, Me.dt760_100.NumS_BColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each call goes back to the row. If NumS_H is read twice with a write in between, by any
        ''' route including the plain indexer, the second read sees the new cell.
        ''' </summary>
        Public Property NumS_H() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_HColumn), Me.dt760_100.NumS_HColumn.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_HColumn), Value, Me.dt760_100.NumS_HColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumS_H1 and NumS_H2 have columns of their own, separate from NumS_H. Each setter names
        ''' only its own column, and nothing here keeps the three values in step.
        ''' </summary>
        Public Property NumS_H1() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_H1Column), Me.dt760_100.NumS_H1Column.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_H1Column), Value, Me.dt760_100.NumS_H1Column.ColumnName)
            End Set
        End Property
        Public Property NumS_H2() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_H2Column), Me.dt760_100.NumS_H2Column.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_H2Column), Value, Me.dt760_100.NumS_H2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumS_L, NumS_L1, NumS_L2 and NumS_L4 are unrelated in this code: no setter reads or
        ''' checks one of the others. Reading NumS_L4 says nothing about NumS_L2.
        ''' </summary>
        Public Property NumS_L() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_LColumn), Me.dt760_100.NumS_LColumn.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_LColumn), Value, Me.dt760_100.NumS_LColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_L1() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_L1Column), Me.dt760_100.NumS_L1Column.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_L1Column), Value, Me.dt760_100.NumS_L1Column.ColumnName)
            End Set
        End Property
        Public Property NumS_L2() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_L2Column), Me.dt760_100.NumS_L2Column.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_L2Column), Value, Me.dt760_100.NumS_L2Column.ColumnName)
            End Set
        End Property
        Public Property NumS_L4() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_L4Column), Me.dt760_100.NumS_L4Column.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_L4Column), Value, Me.dt760_100.NumS_L4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The value reaches SetField already typed as Int16. Any further rule on the column, such
        ''' as AllowDBNull or ReadOnly on the DataColumn, is enforced outside this setter.
        ''' </summary>
        Public Property NumS_T() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_TColumn), Me.dt760_100.NumS_TColumn.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_TColumn), Value, Me.dt760_100.NumS_TColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_T3() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_T3Column), Me.dt760_100.NumS_T3Column.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_T3Column), Value, Me.dt760_100.NumS_T3Column.ColumnName)
            End Set
        End Property
        Public Property NumS_T7() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_T7Column), Me.dt760_100.NumS_T7Column.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_T7Column), Value, Me.dt760_100.NumS_T7Column.ColumnName)
            End Set
        End Property
        Public Property NumS_T8() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_T8Column), Me.dt760_100.NumS_T8Column.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_T8Column), Value, Me.dt760_100.NumS_T8Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The digit groups in NumS_S and the NumS_S1xx names are part of each property name only.
        ''' They do not index an array and cannot be iterated, so code that needs all of them must
        ''' list each property.
        ''' </summary>
        Public Property NumS_S() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_SColumn), Me.dt760_100.NumS_SColumn.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_SColumn), Value, Me.dt760_100.NumS_SColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_CFC() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_CFCColumn), Me.dt760_100.NumS_CFCColumn.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_CFCColumn), Value, Me.dt760_100.NumS_CFCColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A column with a word-like name is handled exactly like the numbered ones. The getter
        ''' returns whatever GetFieldShort yields for that cell, with no extra conversion here.
        ''' </summary>
        Public Property NumS_Energia() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_EnergiaColumn), Me.dt760_100.NumS_EnergiaColumn.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_EnergiaColumn), Value, Me.dt760_100.NumS_EnergiaColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_SocAgr() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_SocAgrColumn), Me.dt760_100.NumS_SocAgrColumn.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_SocAgrColumn), Value, Me.dt760_100.NumS_SocAgrColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_Coll() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_CollColumn), Me.dt760_100.NumS_CollColumn.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_CollColumn), Value, Me.dt760_100.NumS_CollColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_Abruzzo() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_AbruzzoColumn), Me.dt760_100.NumS_AbruzzoColumn.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_AbruzzoColumn), Value, Me.dt760_100.NumS_AbruzzoColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_S108() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_S108Column), Me.dt760_100.NumS_S108Column.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_S108Column), Value, Me.dt760_100.NumS_S108Column.ColumnName)
            End Set
        End Property
        Public Property NumS_S109() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_S109Column), Me.dt760_100.NumS_S109Column.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_S109Column), Value, Me.dt760_100.NumS_S109Column.ColumnName)
            End Set
        End Property
        Public Property NumS_S110() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_S110Column), Me.dt760_100.NumS_S110Column.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_S110Column), Value, Me.dt760_100.NumS_S110Column.ColumnName)
            End Set
        End Property
        Public Property NumS_S111() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_S111Column), Me.dt760_100.NumS_S111Column.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_S111Column), Value, Me.dt760_100.NumS_S111Column.ColumnName)
            End Set
        End Property
        Public Property NumS_S113() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_S113Column), Me.dt760_100.NumS_S113Column.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_S113Column), Value, Me.dt760_100.NumS_S113Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumS_S113, NumS_S113F, NumS_S113FAgg and NumS_S113CN each map to their own column.
        ''' Setting one does not derive, clear or refresh the others.
        ''' </summary>
        Public Property NumS_S113F() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_S113FColumn), Me.dt760_100.NumS_S113FColumn.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_S113FColumn), Value, Me.dt760_100.NumS_S113FColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_S113FAgg() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_S113FAggColumn), Me.dt760_100.NumS_S113FAggColumn.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_S113FAggColumn), Value, Me.dt760_100.NumS_S113FAggColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_S113CN() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_S113CNColumn), Me.dt760_100.NumS_S113CNColumn.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_S113CNColumn), Value, Me.dt760_100.NumS_S113CNColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_S150() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_S150Column), Me.dt760_100.NumS_S150Column.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_S150Column), Value, Me.dt760_100.NumS_S150Column.ColumnName)
            End Set
        End Property
        Public Property NumS_S153() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_S153Column), Me.dt760_100.NumS_S153Column.ColumnName)
            End Get
            Set(Value As Int16)
                SetField(Me(Me.dt760_100.NumS_S153Column), Value, Me.dt760_100.NumS_S153Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumS_S156 is the last accessor in this row class. Nothing here maps columns to
        ''' properties automatically, so a column added to dt760_100 gets no typed property until a
        ''' block like this one is written for it.
        ''' </summary>
        Public Property NumS_S156() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_S156Column), Me.dt760_100.NumS_S156Column.ColumnName)
            End Get
            Set(Value As Int16)
                ' Assigning the value a cell already holds still calls SetField. Whether that
                ' changes the row's RowState is decided by the helper, not by this setter.
                SetField(Me(Me.dt760_100.NumS_S156Column), Value, Me.dt760_100.NumS_S156Column.ColumnName)
            End Set
        End Property
#End Region

    End Class

#End Region


End Class
