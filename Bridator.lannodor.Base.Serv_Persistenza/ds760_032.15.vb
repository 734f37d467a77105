Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.BASE_Utility.Base_NameSpaceN

Partial Public Class ds760_032
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
  Partial Public Class _760_032Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' Passing bolNegative as True asks for the amount with bridator sign reversed, so a
    ''' stored 1200 would come back as -1200.
    ''' </summary>
    Public Shadows ReadOnly Property Q23CE_Rimb(ByVal bolNegative As Boolean) As Long
      Get
        ' The cell is fetched through the row's indexer with the DataColumn object itself rather
        ' than a name string, so the lookup keeps working if ColumnName is changed on the table.
        ' The name passed as the second argument is read from that same object at call time, so
        ' the two arguments cannot refer to different columns.
        Return Me.GetFieldlong(Me(dt760_032.Q23CE_RimbColumn), dt760_032.Q23CE_RimbColumn.ColumnName, bolNegative)
      End Get
    End Property
        ''' <summary>
        ''' Shadows hides every base member with the same name, including all bridator overloads. That is
        ''' why both forms of each property, the read/write one and the bolNegative one, are marked
        ''' Shadows.
        ''' </summary>
        Public Shadows Property Q23CE_Comp() As Long
      Get
        ' Passing False reads the amount with bridator stored sign, so Q23CE_Comp() returns the same
        ' value as Q23CE_Comp(False).
        Return Me.GetFieldlong(Me(dt760_032.Q23CE_CompColumn), dt760_032.Q23CE_CompColumn.ColumnName, False)
      End Get
            Set(ByVal Value As Long)
        ' With Option Strict Off, a caller can assign a Double and Visual Basic converts it to
        ' Long before it arrives here. That conversion rounds half to even, so 2.5 becomes 2 and
        ' 3.5 becomes 4, and the fraction is lost.
        Me.SetField(Me(dt760_032.Q23CE_CompColumn), Value, dt760_032.Q23CE_CompColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This overload reads the same column as the property above. It is read-only, so a reversed
    ''' reading can never be written back through it.
    ''' </summary>
    Public Shadows ReadOnly Property Q23CE_Comp(ByVal bolNegative As Boolean) As Long
      Get
        ' bolNegative is handed to GetFieldlong untouched, and nothing in this property inspects
        ' it. How the flag shapes the result is decided entirely inside GetFieldlong, so a change
        ' there alters the flagged reading of every field in this class at once, not just
        ' Q23CE_Comp.
        Return Me.GetFieldlong(Me(dt760_032.Q23CE_CompColumn), dt760_032.Q23CE_CompColumn.ColumnName, bolNegative)
      End Get
    End Property
        Public Shadows Property Q23CE_Ecc() As Long
      Get
        ' Me(...) here and Me.Item(...) in the Q12E to Q23E accessors both call the row's default
        ' Item property, so either spelling selects the same cell when a block is copied from one
        ' style to the other.
        Return Me.GetFieldlong(Me(dt760_032.Q23CE_EccColumn), dt760_032.Q23CE_EccColumn.ColumnName, False)
      End Get
            Set(ByVal Value As Long)
        Me.SetField(Me(dt760_032.Q23CE_EccColumn), Value, dt760_032.Q23CE_EccColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The compiler chooses between the two Q23CE_Ecc forms by argument count. Q23CE_Ecc(True) and
    ''' Q23CE_Ecc(False) bind here, while Q23CE_Ecc or Q23CE_Ecc() bind to the read-write property
    ''' above.
    ''' </summary>
    Public Shadows ReadOnly Property Q23CE_Ecc(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.Q23CE_EccColumn), dt760_032.Q23CE_EccColumn.ColumnName, bolNegative)
      End Get
    End Property
        ''' <summary>
        ''' Shadows hides by name rather than overriding, so the binding depends on the declared
        ''' type of the variable. Code holding this row as _760_032Row reaches Q25OE_Deb here, while
        ''' code holding it as DataRowBase would bind to a base member of that name, if one exists,
        ''' and never run this accessor.
        ''' </summary>
        Public Shadows Property Q25OE_Deb() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.Q25OE_DebColumn), dt760_032.Q25OE_DebColumn.ColumnName, False)
      End Get
            Set(ByVal Value As Long)
        Me.SetField(Me(dt760_032.Q25OE_DebColumn), Value, dt760_032.Q25OE_DebColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' When the calling file has Option Strict Off, a number can be passed for bolNegative and is
    ''' converted to Boolean. Q25OE_Deb(0) passes False and Q25OE_Deb(2) passes True, since any
    ''' nonzero value converts to True.
    ''' </summary>
    Public Shadows ReadOnly Property Q25OE_Deb(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.Q25OE_DebColumn), dt760_032.Q25OE_DebColumn.ColumnName, bolNegative)
      End Get
    End Property
        ''' <summary>
        ''' The Q25OE fields are Deb, Rimb and Ecc only, with no Comp or Cred, and Q25RE below has
        ''' the same three. Code that builds property or column names from a prefix and a suffix
        ''' must not ask these two groups for Comp.
        ''' </summary>
        Public Shadows Property Q25OE_Rimb() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.Q25OE_RimbColumn), dt760_032.Q25OE_RimbColumn.ColumnName, False)
      End Get
            Set(ByVal Value As Long)
        Me.SetField(Me(dt760_032.Q25OE_RimbColumn), Value, dt760_032.Q25OE_RimbColumn.ColumnName)
      End Set
    End Property
    Public Shadows ReadOnly Property Q25OE_Rimb(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.Q25OE_RimbColumn), dt760_032.Q25OE_RimbColumn.ColumnName, bolNegative)
      End Get
    End Property
        ''' <summary>
        ''' Filler columns get the same typed pair as the amount columns, so they are also read and
        ''' written as whole numbers.
        ''' </summary>
        Public Shadows Property Filler03() As Long
      Get
        ' Filler03 is declared between Q25OE_Rimb and Q25OE_Ecc, but declaration order has no
        ' effect on which cell is read or written. Each accessor names its own Column object, so
        ' members can be moved around the class without changing the data they reach, and Filler04
        ' below follows the same rule.
        Return Me.GetFieldlong(Me(dt760_032.Filler03Column), dt760_032.Filler03Column.ColumnName, False)
      End Get
            Set(ByVal Value As Long)
        Me.SetField(Me(dt760_032.Filler03Column), Value, dt760_032.Filler03Column.ColumnName)
      End Set
    End Property
    Public Shadows ReadOnly Property Filler03(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.Filler03Column), dt760_032.Filler03Column.ColumnName, bolNegative)
      End Get
    End Property
        Public Shadows Property Q25OE_Ecc() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.Q25OE_EccColumn), dt760_032.Q25OE_EccColumn.ColumnName, False)
      End Get
            Set(ByVal Value As Long)
        Me.SetField(Me(dt760_032.Q25OE_EccColumn), Value, dt760_032.Q25OE_EccColumn.ColumnName)
      End Set
    End Property
    Public Shadows ReadOnly Property Q25OE_Ecc(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.Q25OE_EccColumn), dt760_032.Q25OE_EccColumn.ColumnName, bolNegative)
      End Get
    End Property
        Public Shadows Property Q25RE_Deb() As Long
      Get
        ' Q25RE_Deb reads Q25RE_DebColumn, not Q25OE_DebColumn. Writing to one of these two groups
        ' leaves the other group's cell untouched, so each must be set on its own.
        Return Me.GetFieldlong(Me(dt760_032.Q25RE_DebColumn), dt760_032.Q25RE_DebColumn.ColumnName, False)
      End Get
            Set(ByVal Value As Long)
        Me.SetField(Me(dt760_032.Q25RE_DebColumn), Value, dt760_032.Q25RE_DebColumn.ColumnName)
      End Set
    End Property
    Public Shadows ReadOnly Property Q25RE_Deb(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.Q25RE_DebColumn), dt760_032.Q25RE_DebColumn.ColumnName, bolNegative)
      End Get
    End Property
        Public Shadows Property Q25RE_Rimb() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.Q25RE_RimbColumn), dt760_032.Q25RE_RimbColumn.ColumnName, False)
      End Get
            Set(ByVal Value As Long)
        Me.SetField(Me(dt760_032.Q25RE_RimbColumn), Value, dt760_032.Q25RE_RimbColumn.ColumnName)
      End Set
    End Property
    Public Shadows ReadOnly Property Q25RE_Rimb(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.Q25RE_RimbColumn), dt760_032.Q25RE_RimbColumn.ColumnName, bolNegative)
      End Get
    End Property
        Public Shadows Property Filler04() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.Filler04Column), dt760_032.Filler04Column.ColumnName, False)
      End Get
            Set(ByVal Value As Long)
        Me.SetField(Me(dt760_032.Filler04Column), Value, dt760_032.Filler04Column.ColumnName)
      End Set
    End Property
    Public Shadows ReadOnly Property Filler04(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.Filler04Column), dt760_032.Filler04Column.ColumnName, bolNegative)
      End Get
    End Property
        Public Shadows Property Q25RE_Ecc() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.Q25RE_EccColumn), dt760_032.Q25RE_EccColumn.ColumnName, False)
      End Get
            Set(ByVal Value As Long)
        Me.SetField(Me(dt760_032.Q25RE_EccColumn), Value, dt760_032.Q25RE_EccColumn.ColumnName)
      End Set
    End Property
    Public Shadows ReadOnly Property Q25RE_Ecc(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.Q25RE_EccColumn), dt760_032.Q25RE_EccColumn.ColumnName, bolNegative)
      End Get
    End Property
        Public Shadows Property Q15E_Deb() As Long
      Get
        ' Q15E is declared after the Q25 groups but is an independent prefix with Deb, Rimb, Comp
        ' and Ecc. That is the same suffix set as Q20E and Q23E, so name-based code written for
        ' those two groups fits Q15E as well.
        Return Me.GetFieldlong(Me(dt760_032.Q15E_DebColumn), dt760_032.Q15E_DebColumn.ColumnName, False)
      End Get
            Set(ByVal Value As Long)
        Me.SetField(Me(dt760_032.Q15E_DebColumn), Value, dt760_032.Q15E_DebColumn.ColumnName)
      End Set
    End Property
    Public Shadows ReadOnly Property Q15E_Deb(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.Q15E_DebColumn), dt760_032.Q15E_DebColumn.ColumnName, bolNegative)
      End Get
    End Property
        Public Shadows Property Q15E_Rimb() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.Q15E_RimbColumn), dt760_032.Q15E_RimbColumn.ColumnName, False)
      End Get
            Set(ByVal Value As Long)
        Me.SetField(Me(dt760_032.Q15E_RimbColumn), Value, dt760_032.Q15E_RimbColumn.ColumnName)
      End Set
    End Property
    Public Shadows ReadOnly Property Q15E_Rimb(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.Q15E_RimbColumn), dt760_032.Q15E_RimbColumn.ColumnName, bolNegative)
      End Get
    End Property
        Public Shadows Property Q15E_Comp() As Long
      Get
        ' Comp appears under several prefixes, and each prefix keeps its own column. Assigning
        ' Q15E_Comp therefore leaves Q23E_Comp, Q23CE_Comp and I_Comp unchanged.
        Return Me.GetFieldlong(Me(dt760_032.Q15E_CompColumn), dt760_032.Q15E_CompColumn.ColumnName, False)
      End Get
            Set(ByVal Value As Long)
        Me.SetField(Me(dt760_032.Q15E_CompColumn), Value, dt760_032.Q15E_CompColumn.ColumnName)
      End Set
    End Property
    Public Shadows ReadOnly Property Q15E_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.Q15E_CompColumn), dt760_032.Q15E_CompColumn.ColumnName, bolNegative)
      End Get
    End Property
        Public Shadows Property Q15E_Ecc() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.Q15E_EccColumn), dt760_032.Q15E_EccColumn.ColumnName, False)
      End Get
            Set(ByVal Value As Long)
        Me.SetField(Me(dt760_032.Q15E_EccColumn), Value, dt760_032.Q15E_EccColumn.ColumnName)
      End Set
    End Property
    Public Shadows ReadOnly Property Q15E_Ecc(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.Q15E_EccColumn), dt760_032.Q15E_EccColumn.ColumnName, bolNegative)
      End Get
    End Property
        ''' <summary>
        ''' The I_ columns follow the same pattern as the Q columns: a plain property to read and
        ''' write, plus a bolNegative overload for a reversed read.
        ''' </summary>
        Public Shadows Property I_Deb() As Long
      Get
        ' The I_ group has Deb, Cred, Rimb, Comp and SaldoVersato. It shares Cred with Q18E, while
        ' SaldoVersato appears in no Q group.
        Return Me.GetFieldlong(Me(dt760_032.I_DebColumn), dt760_032.I_DebColumn.ColumnName, False)
      End Get
            Set(ByVal Value As Long)
        Me.SetField(Me(dt760_032.I_DebColumn), Value, dt760_032.I_DebColumn.ColumnName)
      End Set
    End Property
    Public Shadows ReadOnly Property I_Deb(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.I_DebColumn), dt760_032.I_DebColumn.ColumnName, bolNegative)
      End Get
    End Property
        Public Shadows Property I_Cred() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.I_CredColumn), dt760_032.I_CredColumn.ColumnName, False)
      End Get
            Set(ByVal Value As Long)
        Me.SetField(Me(dt760_032.I_CredColumn), Value, dt760_032.I_CredColumn.ColumnName)
      End Set
    End Property
    Public Shadows ReadOnly Property I_Cred(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.I_CredColumn), dt760_032.I_CredColumn.ColumnName, bolNegative)
      End Get
    End Property
        Public Shadows Property I_Rimb() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.I_RimbColumn), dt760_032.I_RimbColumn.ColumnName, False)
      End Get
            Set(ByVal Value As Long)
        Me.SetField(Me(dt760_032.I_RimbColumn), Value, dt760_032.I_RimbColumn.ColumnName)
      End Set
    End Property
    Public Shadows ReadOnly Property I_Rimb(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.I_RimbColumn), dt760_032.I_RimbColumn.ColumnName, bolNegative)
      End Get
    End Property
        Public Shadows Property I_Comp() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.I_CompColumn), dt760_032.I_CompColumn.ColumnName, False)
      End Get
            Set(ByVal Value As Long)
        Me.SetField(Me(dt760_032.I_CompColumn), Value, dt760_032.I_CompColumn.ColumnName)
      End Set
    End Property
    Public Shadows ReadOnly Property I_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.I_CompColumn), dt760_032.I_CompColumn.ColumnName, bolNegative)
      End Get
    End Property
        Public Shadows Property I_SaldoVersato() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_032.I_SaldoVersatoColumn), dt760_032.I_SaldoVersatoColumn.ColumnName, False)
      End Get
            Set(ByVal Value As Long)
        ' The setter adds no range or sign checks of its own. On assignment, SetField receives the
        ' value together with the cell and the column name, both taken from I_SaldoVersatoColumn,
        ' and whatever SetField does with them is all that happens, as for every setter in this
        ' class.
        Me.SetField(Me(dt760_032.I_SaldoVersatoColumn), Value, dt760_032.I_SaldoVersatoColumn.ColumnName)
      End Set
    End Property
  End Class

End Class
