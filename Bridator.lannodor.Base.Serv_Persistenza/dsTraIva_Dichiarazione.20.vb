' Gives typed access to one row of the dtIVA_016 table in the dsTraIva_Dichiarazione dataset, so
' callers read and write fields through named properties instead of raw cells. Every getter takes
' the cell through the row indexer with a column object from dtIVA_016 and passes it, with that
' column's name, to a typed reader inherited from DataRowBase. Every setter passes the cell, the
' new value and the column name to the inherited SetField. The numbered fields run from E1Imp to
' E8Imp, with an Iva partner for E1 to E7. Each Long field also has a read-only overload that adds
' a Boolean flag to the read.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
   Inherits DataSetBase

Partial Public Class _IVA_016Row
   Inherits DataRowBase

   ''' <summary>
   ''' The getter only forwards to GetFieldString, so how an empty or missing cell turns into a
   ''' String is decided there, not in this property.
   ''' </summary>
   Public Property ChiavePadre() As String
      Get
         Return Me.GetFieldString(Me(Me.dtIVA_016.ChiavePadreColumn), Me.dtIVA_016.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal value As String)
         ' The property does no checking or trimming of its own, so any rule on the stored text
         ' belongs to SetField.
         Me.SetField(Me(Me.dtIVA_016.ChiavePadreColumn), value, Me.dtIVA_016.ChiavePadreColumn.ColumnName)
      End Set
   End Property
   Public Property ChiaveCustom() As String
      Get
         Return Me.GetFieldString(Me(Me.dtIVA_016.ChiaveCustomColumn), Me.dtIVA_016.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
         Me.SetField(Me(Me.dtIVA_016.ChiaveCustomColumn), value, Me.dtIVA_016.ChiaveCustomColumn.ColumnName)
      End Set
   End Property
   ''' <summary>
   ''' ForzaDati follows the same string pattern as the two keys above and reads and writes only
   ''' ForzaDatiColumn.
   ''' </summary>
   Public Property ForzaDati() As String
      Get
         Return Me.GetFieldString(Me(Me.dtIVA_016.ForzaDatiColumn), Me.dtIVA_016.ForzaDatiColumn.ColumnName)
      End Get
      Set(ByVal value As String)
         Me.SetField(Me(Me.dtIVA_016.ForzaDatiColumn), value, Me.dtIVA_016.ForzaDatiColumn.ColumnName)
      End Set
   End Property
   ''' <summary>
   ''' The property type is Short, so a caller assigning a wider integer is narrowed at the call
   ''' site before SetField runs. The getter goes through GetFieldShort rather than GetFieldLong.
   ''' </summary>
   Public Property CalcE() As Short
      Get
         Return Me.GetFieldShort(Me(Me.dtIVA_016.CalcEColumn), Me.dtIVA_016.CalcEColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
         Me.SetField(Me(Me.dtIVA_016.CalcEColumn), value, Me.dtIVA_016.CalcEColumn.ColumnName)
      End Set
   End Property
   ''' <summary>
   ''' Long fields use GetFieldLong. This property and the overload below read the same column and
   ''' differ only in the extra argument given to the reader.
   ''' </summary>
   Public Property E1Imp() As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E1ImpColumn), Me.dtIVA_016.E1ImpColumn.ColumnName)
      End Get
      Set(ByVal value As Long)
         Me.SetField(Me(Me.dtIVA_016.E1ImpColumn), value, Me.dtIVA_016.E1ImpColumn.ColumnName)
      End Set
   End Property
   ''' <summary>
   ''' VB picks this overload when the caller passes a Boolean, as in E1Imp(True). That flag becomes
   ''' the third argument of GetFieldLong unchanged. There is no setter, so writes must go through
   ''' the parameterless E1Imp.
   ''' </summary>
   Public ReadOnly Property E1Imp(ByVal bolNegative As Boolean) As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E1ImpColumn), Me.dtIVA_016.E1ImpColumn.ColumnName, bolNegative)
      End Get
   End Property
   ''' <summary>
   ''' Each Iva accessor follows the same pattern against bridator own column. Keep every Imp and Iva
   ''' pointing at the column with the matching E number, because a mismatched column reads or
   ''' writes the wrong field without any error.
   ''' </summary>
   Public Property E1Iva() As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E1IvaColumn), Me.dtIVA_016.E1IvaColumn.ColumnName)
      End Get
      Set(ByVal value As Long)
         ' The setter targets E1IvaColumn, the same column that both E1Iva getters read.
         Me.SetField(Me(Me.dtIVA_016.E1IvaColumn), value, Me.dtIVA_016.E1IvaColumn.ColumnName)
      End Set
   End Property
   Public ReadOnly Property E1Iva(ByVal bolNegative As Boolean) As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E1IvaColumn), Me.dtIVA_016.E1IvaColumn.ColumnName, bolNegative)
      End Get
   End Property
   ''' <summary>
   ''' E2Imp reads and writes E2ImpColumn, while E2Iva below uses E2IvaColumn. Checked block by
   ''' block, no property in this class shares a column with another.
   ''' </summary>
   Public Property E2Imp() As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E2ImpColumn), Me.dtIVA_016.E2ImpColumn.ColumnName)
      End Get
      Set(ByVal value As Long)
         Me.SetField(Me(Me.dtIVA_016.E2ImpColumn), value, Me.dtIVA_016.E2ImpColumn.ColumnName)
      End Set
   End Property
   ''' <summary>
   ''' The flagged read of E2Imp forwards bolNegative exactly as the E1 overloads do, so callers can
   ''' rely on the same call shape for every numbered Long field.
   ''' </summary>
   Public ReadOnly Property E2Imp(ByVal bolNegative As Boolean) As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E2ImpColumn), Me.dtIVA_016.E2ImpColumn.ColumnName, bolNegative)
      End Get
   End Property
   Public Property E2Iva() As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E2IvaColumn), Me.dtIVA_016.E2IvaColumn.ColumnName)
      End Get
      Set(ByVal value As Long)
         Me.SetField(Me(Me.dtIVA_016.E2IvaColumn), value, Me.dtIVA_016.E2IvaColumn.ColumnName)
      End Set
   End Property
   Public ReadOnly Property E2Iva(ByVal bolNegative As Boolean) As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E2IvaColumn), Me.dtIVA_016.E2IvaColumn.ColumnName, bolNegative)
      End Get
   End Property
   ''' <summary>
   ''' E3 repeats the pair of read-write properties and the pair of flagged read-only overloads,
   ''' each bound only to its own E3 column.
   ''' </summary>
   Public Property E3Imp() As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E3ImpColumn), Me.dtIVA_016.E3ImpColumn.ColumnName)
      End Get
      Set(ByVal value As Long)
         Me.SetField(Me(Me.dtIVA_016.E3ImpColumn), value, Me.dtIVA_016.E3ImpColumn.ColumnName)
      End Set
   End Property
   Public ReadOnly Property E3Imp(ByVal bolNegative As Boolean) As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E3ImpColumn), Me.dtIVA_016.E3ImpColumn.ColumnName, bolNegative)
      End Get
   End Property
   Public Property E3Iva() As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E3IvaColumn), Me.dtIVA_016.E3IvaColumn.ColumnName)
      End Get
      Set(ByVal value As Long)
         Me.SetField(Me(Me.dtIVA_016.E3IvaColumn), value, Me.dtIVA_016.E3IvaColumn.ColumnName)
      End Set
   End Property
   Public ReadOnly Property E3Iva(ByVal bolNegative As Boolean) As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E3IvaColumn), Me.dtIVA_016.E3IvaColumn.ColumnName, bolNegative)
      End Get
   End Property
   ''' <summary>
   ''' For E4 the getter, setter and flagged overload of each field all name the same column twice:
   ''' once to fetch the cell and once for ColumnName. Both must change together if a column is
   ''' renamed.
   ''' </summary>
   Public Property E4Imp() As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E4ImpColumn), Me.dtIVA_016.E4ImpColumn.ColumnName)
      End Get
      Set(ByVal value As Long)
         Me.SetField(Me(Me.dtIVA_016.E4ImpColumn), value, Me.dtIVA_016.E4ImpColumn.ColumnName)
      End Set
   End Property
   Public ReadOnly Property E4Imp(ByVal bolNegative As Boolean) As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E4ImpColumn), Me.dtIVA_016.E4ImpColumn.ColumnName, bolNegative)
      End Get
   End Property
   Public Property E4Iva() As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E4IvaColumn), Me.dtIVA_016.E4IvaColumn.ColumnName)
      End Get
      Set(ByVal value As Long)
         Me.SetField(Me(Me.dtIVA_016.E4IvaColumn), value, Me.dtIVA_016.E4IvaColumn.ColumnName)
      End Set
   End Property
   Public ReadOnly Property E4Iva(ByVal bolNegative As Boolean) As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E4IvaColumn), Me.dtIVA_016.E4IvaColumn.ColumnName, bolNegative)
      End Get
   End Property
   ''' <summary>
   ''' E5Imp and E5Iva keep the pattern. A read through the parameterless property and a read
   ''' through the overload hit the same cell.
   ''' </summary>
   Public Property E5Imp() As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E5ImpColumn), Me.dtIVA_016.E5ImpColumn.ColumnName)
      End Get
      Set(ByVal value As Long)
         Me.SetField(Me(Me.dtIVA_016.E5ImpColumn), value, Me.dtIVA_016.E5ImpColumn.ColumnName)
      End Set
   End Property
   Public ReadOnly Property E5Imp(ByVal bolNegative As Boolean) As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E5ImpColumn), Me.dtIVA_016.E5ImpColumn.ColumnName, bolNegative)
      End Get
   End Property
   Public Property E5Iva() As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E5IvaColumn), Me.dtIVA_016.E5IvaColumn.ColumnName)
      End Get
      Set(ByVal value As Long)
         Me.SetField(Me(Me.dtIVA_016.E5IvaColumn), value, Me.dtIVA_016.E5IvaColumn.ColumnName)
      End Set
   End Property
   Public ReadOnly Property E5Iva(ByVal bolNegative As Boolean) As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E5IvaColumn), Me.dtIVA_016.E5IvaColumn.ColumnName, bolNegative)
      End Get
   End Property
   ''' <summary>
   ''' E6 follows the identical layout. Only the digit in the property and column names differs from
   ''' the blocks above.
   ''' </summary>
   Public Property E6Imp() As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E6ImpColumn), Me.dtIVA_016.E6ImpColumn.ColumnName)
      End Get
      Set(ByVal value As Long)
         Me.SetField(Me(Me.dtIVA_016.E6ImpColumn), value, Me.dtIVA_016.E6ImpColumn.ColumnName)
      End Set
   End Property
   Public ReadOnly Property E6Imp(ByVal bolNegative As Boolean) As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E6ImpColumn), Me.dtIVA_016.E6ImpColumn.ColumnName, bolNegative)
      End Get
   End Property
   Public Property E6Iva() As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E6IvaColumn), Me.dtIVA_016.E6IvaColumn.ColumnName)
      End Get
      Set(ByVal value As Long)
         Me.SetField(Me(Me.dtIVA_016.E6IvaColumn), value, Me.dtIVA_016.E6IvaColumn.ColumnName)
      End Set
   End Property
   Public ReadOnly Property E6Iva(ByVal bolNegative As Boolean) As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E6IvaColumn), Me.dtIVA_016.E6IvaColumn.ColumnName, bolNegative)
      End Get
   End Property
   ''' <summary>
   ''' E7 is the last number that has both an Imp and an Iva field in this class.
   ''' </summary>
   Public Property E7Imp() As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E7ImpColumn), Me.dtIVA_016.E7ImpColumn.ColumnName)
      End Get
      Set(ByVal value As Long)
         Me.SetField(Me(Me.dtIVA_016.E7ImpColumn), value, Me.dtIVA_016.E7ImpColumn.ColumnName)
      End Set
   End Property
   Public ReadOnly Property E7Imp(ByVal bolNegative As Boolean) As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E7ImpColumn), Me.dtIVA_016.E7ImpColumn.ColumnName, bolNegative)
      End Get
   End Property
   Public Property E7Iva() As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E7IvaColumn), Me.dtIVA_016.E7IvaColumn.ColumnName)
      End Get
      Set(ByVal value As Long)
         Me.SetField(Me(Me.dtIVA_016.E7IvaColumn), value, Me.dtIVA_016.E7IvaColumn.ColumnName)
      End Set
   End Property
   Public ReadOnly Property E7Iva(ByVal bolNegative As Boolean) As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E7IvaColumn), Me.dtIVA_016.E7IvaColumn.ColumnName, bolNegative)
      End Get
   End Property
   ''' <summary>
   ''' E8Imp is the final numbered field here. It has the read-write property and the flagged
   ''' read-only overload, with no Iva partner after it.
   ''' </summary>
   Public Property E8Imp() As Long
      Get
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E8ImpColumn), Me.dtIVA_016.E8ImpColumn.ColumnName)
      End Get
      Set(ByVal value As Long)
         Me.SetField(Me(Me.dtIVA_016.E8ImpColumn), value, Me.dtIVA_016.E8ImpColumn.ColumnName)
      End Set
   End Property
   Public ReadOnly Property E8Imp(ByVal bolNegative As Boolean) As Long
      Get
         ' bolNegative is again passed straight through, so a flagged and an unflagged read of
         ' E8Imp differ only by what GetFieldLong does with that flag.
         Return Me.GetFieldLong(Me(Me.dtIVA_016.E8ImpColumn), Me.dtIVA_016.E8ImpColumn.ColumnName, bolNegative)
      End Get
   End Property
End Class

End Class
