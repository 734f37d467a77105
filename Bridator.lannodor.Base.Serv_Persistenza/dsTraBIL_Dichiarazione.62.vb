' Exposes the columns of the row's dtBIL_005 table as typed properties on _BIL_005Row, a nested
' partial row class of the dsTraBIL_Dichiarazione data set. Every Long column gets two overloads:
' a read/write property and a read-only one that takes bolNegative. Reads go through GetFieldlong,
' GetFieldString or GetFieldShort, and writes go through SetField(Of T). Each of these calls gets
' the cell value, read with the row's column indexer, and the column's name. The properties keep
' no state of their own, so every get and set goes straight to the underlying row.
Option Explicit On
Option Strict On


Partial Public Class dsTraBIL_Dichiarazione
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class _BIL_005Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

  ''' <summary>
  ''' The parameterless getter passes False as the third argument to GetFieldlong, so reading
  ''' BI5Oneri gives the same result as BI5Oneri(False). The two overloads differ only in that flag.
  ''' </summary>
  Public Overloads Property BI5Oneri() As Long
    Get
      ' The cell and bridator column name are passed as two separate arguments. When copying this
      ' pattern for a new field, both must point at the same column, since nothing here ties
      ' them together.
      Return GetFieldlong( Me(Me.dtBIL_005.BI5OneriColumn), Me.dtBIL_005.BI5OneriColumn.ColumnName, False)
    End Get
    Set( ByVal Value As Long)
          ' Me(column) goes through the row's default indexer and returns the cell's current value
          ' as Object. So SetField receives the present value, the new Value and the column name
          ' in that order. The Of Long type argument must match the property type: under Option
          ' Strict On, a different column type needs an explicit conversion here rather than an
          ' implicit one.
          SetField(Of Long)(Me(Me.dtBIL_005.BI5OneriColumn), Value, dtBIL_005.BI5OneriColumn.ColumnName)
    End Set
  End Property
  ''' <summary>
  ''' The caller's flag is passed unchanged to GetFieldlong as its third argument. This overload has
  ''' no setter, so all assignments must use the parameterless form of the property.
  ''' </summary>
  Public Overloads ReadOnly Property BI5Oneri(ByVal bolNegative As Boolean) As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.BI5OneriColumn), Me.dtBIL_005.BI5OneriColumn.ColumnName, bolNegative)
    End Get
  End Property
  ''' <summary>
  ''' BIAltre repeats the BI5Oneri pattern with BIAltreColumn. In every Long property below, the
  ''' column appears three times in the getter pair and twice in the setter. A copy-paste slip in
  ''' any one of those references reads or writes a different cell than the property name suggests.
  ''' </summary>
  Public Overloads Property BIAltre() As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.BIAltreColumn), Me.dtBIL_005.BIAltreColumn.ColumnName, False)
    End Get
    Set( ByVal Value As Long)
          SetField(Of Long)(Me(Me.dtBIL_005.BIAltreColumn), Value, dtBIL_005.BIAltreColumn.ColumnName)
    End Set
  End Property
  Public Overloads ReadOnly Property BIAltre(ByVal bolNegative As Boolean) As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.BIAltreColumn), Me.dtBIL_005.BIAltreColumn.ColumnName, bolNegative)
    End Get
  End Property
  ''' <summary>
  ''' BII1Oneri through BII5Oneri form a numbered run of otherwise identical properties. Each is
  ''' bound to the column with the matching name, and each pairs a read/write property with a
  ''' flag-taking read-only overload.
  ''' </summary>
  Public Overloads Property BII1Oneri() As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.BII1OneriColumn), Me.dtBIL_005.BII1OneriColumn.ColumnName, False)
    End Get
    Set( ByVal Value As Long)
          SetField(Of Long)(Me(Me.dtBIL_005.BII1OneriColumn), Value, dtBIL_005.BII1OneriColumn.ColumnName)
    End Set
  End Property
  Public Overloads ReadOnly Property BII1Oneri(ByVal bolNegative As Boolean) As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.BII1OneriColumn), Me.dtBIL_005.BII1OneriColumn.ColumnName, bolNegative)
    End Get
  End Property
  Public Overloads Property BII2Oneri() As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.BII2OneriColumn), Me.dtBIL_005.BII2OneriColumn.ColumnName, False)
    End Get
    Set( ByVal Value As Long)
          SetField(Of Long)(Me(Me.dtBIL_005.BII2OneriColumn), Value, dtBIL_005.BII2OneriColumn.ColumnName)
    End Set
  End Property
  Public Overloads ReadOnly Property BII2Oneri(ByVal bolNegative As Boolean) As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.BII2OneriColumn), Me.dtBIL_005.BII2OneriColumn.ColumnName, bolNegative)
    End Get
  End Property
  Public Overloads Property BII3Oneri() As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.BII3OneriColumn), Me.dtBIL_005.BII3OneriColumn.ColumnName, False)
    End Get
    Set( ByVal Value As Long)
          SetField(Of Long)(Me(Me.dtBIL_005.BII3OneriColumn), Value, dtBIL_005.BII3OneriColumn.ColumnName)
    End Set
  End Property
  Public Overloads ReadOnly Property BII3Oneri(ByVal bolNegative As Boolean) As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.BII3OneriColumn), Me.dtBIL_005.BII3OneriColumn.ColumnName, bolNegative)
    End Get
  End Property
  Public Overloads Property BII4Oneri() As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.BII4OneriColumn), Me.dtBIL_005.BII4OneriColumn.ColumnName, False)
    End Get
    Set( ByVal Value As Long)
          SetField(Of Long)(Me(Me.dtBIL_005.BII4OneriColumn), Value, dtBIL_005.BII4OneriColumn.ColumnName)
    End Set
  End Property
  Public Overloads ReadOnly Property BII4Oneri(ByVal bolNegative As Boolean) As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.BII4OneriColumn), Me.dtBIL_005.BII4OneriColumn.ColumnName, bolNegative)
    End Get
  End Property
  Public Overloads Property BII5Oneri() As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.BII5OneriColumn), Me.dtBIL_005.BII5OneriColumn.ColumnName, False)
    End Get
    Set( ByVal Value As Long)
          SetField(Of Long)(Me(Me.dtBIL_005.BII5OneriColumn), Value, dtBIL_005.BII5OneriColumn.ColumnName)
    End Set
  End Property
  Public Overloads ReadOnly Property BII5Oneri(ByVal bolNegative As Boolean) As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.BII5OneriColumn), Me.dtBIL_005.BII5OneriColumn.ColumnName, bolNegative)
    End Get
  End Property
  ''' <summary>
  ''' ProdottiOneri, LavoriOneri, ProdFinitiOneri and AccontiOneri keep the same shape. A new Long
  ''' field added here needs both overloads marked Overloads, since Visual Basic requires the
  ''' keyword on all of them once one carries it.
  ''' </summary>
  Public Overloads Property ProdottiOneri() As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.ProdottiOneriColumn), Me.dtBIL_005.ProdottiOneriColumn.ColumnName, False)
    End Get
    Set( ByVal Value As Long)
          SetField(Of Long)(Me(Me.dtBIL_005.ProdottiOneriColumn), Value, dtBIL_005.ProdottiOneriColumn.ColumnName)
    End Set
  End Property
  Public Overloads ReadOnly Property ProdottiOneri(ByVal bolNegative As Boolean) As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.ProdottiOneriColumn), Me.dtBIL_005.ProdottiOneriColumn.ColumnName, bolNegative)
    End Get
  End Property
  Public Overloads Property LavoriOneri() As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.LavoriOneriColumn), Me.dtBIL_005.LavoriOneriColumn.ColumnName, False)
    End Get
    Set( ByVal Value As Long)
          SetField(Of Long)(Me(Me.dtBIL_005.LavoriOneriColumn), Value, dtBIL_005.LavoriOneriColumn.ColumnName)
    End Set
  End Property
  Public Overloads ReadOnly Property LavoriOneri(ByVal bolNegative As Boolean) As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.LavoriOneriColumn), Me.dtBIL_005.LavoriOneriColumn.ColumnName, bolNegative)
    End Get
  End Property
  Public Overloads Property ProdFinitiOneri() As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.ProdFinitiOneriColumn), Me.dtBIL_005.ProdFinitiOneriColumn.ColumnName, False)
    End Get
    Set( ByVal Value As Long)
          SetField(Of Long)(Me(Me.dtBIL_005.ProdFinitiOneriColumn), Value, dtBIL_005.ProdFinitiOneriColumn.ColumnName)
    End Set
  End Property
  Public Overloads ReadOnly Property ProdFinitiOneri(ByVal bolNegative As Boolean) As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.ProdFinitiOneriColumn), Me.dtBIL_005.ProdFinitiOneriColumn.ColumnName, bolNegative)
    End Get
  End Property
  Public Overloads Property AccontiOneri() As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.AccontiOneriColumn), Me.dtBIL_005.AccontiOneriColumn.ColumnName, False)
    End Get
    Set( ByVal Value As Long)
          SetField(Of Long)(Me(Me.dtBIL_005.AccontiOneriColumn), Value, dtBIL_005.AccontiOneriColumn.ColumnName)
    End Set
  End Property
  Public Overloads ReadOnly Property AccontiOneri(ByVal bolNegative As Boolean) As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.AccontiOneriColumn), Me.dtBIL_005.AccontiOneriColumn.ColumnName, bolNegative)
    End Get
  End Property
  ''' <summary>
  ''' TotaleOneri is read and written directly from its own column, just like the others. This
  ''' property does not derive its value from the other Oneri properties, so a value set here is
  ''' stored as given.
  ''' </summary>
  Public Overloads Property TotaleOneri() As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.TotaleOneriColumn), Me.dtBIL_005.TotaleOneriColumn.ColumnName, False)
    End Get
    Set( ByVal Value As Long)
          SetField(Of Long)(Me(Me.dtBIL_005.TotaleOneriColumn), Value, dtBIL_005.TotaleOneriColumn.ColumnName)
    End Set
  End Property
  Public Overloads ReadOnly Property TotaleOneri(ByVal bolNegative As Boolean) As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.TotaleOneriColumn), Me.dtBIL_005.TotaleOneriColumn.ColumnName, bolNegative)
    End Get
  End Property
  ''' <summary>
  ''' BIOneriAbb, BIIOneriAbb and RimOneriAbb complete the Long group with the same pair of
  ''' overloads. The flag again affects only what GetFieldlong returns, never what SetField stores.
  ''' </summary>
  Public Overloads Property BIOneriAbb() As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.BIOneriAbbColumn), Me.dtBIL_005.BIOneriAbbColumn.ColumnName, False)
    End Get
    Set( ByVal Value As Long)
          SetField(Of Long)(Me(Me.dtBIL_005.BIOneriAbbColumn), Value, dtBIL_005.BIOneriAbbColumn.ColumnName)
    End Set
  End Property
  Public Overloads ReadOnly Property BIOneriAbb(ByVal bolNegative As Boolean) As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.BIOneriAbbColumn), Me.dtBIL_005.BIOneriAbbColumn.ColumnName, bolNegative)
    End Get
  End Property
  Public Overloads Property BIIOneriAbb() As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.BIIOneriAbbColumn), Me.dtBIL_005.BIIOneriAbbColumn.ColumnName, False)
    End Get
    Set( ByVal Value As Long)
          SetField(Of Long)(Me(Me.dtBIL_005.BIIOneriAbbColumn), Value, dtBIL_005.BIIOneriAbbColumn.ColumnName)
    End Set
  End Property
  Public Overloads ReadOnly Property BIIOneriAbb(ByVal bolNegative As Boolean) As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.BIIOneriAbbColumn), Me.dtBIL_005.BIIOneriAbbColumn.ColumnName, bolNegative)
    End Get
  End Property
  Public Overloads Property RimOneriAbb() As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.RimOneriAbbColumn), Me.dtBIL_005.RimOneriAbbColumn.ColumnName, False)
    End Get
    Set( ByVal Value As Long)
          SetField(Of Long)(Me(Me.dtBIL_005.RimOneriAbbColumn), Value, dtBIL_005.RimOneriAbbColumn.ColumnName)
    End Set
  End Property
  Public Overloads ReadOnly Property RimOneriAbb(ByVal bolNegative As Boolean) As Long
    Get
      Return GetFieldlong( Me(Me.dtBIL_005.RimOneriAbbColumn), Me.dtBIL_005.RimOneriAbbColumn.ColumnName, bolNegative)
    End Get
  End Property
  ''' <summary>
  ''' Text columns use a single property without Overloads and have no bolNegative variant.
  ''' GetFieldString takes only the cell value and the column name, so there is no third argument to
  ''' keep consistent.
  ''' </summary>
  Public Property CommentoOneri() As String
    Get
      Return GetFieldString(Me(Me.dtBIL_005.CommentoOneriColumn), Me.dtBIL_005.CommentoOneriColumn.ColumnName)
    End Get
    Set(ByVal Value As String)
      ' Like the Long setters, this passes the current cell value ahead of the new string. The Of
      ' String type argument is what selects the generic SetField for text.
      SetField(Of String)(Me(Me.dtBIL_005.CommentoOneriColumn), Value, dtBIL_005.CommentoOneriColumn.ColumnName)
    End Set
  End Property
  Public Property CommentoAttivo() As String
    Get
      Return GetFieldString(Me(Me.dtBIL_005.CommentoAttivoColumn), Me.dtBIL_005.CommentoAttivoColumn.ColumnName)
    End Get
    Set(ByVal Value As String)
      SetField(Of String)(Me(Me.dtBIL_005.CommentoAttivoColumn), Value, dtBIL_005.CommentoAttivoColumn.ColumnName)
    End Set
  End Property
  ''' <summary>
  ''' EscludiBIIIGeo is held as Short and read through GetFieldShort, which takes no flag. The
  ''' property exposes the stored number itself rather than turning it into a Boolean.
  ''' </summary>
  Public Property EscludiBIIIGeo() As Short
    Get
      Return GetFieldShort(Me(Me.dtBIL_005.EscludiBIIIGeoColumn), Me.dtBIL_005.EscludiBIIIGeoColumn.ColumnName)
    End Get
    Set(ByVal Value As Short)
      ' The Of Short type argument has to stay in step with the property's Short type. Under
      ' Option Strict On, passing a wider value such as an Integer would not compile without an
      ' explicit conversion.
      SetField(Of Short)(Me(Me.dtBIL_005.EscludiBIIIGeoColumn), Value, dtBIL_005.EscludiBIIIGeoColumn.ColumnName)
    End Set
  End Property

End Class

End Class
