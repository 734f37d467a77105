' Typed accessors for one row of the _BIL_006 table, covering its Long amounts grouped by suffix
' (B3, B4 and plain B) and a few string fields. Each amount has a read-write property plus a
' read-only overload that takes a bolNegative flag. Each accessor finds its column through
' dtBIL_006, then passes the row's current cell value and the column name to a helper inherited
' from DataRowBase. Turning the stored cell into a Long or String happens in GetFieldlong and
' GetFieldString, and writes go through SetField. No accessor reads or depends on another column.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraBIL_Dichiarazione
Inherits DataSetBase
   
   Partial Public Class _BIL_006Row
      Inherits DataRowBase
      
      ''' <summary>
      ''' Read-only overload for the AccaB3 cell that passes the caller's bolNegative straight to
      ''' GetFieldlong. Because it takes a parameter, it cannot serve as a setter.
      ''' </summary>
      Public ReadOnly Property AccaB3(ByVal bolNegative As Boolean) As Long
         Get
            ' The first argument is the raw value held in this row for the column, read with the
            ' row's column indexer. The column name is passed too, so the helper knows which field
            ' it is converting.
            Return Me.GetFieldlong(Me(Me.dtBIL_006.AccaB3Column), Me.dtBIL_006.AccaB3Column.ColumnName, bolNegative)
         End Get
      End Property
      
      ''' <summary>
      ''' Parameterless accessors like this one always read with the flag fixed at False. Their
      ''' setters are the only way this row writes the column.
      ''' </summary>
      Public Property UtiB3() As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.UtiB3Column), Me.dtBIL_006.UtiB3Column.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            ' SetField receives the current cell value alongside the new one and the column name.
            ' How the change is applied is decided inside DataRowBase, not here.
            Me.SetField(Me(Me.dtBIL_006.UtiB3Column), Value, Me.dtBIL_006.UtiB3Column.ColumnName)
         End Set
      End Property
      
      ''' <summary>
      ''' VB lets UtiB3() and UtiB3(bolNegative) coexist because their parameter lists differ. A
      ''' call with no argument binds to the read-write form, and a call with a Boolean binds to
      ''' this read-only form.
      ''' </summary>
      Public ReadOnly Property UtiB3(ByVal bolNegative As Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.UtiB3Column), Me.dtBIL_006.UtiB3Column.ColumnName, bolNegative)
         End Get
      End Property
      
      ''' <summary>
      ''' AltreVarB3 follows the same pair of getter with False, setter through SetField and a flag
      ''' overload. Only the column taken from dtBIL_006 changes.
      ''' </summary>
      Public Property AltreVarB3() As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.AltreVarB3Column), Me.dtBIL_006.AltreVarB3Column.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            Me.SetField(Me(Me.dtBIL_006.AltreVarB3Column), Value, Me.dtBIL_006.AltreVarB3Column.ColumnName)
         End Set
      End Property
      
      Public ReadOnly Property AltreVarB3(ByVal bolNegative As Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.AltreVarB3Column), Me.dtBIL_006.AltreVarB3Column.ColumnName, bolNegative)
         End Get
      End Property
      
      ''' <summary>
      ''' TotVarB3 is stored in its own column. Setting UtiB3 or AltreVarB3 does not change it, and
      ''' reading it does not add anything up.
      ''' </summary>
      Public Property TotVarB3() As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.TotVarB3Column), Me.dtBIL_006.TotVarB3Column.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            Me.SetField(Me(Me.dtBIL_006.TotVarB3Column), Value, Me.dtBIL_006.TotVarB3Column.ColumnName)
         End Set
      End Property
      
      ''' <summary>
      ''' Reading TotVarB3(True) and TotVarB3 returns the same stored cell. Any difference in the
      ''' result comes only from what GetFieldlong does with the flag.
      ''' </summary>
      Public ReadOnly Property TotVarB3(ByVal bolNegative As Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.TotVarB3Column), Me.dtBIL_006.TotVarB3Column.ColumnName, bolNegative)
         End Get
      End Property
      
      ''' <summary>
      ''' The B4 group repeats the B3 layout: B4, Q_B4, AccaB4, UtiB4, AltreVarB4 and TotVarB4, each
      ''' bound to a column of the same name on dtBIL_006.
      ''' </summary>
      Public Property B4() As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.B4Column), Me.dtBIL_006.B4Column.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            Me.SetField(Me(Me.dtBIL_006.B4Column), Value, Me.dtBIL_006.B4Column.ColumnName)
         End Set
      End Property
      
      Public ReadOnly Property B4(ByVal bolNegative As Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.B4Column), Me.dtBIL_006.B4Column.ColumnName, bolNegative)
         End Get
      End Property
      
      ''' <summary>
      ''' Q_B4 is handled as a Long amount like its neighbours, with the same False default on the
      ''' parameterless read.
      ''' </summary>
      Public Property Q_B4() As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_B4Column), Me.dtBIL_006.Q_B4Column.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            Me.SetField(Me(Me.dtBIL_006.Q_B4Column), Value, Me.dtBIL_006.Q_B4Column.ColumnName)
         End Set
      End Property
      
      Public ReadOnly Property Q_B4(ByVal bolNegative As Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_B4Column), Me.dtBIL_006.Q_B4Column.ColumnName, bolNegative)
         End Get
      End Property
      
      ''' <summary>
      ''' The AccaB4 setter writes only the AccaB4 cell. No other column of the row is touched by
      ''' this assignment.
      ''' </summary>
      Public Property AccaB4() As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.AccaB4Column), Me.dtBIL_006.AccaB4Column.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            Me.SetField(Me(Me.dtBIL_006.AccaB4Column), Value, Me.dtBIL_006.AccaB4Column.ColumnName)
         End Set
      End Property
      
      Public ReadOnly Property AccaB4(ByVal bolNegative As Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.AccaB4Column), Me.dtBIL_006.AccaB4Column.ColumnName, bolNegative)
         End Get
      End Property
      
      ''' <summary>
      ''' UtiB4 reads and writes its own column, so changing it leaves TotVarB4 as it was.
      ''' </summary>
      Public Property UtiB4() As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.UtiB4Column), Me.dtBIL_006.UtiB4Column.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            Me.SetField(Me(Me.dtBIL_006.UtiB4Column), Value, Me.dtBIL_006.UtiB4Column.ColumnName)
         End Set
      End Property
      
      Public ReadOnly Property UtiB4(ByVal bolNegative As Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.UtiB4Column), Me.dtBIL_006.UtiB4Column.ColumnName, bolNegative)
         End Get
      End Property
      
      ''' <summary>
      ''' To add another amount here, copy this trio of members and point all three at the new
      ''' column on dtBIL_006. A mismatch between the cell indexed and the ColumnName passed would
      ''' hand the helper two different fields.
      ''' </summary>
      Public Property AltreVarB4() As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.AltreVarB4Column), Me.dtBIL_006.AltreVarB4Column.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            Me.SetField(Me(Me.dtBIL_006.AltreVarB4Column), Value, Me.dtBIL_006.AltreVarB4Column.ColumnName)
         End Set
      End Property
      
      Public ReadOnly Property AltreVarB4(ByVal bolNegative As Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.AltreVarB4Column), Me.dtBIL_006.AltreVarB4Column.ColumnName, bolNegative)
         End Get
      End Property
      
      ''' <summary>
      ''' TotVarB4 is read and written directly like the other amounts. Nothing in this class
      ''' computes it.
      ''' </summary>
      Public Property TotVarB4() As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.TotVarB4Column), Me.dtBIL_006.TotVarB4Column.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            Me.SetField(Me(Me.dtBIL_006.TotVarB4Column), Value, Me.dtBIL_006.TotVarB4Column.ColumnName)
         End Set
      End Property
      
      ''' <summary>
      ''' This overload only reads. Writes to TotVarB4 must go through the parameterless property
      ''' above.
      ''' </summary>
      Public ReadOnly Property TotVarB4(ByVal bolNegative As Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.TotVarB4Column), Me.dtBIL_006.TotVarB4Column.ColumnName, bolNegative)
         End Get
      End Property
      
      ''' <summary>
      ''' B, Q_B, AccaB, UtiB, AltreVarB and TotVarB follow the same pattern as the B3 and B4groups,
      ''' each on bridator own column. No getter or setter here derives one amount from another. Keeping
      ''' totals in line with their parts is left to whoever sets them.
      ''' </summary>
      Public Property B() As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.BColumn), Me.dtBIL_006.BColumn.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            Me.SetField(Me(Me.dtBIL_006.BColumn), Value, Me.dtBIL_006.BColumn.ColumnName)
         End Set
      End Property
      
      ''' <summary>
      ''' B(bolNegative) forwards the flag and otherwise reads the same BColumn cell as the
      ''' parameterless B.
      ''' </summary>
      Public ReadOnly Property B(ByVal bolNegative As Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.BColumn), Me.dtBIL_006.BColumn.ColumnName, bolNegative)
         End Get
      End Property
      
      Public Property Q_B() As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_BColumn), Me.dtBIL_006.Q_BColumn.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            Me.SetField(Me(Me.dtBIL_006.Q_BColumn), Value, Me.dtBIL_006.Q_BColumn.ColumnName)
         End Set
      End Property
      
      ''' <summary>
      ''' Q_B(bolNegative) is read-only. Assigning Q_B needs the parameterless overload.
      ''' </summary>
      Public ReadOnly Property Q_B(ByVal bolNegative As Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_BColumn), Me.dtBIL_006.Q_BColumn.ColumnName, bolNegative)
         End Get
      End Property
      
      Public Property AccaB() As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.AccaBColumn), Me.dtBIL_006.AccaBColumn.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            Me.SetField(Me(Me.dtBIL_006.AccaBColumn), Value, Me.dtBIL_006.AccaBColumn.ColumnName)
         End Set
      End Property
      
      ''' <summary>
      ''' AccaB(bolNegative) only reads. The paired property with no parameter is the one that
      ''' writes.
      ''' </summary>
      Public ReadOnly Property AccaB(ByVal bolNegative As Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.AccaBColumn), Me.dtBIL_006.AccaBColumn.ColumnName, bolNegative)
         End Get
      End Property
      
      Public Property UtiB() As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.UtiBColumn), Me.dtBIL_006.UtiBColumn.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            Me.SetField(Me(Me.dtBIL_006.UtiBColumn), Value, Me.dtBIL_006.UtiBColumn.ColumnName)
         End Set
      End Property
      
      ''' <summary>
      ''' UtiB(bolNegative) passes the flag on to the helper and leaves the stored value unchanged.
      ''' </summary>
      Public ReadOnly Property UtiB(ByVal bolNegative As Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.UtiBColumn), Me.dtBIL_006.UtiBColumn.ColumnName, bolNegative)
         End Get
      End Property
      
      Public Property AltreVarB() As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.AltreVarBColumn), Me.dtBIL_006.AltreVarBColumn.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            Me.SetField(Me(Me.dtBIL_006.AltreVarBColumn), Value, Me.dtBIL_006.AltreVarBColumn.ColumnName)
         End Set
      End Property
      
      ''' <summary>
      ''' AltreVarB(bolNegative) reads the AltreVarB cell with the caller's flag.
      ''' </summary>
      Public ReadOnly Property AltreVarB(ByVal bolNegative As Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.AltreVarBColumn), Me.dtBIL_006.AltreVarBColumn.ColumnName, bolNegative)
         End Get
      End Property
      
      Public Property TotVarB() As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.TotVarBColumn), Me.dtBIL_006.TotVarBColumn.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            Me.SetField(Me(Me.dtBIL_006.TotVarBColumn), Value, Me.dtBIL_006.TotVarBColumn.ColumnName)
         End Set
      End Property
      
      ''' <summary>
      ''' TotVarB(bolNegative) returns the stored total. It does not rebuild the total from UtiB or
      ''' AltreVarB.
      ''' </summary>
      Public ReadOnly Property TotVarB(ByVal bolNegative As Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.TotVarBColumn), Me.dtBIL_006.TotVarBColumn.ColumnName, bolNegative)
         End Get
      End Property
      
      ''' <summary>
      ''' CommentoB is free text, so it uses GetFieldString, which takes no bolNegative argument. No
      ''' flag overload exists for it.
      ''' </summary>
      Public Property CommentoB() As String
         Get
            ' The string getter receives the raw cell and column name in the same order as the
            ' Long getter, minus the flag.
            Return Me.GetFieldString(Me(Me.dtBIL_006.CommentoBColumn), Me.dtBIL_006.CommentoBColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            ' The same SetField call used for amounts also writes strings. The value's type comes
            ' from the property, not from the helper's name.
            Me.SetField(Me(Me.dtBIL_006.CommentoBColumn), Value, Me.dtBIL_006.CommentoBColumn.ColumnName)
         End Set
      End Property
      
      ''' <summary>
      ''' IntroC is another text column read through GetFieldString and written through SetField,
      ''' with no flag overload.
      ''' </summary>
      Public Property IntroC() As String
         Get
            Return Me.GetFieldString(Me(Me.dtBIL_006.IntroCColumn), Me.dtBIL_006.IntroCColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            Me.SetField(Me(Me.dtBIL_006.IntroCColumn), Value, Me.dtBIL_006.IntroCColumn.ColumnName)
         End Set
      End Property
      
      ''' <summary>
      ''' C is stored as a Long like the other amounts, and bridator getter always reads with the flag
      ''' set to False.
      ''' </summary>
      Public Property C() As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtBIL_006.CColumn), Me.dtBIL_006.CColumn.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            ' The C setter writes only the C cell, just like the other amount setters in this row
            ' class.
            Me.SetField(Me(Me.dtBIL_006.CColumn), Value, Me.dtBIL_006.CColumn.ColumnName)
         End Set
      End Property
      
   End Class
   
End Class
