' Exposes the fields of one row of the ds760_168 dataset as typed properties, with each value read
' and written through helper methods inherited from DataRowBase. Every field comes as a pair: a
' read-write property and a read-only overload that takes a Boolean and passes it on to the same
' getter helper. Columns are located through members of dt760_168. The cell value and the column's
' name travel together into each helper call. Sixteen fields are Long and the last three are
' Decimal.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
Imports System.xml
Imports System.Xml.Serialization

Partial Public Class ds760_168

    Inherits DataSetBase


#Region "Row"
Partial Public Class _760_168Row
    Inherits DataRowBase


#Region "Proprieta'"
''' <summary>
''' GN19 is read and written only through the inherited helpers, not by casting Me(column) directly.
''' The getter and the setter each hand over the cell together with its ColumnName, so the helper
''' always receives both.
''' </summary>
Public Property GN19() As Long
  Get
    ' Me(dt760_168.GN19Column) uses the DataRow indexer keyed by DataColumn, which yields the cell
    ' as Object. GetFieldlong turns that Object into the Long returned here.
    Return GetFieldlong(Me(dt760_168.GN19Column), dt760_168.GN19Column.ColumnName)
  End Get
  Set(ByVal Value As Long)
    ' The same SetField name is used for the Decimal fields further down. Here Value arrives as
    ' Long, so the property's declared type decides what is handed over.
    SetField(Me(dt760_168.GN19Column), Value, dt760_168.GN19Column.ColumnName)
  End Set
End Property
''' <summary>
''' This overload shares the name GN19 and differs only by its Boolean parameter. VB picks it when
''' an argument is supplied, as in row.GN19(True), while row.GN19 with no argument resolves to the
''' read-write form above. It has no setter, so writes go only through the parameterless property.
''' </summary>
Public ReadOnly Property GN19(ByVal bolNegative As Boolean) As Long
  Get
    ' bolNegative is not examined here. It is forwarded unchanged as the third argument of
    ' GetFieldlong, so its effect on the result depends on that helper alone.
    Return GetFieldlong(Me(dt760_168.GN19Column), dt760_168.GN19Column.ColumnName, bolNegative)
  End Get
End Property
''' <summary>
''' Each Long field from here on repeats the GN19 pattern. Adding a field needs a matching Column
''' member on dt760_168 as well as both properties, or the reference to the Column member will not
''' compile.
''' </summary>
Public Property GN21DaRK17() As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21DaRK17Column), dt760_168.GN21DaRK17Column.ColumnName)
  End Get
  Set(ByVal Value As Long)
    SetField(Me(dt760_168.GN21DaRK17Column), Value, dt760_168.GN21DaRK17Column.ColumnName)
  End Set
End Property
''' <summary>
''' Like every overload in this class, this one reads the same column as its read-write twin and
''' differs only in the extra flag passed to the getter helper.
''' </summary>
Public ReadOnly Property GN21DaRK17(ByVal bolNegative As Boolean) As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21DaRK17Column), dt760_168.GN21DaRK17Column.ColumnName, bolNegative)
  End Get
End Property
Public Property GN21DaRF() As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21DaRFColumn), dt760_168.GN21DaRFColumn.ColumnName)
  End Get
  Set(ByVal Value As Long)
    SetField(Me(dt760_168.GN21DaRFColumn), Value, dt760_168.GN21DaRFColumn.ColumnName)
  End Set
End Property
Public ReadOnly Property GN21DaRF(ByVal bolNegative As Boolean) As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21DaRFColumn), dt760_168.GN21DaRFColumn.ColumnName, bolNegative)
  End Get
End Property
Public Property GN21DaRK18() As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21DaRK18Column), dt760_168.GN21DaRK18Column.ColumnName)
  End Get
  Set(ByVal Value As Long)
    SetField(Me(dt760_168.GN21DaRK18Column), Value, dt760_168.GN21DaRK18Column.ColumnName)
  End Set
End Property
Public ReadOnly Property GN21DaRK18(ByVal bolNegative As Boolean) As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21DaRK18Column), dt760_168.GN21DaRK18Column.ColumnName, bolNegative)
  End Get
End Property
Public Property GN21DaRS462() As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21DaRS462Column), dt760_168.GN21DaRS462Column.ColumnName)
  End Get
  Set(ByVal Value As Long)
    SetField(Me(dt760_168.GN21DaRS462Column), Value, dt760_168.GN21DaRS462Column.ColumnName)
  End Set
End Property
Public ReadOnly Property GN21DaRS462(ByVal bolNegative As Boolean) As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21DaRS462Column), dt760_168.GN21DaRS462Column.ColumnName, bolNegative)
  End Get
End Property
''' <summary>
''' The column accessor name is the property name with Column appended, for example GN21DaRF68c9 and
''' GN21DaRF68c9Column. Renaming one without the other breaks the reference.
''' </summary>
Public Property GN21DaRF68c9() As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21DaRF68c9Column), dt760_168.GN21DaRF68c9Column.ColumnName)
  End Get
  Set(ByVal Value As Long)
    SetField(Me(dt760_168.GN21DaRF68c9Column), Value, dt760_168.GN21DaRF68c9Column.ColumnName)
  End Set
End Property
Public ReadOnly Property GN21DaRF68c9(ByVal bolNegative As Boolean) As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21DaRF68c9Column), dt760_168.GN21DaRF68c9Column.ColumnName, bolNegative)
  End Get
End Property
''' <summary>
''' GN21DaRL4c10 follows the same Long get/set pair as the fields above, with no conversion of its
''' own.
''' </summary>
Public Property GN21DaRL4c10() As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21DaRL4c10Column), dt760_168.GN21DaRL4c10Column.ColumnName)
  End Get
  Set(ByVal Value As Long)
    SetField(Me(dt760_168.GN21DaRL4c10Column), Value, dt760_168.GN21DaRL4c10Column.ColumnName)
  End Set
End Property
Public ReadOnly Property GN21DaRL4c10(ByVal bolNegative As Boolean) As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21DaRL4c10Column), dt760_168.GN21DaRL4c10Column.ColumnName, bolNegative)
  End Get
End Property
Public Property GN21DaRN22c4() As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21DaRN22c4Column), dt760_168.GN21DaRN22c4Column.ColumnName)
  End Get
  Set(ByVal Value As Long)
    SetField(Me(dt760_168.GN21DaRN22c4Column), Value, dt760_168.GN21DaRN22c4Column.ColumnName)
  End Set
End Property
Public ReadOnly Property GN21DaRN22c4(ByVal bolNegative As Boolean) As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21DaRN22c4Column), dt760_168.GN21DaRN22c4Column.ColumnName, bolNegative)
  End Get
End Property
Public Property GN21Ecc() As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21EccColumn), dt760_168.GN21EccColumn.ColumnName)
  End Get
  Set(ByVal Value As Long)
    SetField(Me(dt760_168.GN21EccColumn), Value, dt760_168.GN21EccColumn.ColumnName)
  End Set
End Property
Public ReadOnly Property GN21Ecc(ByVal bolNegative As Boolean) As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21EccColumn), dt760_168.GN21EccColumn.ColumnName, bolNegative)
  End Get
End Property
''' <summary>
''' GN21Vers is stored and returned as Long like its neighbours. Any range checking or null handling
''' is left to GetFieldlong and SetField.
''' </summary>
Public Property GN21Vers() As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21VersColumn), dt760_168.GN21VersColumn.ColumnName)
  End Get
  Set(ByVal Value As Long)
    SetField(Me(dt760_168.GN21VersColumn), Value, dt760_168.GN21VersColumn.ColumnName)
  End Set
End Property
Public ReadOnly Property GN21Vers(ByVal bolNegative As Boolean) As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21VersColumn), dt760_168.GN21VersColumn.ColumnName, bolNegative)
  End Get
End Property
Public Property GN21AccComp() As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21AccCompColumn), dt760_168.GN21AccCompColumn.ColumnName)
  End Get
  Set(ByVal Value As Long)
    SetField(Me(dt760_168.GN21AccCompColumn), Value, dt760_168.GN21AccCompColumn.ColumnName)
  End Set
End Property
Public ReadOnly Property GN21AccComp(ByVal bolNegative As Boolean) As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21AccCompColumn), dt760_168.GN21AccCompColumn.ColumnName, bolNegative)
  End Get
End Property
Public Property GN21AccCed() As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21AccCedColumn), dt760_168.GN21AccCedColumn.ColumnName)
  End Get
  Set(ByVal Value As Long)
    SetField(Me(dt760_168.GN21AccCedColumn), Value, dt760_168.GN21AccCedColumn.ColumnName)
  End Set
End Property
Public ReadOnly Property GN21AccCed(ByVal bolNegative As Boolean) As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21AccCedColumn), dt760_168.GN21AccCedColumn.ColumnName, bolNegative)
  End Get
End Property
''' <summary>
''' The underscore in GN21_NXSezIX is part of the name in both the property and its accessor
''' GN21_NXSezIXColumn. The two must stay spelled alike.
''' </summary>
Public Property GN21_NXSezIX() As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21_NXSezIXColumn), dt760_168.GN21_NXSezIXColumn.ColumnName)
  End Get
  Set(ByVal Value As Long)
    SetField(Me(dt760_168.GN21_NXSezIXColumn), Value, dt760_168.GN21_NXSezIXColumn.ColumnName)
  End Set
End Property
Public ReadOnly Property GN21_NXSezIX(ByVal bolNegative As Boolean) As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21_NXSezIXColumn), dt760_168.GN21_NXSezIXColumn.ColumnName, bolNegative)
  End Get
End Property
Public Property GN21Riduzione() As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21RiduzioneColumn), dt760_168.GN21RiduzioneColumn.ColumnName)
  End Get
  Set(ByVal Value As Long)
    SetField(Me(dt760_168.GN21RiduzioneColumn), Value, dt760_168.GN21RiduzioneColumn.ColumnName)
  End Set
End Property
Public ReadOnly Property GN21Riduzione(ByVal bolNegative As Boolean) As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21RiduzioneColumn), dt760_168.GN21RiduzioneColumn.ColumnName, bolNegative)
  End Get
End Property
Public Property GN21RecImpSos() As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21RecImpSosColumn), dt760_168.GN21RecImpSosColumn.ColumnName)
  End Get
  Set(ByVal Value As Long)
    SetField(Me(dt760_168.GN21RecImpSosColumn), Value, dt760_168.GN21RecImpSosColumn.ColumnName)
  End Set
End Property
Public ReadOnly Property GN21RecImpSos(ByVal bolNegative As Boolean) As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21RecImpSosColumn), dt760_168.GN21RecImpSosColumn.ColumnName, bolNegative)
  End Get
End Property
''' <summary>
''' GN21CreRecupero is the last Long field. The fields after it switch to Decimal.
''' </summary>
Public Property GN21CreRecupero() As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21CreRecuperoColumn), dt760_168.GN21CreRecuperoColumn.ColumnName)
  End Get
  Set(ByVal Value As Long)
    SetField(Me(dt760_168.GN21CreRecuperoColumn), Value, dt760_168.GN21CreRecuperoColumn.ColumnName)
  End Set
End Property
Public ReadOnly Property GN21CreRecupero(ByVal bolNegative As Boolean) As Long
  Get
    Return GetFieldlong(Me(dt760_168.GN21CreRecuperoColumn), dt760_168.GN21CreRecuperoColumn.ColumnName, bolNegative)
  End Get
End Property
''' <summary>
''' From GN21IAccDov onward, values are Decimal and are read with GetFieldDec instead of
''' GetFieldlong. Changing a column between Long and Decimal means changing the helper and both
''' property signatures together.
''' </summary>
Public Property GN21IAccDov() As Decimal
  Get
    Return GetFieldDec(Me(dt760_168.GN21IAccDovColumn), dt760_168.GN21IAccDovColumn.ColumnName)
  End Get
  Set(ByVal Value As Decimal)
    ' SetField receives a Decimal here, while the same call above receives a Long. The helper
    ' therefore accepts both numeric types under one name.
    SetField(Me(dt760_168.GN21IAccDovColumn), Value, dt760_168.GN21IAccDovColumn.ColumnName)
  End Set
End Property
''' <summary>
''' The Decimal overload forwards bolNegative to GetFieldDec in the same position that the Long
''' overloads use with GetFieldlong.
''' </summary>
Public ReadOnly Property GN21IAccDov(ByVal bolNegative As Boolean) As Decimal
  Get
    Return GetFieldDec(Me(dt760_168.GN21IAccDovColumn), dt760_168.GN21IAccDovColumn.ColumnName, bolNegative)
  End Get
End Property
Public Property GN21IAccVer() As Decimal
  Get
    Return GetFieldDec(Me(dt760_168.GN21IAccVerColumn), dt760_168.GN21IAccVerColumn.ColumnName)
  End Get
  Set(ByVal Value As Decimal)
    SetField(Me(dt760_168.GN21IAccVerColumn), Value, dt760_168.GN21IAccVerColumn.ColumnName)
  End Set
End Property
''' <summary>
''' GN21IAccVer mirrors GN21IAccDov in type and helpers. Only the column it targets differs.
''' </summary>
Public ReadOnly Property GN21IAccVer(ByVal bolNegative As Boolean) As Decimal
  Get
    Return GetFieldDec(Me(dt760_168.GN21IAccVerColumn), dt760_168.GN21IAccVerColumn.ColumnName, bolNegative)
  End Get
End Property
Public Property GN21IIAccDov() As Decimal
  Get
    Return GetFieldDec(Me(dt760_168.GN21IIAccDovColumn), dt760_168.GN21IIAccDovColumn.ColumnName)
  End Get
  Set(ByVal Value As Decimal)
    SetField(Me(dt760_168.GN21IIAccDovColumn), Value, dt760_168.GN21IIAccDovColumn.ColumnName)
  End Set
End Property
''' <summary>
''' GN21IIAccDov is the final field of the row. Its read-only overload completes the pattern, so
''' every field in this class can be read either plainly or with the Boolean flag.
''' </summary>
Public ReadOnly Property GN21IIAccDov(ByVal bolNegative As Boolean) As Decimal
  Get
    Return GetFieldDec(Me(dt760_168.GN21IIAccDovColumn), dt760_168.GN21IIAccDovColumn.ColumnName, bolNegative)
  End Get
End Property
#End Region


End Class ' Row
#End Region


End Class ' dataset
