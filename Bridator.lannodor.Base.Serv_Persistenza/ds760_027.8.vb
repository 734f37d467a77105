Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_027
   Inherits DataSetBase
   Partial Public Class _760_027Row
      Inherits DataRowBase

      ''' <summary>
      ''' This field has only the flagged read form. The class gives it no parameterless getter and
      ''' no setter, so it cannot be assigned through this row type.
      ''' </summary>
      Public ReadOnly Property N20_S184c5(ByVal bolNegative As Boolean) As Long
         Get
            ' The column object, not bridator name, selects the cell. The name is passed only as text
            ' for the helper, so renaming the column in the table changes what the helper receives
            ' without touching this line.
            Return GetFieldlong(Me.Item(Me.dt760_027.N20_S184c5Column), Me.dt760_027.N20_S184c5Column.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' Each field from here on comes as a pair: a read-write property that always passes False,
      ''' and a read-only overload that takes the flag. N20_S520 therefore returns the same as
      ''' N20_S520(False), and both read the same cell.
      ''' </summary>
      Public Property N20_S520() As Long
         Get
            ' The literal False is the only difference between this getter and the flagged
            ' overload below. N20_S520 and N20_S520(False) therefore make identical calls. To
            ' change the default for every field, each parameterless getter in the class must be
            ' edited, because no shared constant or helper supplies it.
            Return GetFieldlong(Me.Item(Me.dt760_027.N20_S520Column), Me.dt760_027.N20_S520Column.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            ' Me.Item(...) is a property, so if SetField takes bridator first parameter ByRef, Visual
            ' Basic copies the parameter's final value back into the cell once the call returns.
            ' Whatever ends up stored is what later reads of either overload return.
            SetField(Me.Item(Me.dt760_027.N20_S520Column), Value, Me.dt760_027.N20_S520Column.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' Overload resolution picks this form only when an argument is supplied. Because it is
      ''' ReadOnly, N20_S520(True) = x does not compile, so writes always go through the
      ''' parameterless form. With Option Strict Off, a numeric argument is converted to Boolean:
      ''' N20_S520(1) acts as True and N20_S520(0) as False.
      ''' </summary>
      Public ReadOnly Property N20_S520(ByVal bolNegative As Boolean) As Long
         Get
            ' The flag is passed to GetFieldlong unchanged, and this property never looks at it.
            ' Whatever the flag changes is decided inside that helper. The helper receives the
            ' same cell and column name as in the parameterless getter.
            Return GetFieldlong(Me.Item(Me.dt760_027.N20_S520Column), Me.dt760_027.N20_S520Column.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' Under Option Strict Off, a non-Long value assigned to this property is converted before
      ''' the setter runs. For example, 3.7 becomes 4, and 2.5 becomes 2 because Visual Basic rounds
      ''' halves to even. A value outside the Long range raises OverflowException, so SetField is
      ''' never reached.
      ''' </summary>
      Public Property N20_S523() As Long
         Get
            ' No getter in this class caches anything, and each read fetches the cell again. A
            ' value written through the setter, or changed on the row by other code, is seen on
            ' the very next read of either overload.
            Return GetFieldlong(Me.Item(Me.dt760_027.N20_S523Column), Me.dt760_027.N20_S523Column.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            ' The argument order differs between the helpers. The column name is third here but
            ' second in GetFieldlong. When copying a line from a getter into a setter, keep the
            ' positions as written.
            SetField(Me.Item(Me.dt760_027.N20_S523Column), Value, Me.dt760_027.N20_S523Column.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' This overload can share its name with the read-write property only because its parameter
      ''' list differs. ReadOnly applies to this form alone, while the parameterless form keeps its
      ''' setter.
      ''' </summary>
      Public ReadOnly Property N20_S523(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20_S523Column), Me.dt760_027.N20_S523Column.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' N20_S152 reads and writes only N20_S152Column. Assigning it leaves N20_S184c5, N20_S520
      ''' and N20_S523 unchanged, even though their names look alike.
      ''' </summary>
      Public Property N20_S152() As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20_S152Column), Me.dt760_027.N20_S152Column.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            ' Every setter here routes the write through SetField rather than assigning
            ' Me.Item(column) directly. A new setter should do the same so that SetField also
            ' receives the column name, as it does for each other field.
            SetField(Me.Item(Me.dt760_027.N20_S152Column), Value, Me.dt760_027.N20_S152Column.ColumnName)
         End Set
      End Property

      Public ReadOnly Property N20_S152(ByVal bolNegative As Boolean) As Long
         Get
            ' A variable argument such as N20_S152(flag) binds to this form even when flag is
            ' False. The result then matches N20_S152, but the expression cannot be the target of
            ' an assignment.
            Return GetFieldlong(Me.Item(Me.dt760_027.N20_S152Column), Me.dt760_027.N20_S152Column.ColumnName, bolNegative)
         End Get
      End Property

      Public Property N20_S422() As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20_S422Column), Me.dt760_027.N20_S422Column.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            SetField(Me.Item(Me.dt760_027.N20_S422Column), Value, Me.dt760_027.N20_S422Column.ColumnName)
         End Set
      End Property

      Public ReadOnly Property N20_S422(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20_S422Column), Me.dt760_027.N20_S422Column.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' With Option Strict Off, the value GetFieldlong returns is converted to Long when the
      ''' getter returns. If the helper returns a wider or late-bound type, that conversion happens
      ''' at run time and can raise OverflowException or InvalidCastException there.
      ''' </summary>
      Public Property N20Erog() As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20ErogColumn), Me.dt760_027.N20ErogColumn.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            ' Long is 64-bit, so any whole number from -9,223,372,036,854,775,808 to
            ' 9,223,372,036,854,775,807 can be passed on to SetField. What the cell can actually
            ' hold depends on that column's definition.
            SetField(Me.Item(Me.dt760_027.N20ErogColumn), Value, Me.dt760_027.N20ErogColumn.ColumnName)
         End Set
      End Property

      Public ReadOnly Property N20Erog(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20ErogColumn), Me.dt760_027.N20ErogColumn.ColumnName, bolNegative)
         End Get
      End Property

      Public Property N20RipRS() As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20RipRSColumn), Me.dt760_027.N20RipRSColumn.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            SetField(Me.Item(Me.dt760_027.N20RipRSColumn), Value, Me.dt760_027.N20RipRSColumn.ColumnName)
         End Set
      End Property

      Public ReadOnly Property N20RipRS(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20RipRSColumn), Me.dt760_027.N20RipRSColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' N20RipRS, N20RipRS171 and N20RipRS172 are bound to three distinct column objects. A name
      ''' that merely starts with N20RipRS shares no storage with the others, so setting N20RipRS171
      ''' = 10 leaves N20RipRS unchanged.
      ''' </summary>
      Public Property N20RipRS171() As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20RipRS171Column), Me.dt760_027.N20RipRS171Column.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            SetField(Me.Item(Me.dt760_027.N20RipRS171Column), Value, Me.dt760_027.N20RipRS171Column.ColumnName)
         End Set
      End Property

      Public ReadOnly Property N20RipRS171(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20RipRS171Column), Me.dt760_027.N20RipRS171Column.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' N20daTrasp follows the same pair pattern. Its getter and setter both name
      ''' N20daTraspColumn, which keeps reads and writes on one cell.
      ''' </summary>
      Public Property N20daTrasp() As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20daTraspColumn), Me.dt760_027.N20daTraspColumn.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            SetField(Me.Item(Me.dt760_027.N20daTraspColumn), Value, Me.dt760_027.N20daTraspColumn.ColumnName)
         End Set
      End Property

      Public ReadOnly Property N20daTrasp(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20daTraspColumn), Me.dt760_027.N20daTraspColumn.ColumnName, bolNegative)
         End Get
      End Property

      Public Property N20RipRS172() As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20RipRS172Column), Me.dt760_027.N20RipRS172Column.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            SetField(Me.Item(Me.dt760_027.N20RipRS172Column), Value, Me.dt760_027.N20RipRS172Column.ColumnName)
         End Set
      End Property

      Public ReadOnly Property N20RipRS172(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20RipRS172Column), Me.dt760_027.N20RipRS172Column.ColumnName, bolNegative)
         End Get
      End Property

      Public Property N20Comp() As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20CompColumn), Me.dt760_027.N20CompColumn.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            SetField(Me.Item(Me.dt760_027.N20CompColumn), Value, Me.dt760_027.N20CompColumn.ColumnName)
         End Set
      End Property

      Public ReadOnly Property N20Comp(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20CompColumn), Me.dt760_027.N20CompColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' N20c2 through N20c5 carry numbered names, but nothing in this class links them. Writing
      ''' N20c2 does not update N20c3, N20c4 or N20c5, and no sum or check across them is kept here.
      ''' </summary>
      Public Property N20c2() As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20c2Column), Me.dt760_027.N20c2Column.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            SetField(Me.Item(Me.dt760_027.N20c2Column), Value, Me.dt760_027.N20c2Column.ColumnName)
         End Set
      End Property

      Public ReadOnly Property N20c2(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20c2Column), Me.dt760_027.N20c2Column.ColumnName, bolNegative)
         End Get
      End Property

      Public Property N20c3() As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20c3Column), Me.dt760_027.N20c3Column.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            SetField(Me.Item(Me.dt760_027.N20c3Column), Value, Me.dt760_027.N20c3Column.ColumnName)
         End Set
      End Property

      Public ReadOnly Property N20c3(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20c3Column), Me.dt760_027.N20c3Column.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' If one of these pairs is copied to make a new field, all five references to the column
      ''' must be renamed: two in the getter, two in the setter and, below, two in the flagged
      ''' getter. Leaving one behind makes the setter write a different cell from the one the getter
      ''' reads.
      ''' </summary>
      Public Property N20c4() As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20c4Column), Me.dt760_027.N20c4Column.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            SetField(Me.Item(Me.dt760_027.N20c4Column), Value, Me.dt760_027.N20c4Column.ColumnName)
         End Set
      End Property

      Public ReadOnly Property N20c4(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20c4Column), Me.dt760_027.N20c4Column.ColumnName, bolNegative)
         End Get
      End Property

      Public Property N20c5() As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20c5Column), Me.dt760_027.N20c5Column.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            SetField(Me.Item(Me.dt760_027.N20c5Column), Value, Me.dt760_027.N20c5Column.ColumnName)
         End Set
      End Property

      Public ReadOnly Property N20c5(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20c5Column), Me.dt760_027.N20c5Column.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' N20 shares bridator prefix with N20_S520, N20c2 and the others, but each of those reads a
      ''' different column object. Changing this pair leaves theirs untouched.
      ''' </summary>
      Public Property N20() As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20Column), Me.dt760_027.N20Column.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            SetField(Me.Item(Me.dt760_027.N20Column), Value, Me.dt760_027.N20Column.ColumnName)
         End Set
      End Property

      Public ReadOnly Property N20(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N20Column), Me.dt760_027.N20Column.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' N21 and N22 repeat the pattern with their own columns. The same Long conversion rules
      ''' apply to assignments made to them.
      ''' </summary>
      Public Property N21() As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N21Column), Me.dt760_027.N21Column.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            SetField(Me.Item(Me.dt760_027.N21Column), Value, Me.dt760_027.N21Column.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' Passing a numeric argument here is accepted because Option Strict Off converts it to
      ''' Boolean. Any nonzero number, such as 5, is treated as True.
      ''' </summary>
      Public ReadOnly Property N21(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N21Column), Me.dt760_027.N21Column.ColumnName, bolNegative)
         End Get
      End Property

      Public Property N22() As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N22Column), Me.dt760_027.N22Column.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            SetField(Me.Item(Me.dt760_027.N22Column), Value, Me.dt760_027.N22Column.ColumnName)
         End Set
      End Property

      Public ReadOnly Property N22(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N22Column), Me.dt760_027.N22Column.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' N23Man and N23 also use separate columns, so a value written to one is not visible through
      ''' the other.
      ''' </summary>
      Public Property N23Man() As Long
         Get
            ' The parameterless getter always passes False. So N23Man returns what GetFieldlong
            ' yields for N23ManColumn without the flag, regardless of what was last read through
            ' N23Man(True).
            Return GetFieldlong(Me.Item(Me.dt760_027.N23ManColumn), Me.dt760_027.N23ManColumn.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            SetField(Me.Item(Me.dt760_027.N23ManColumn), Value, Me.dt760_027.N23ManColumn.ColumnName)
         End Set
      End Property

      Public ReadOnly Property N23Man(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N23ManColumn), Me.dt760_027.N23ManColumn.ColumnName, bolNegative)
         End Get
      End Property

      Public Property N23() As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N23Column), Me.dt760_027.N23Column.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            ' Writing N23 = 7 changes only N23Column. Code that expects N23Man to follow must
            ' assign it separately, because no property here copies one into the other.
            SetField(Me.Item(Me.dt760_027.N23Column), Value, Me.dt760_027.N23Column.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' This last pair shows the rule for the whole class: both overloads of a name must point at
      ''' the same column object. If they differ, N23 and N23(False) would quietly return different
      ''' cells.
      ''' </summary>
      Public ReadOnly Property N23(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me.Item(Me.dt760_027.N23Column), Me.dt760_027.N23Column.ColumnName, bolNegative)
         End Get
      End Property

   End Class

End Class
