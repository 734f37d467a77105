' Exposes the fields of one dt760_034 row as typed properties. Each property reads the cell
' through the row's default indexer and passes it, with its column name, to GetFieldDec or
' GetFieldlong. Most fields come in pairs. One is a read-write property that reads with the flag
' fixed at False and writes through SetField. The other is a read-only overload that takes
' bolNegative and passes the caller's flag on unchanged. Decimal columns go through GetFieldDec,
' and the *_Comp columns go through GetFieldlong as Long. No state is kept in this class: every
' get and set goes straight to the underlying row cell.
Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_034Row
        Inherits DataRowBase

#Region "Private"
#End Region

#Region "Proprieta'"
''' <summary>
''' Only this flagged read-only form is declared for DirCamUniLoc in this class, so the column has
''' no setter here and every read must pass bolNegative.
''' </summary>
Public ReadOnly Property DirCamUniLoc(ByVal bolNegative As Boolean) As Decimal
	Get
		' The cell is fetched by DataColumn object through the row indexer, while ColumnName is
		' passed separately as a string. Every accessor below repeats this pair, so a column
		' renamed in dt760_034 must stay consistent in both.
		Return GetFieldDec(Me(dt760_034.DirCamUniLocColumn), dt760_034.DirCamUniLocColumn.ColumnName, bolNegative)
	End Get
End Property

''' <summary>
''' The parameterless DirCamTot and the DirCamTot(bolNegative) overload read the same column, and
''' the plain form always equals DirCamTot(False).
''' </summary>
Public Property DirCamTot As Decimal
	Get
		Return GetFieldDec(Me(dt760_034.DirCamTotColumn), dt760_034.DirCamTotColumn.ColumnName, False)
	End Get
	Set(ByVal Value As Decimal)
		' SetField takes the column value, then the new value, then the column name. GetFieldDec
		' takes bridator arguments in a different order, so keep this one when adding columns.
		SetField(Me(dt760_034.DirCamTotColumn), value,dt760_034.DirCamTotColumn.ColumnName)
	End Set
End Property

''' <summary>
''' VB picks the overload by its arguments: x.DirCamTot reads the cell with False, while
''' x.DirCamTot(True) reads the same cell and passes True to GetFieldDec.
''' </summary>
Public ReadOnly Property DirCamTot(ByVal bolNegative As Boolean) As Decimal
	Get
		Return GetFieldDec(Me(dt760_034.DirCamTotColumn), dt760_034.DirCamTotColumn.ColumnName, bolNegative)
	End Get
End Property

''' <summary>
''' ImpostaRM and ImpostaRM_IAcc map to separate columns, and each setter writes only its own cell,
''' so any relation between the two values is left to the caller.
''' </summary>
Public Property ImpostaRM As Decimal
	Get
		Return GetFieldDec(Me(dt760_034.ImpostaRMColumn), dt760_034.ImpostaRMColumn.ColumnName, False)
	End Get
	Set(ByVal Value As Decimal)
		SetField(Me(dt760_034.ImpostaRMColumn), value,dt760_034.ImpostaRMColumn.ColumnName)
	End Set
End Property

Public ReadOnly Property ImpostaRM(ByVal bolNegative As Boolean) As Decimal
	Get
		Return GetFieldDec(Me(dt760_034.ImpostaRMColumn), dt760_034.ImpostaRMColumn.ColumnName, bolNegative)
	End Get
End Property

Public Property ImpostaRM_IAcc As Decimal
	Get
		Return GetFieldDec(Me(dt760_034.ImpostaRM_IAccColumn), dt760_034.ImpostaRM_IAccColumn.ColumnName, False)
	End Get
	Set(ByVal Value As Decimal)
		SetField(Me(dt760_034.ImpostaRM_IAccColumn), value,dt760_034.ImpostaRM_IAccColumn.ColumnName)
	End Set
End Property

Public ReadOnly Property ImpostaRM_IAcc(ByVal bolNegative As Boolean) As Decimal
	Get
		Return GetFieldDec(Me(dt760_034.ImpostaRM_IAccColumn), dt760_034.ImpostaRM_IAccColumn.ColumnName, bolNegative)
	End Get
End Property

''' <summary>
''' TotSal is a stored column of its own, and nothing in this class recomputes it when other fields
''' are set.
''' </summary>
Public Property TotSal As Decimal
	Get
		Return GetFieldDec(Me(dt760_034.TotSalColumn), dt760_034.TotSalColumn.ColumnName, False)
	End Get
	Set(ByVal Value As Decimal)
		SetField(Me(dt760_034.TotSalColumn), value,dt760_034.TotSalColumn.ColumnName)
	End Set
End Property

Public ReadOnly Property TotSal(ByVal bolNegative As Boolean) As Decimal
	Get
		Return GetFieldDec(Me(dt760_034.TotSalColumn), dt760_034.TotSalColumn.ColumnName, bolNegative)
	End Get
End Property

''' <summary>
''' The Ac2 properties from here through Ac2AddIres share one shape: a Decimal getter and setter
''' plus a flagged read-only overload. A new column of this kind needs both members, each pointing
''' at the matching dt760_034 column.
''' </summary>
Public Property Ac2Irpeg As Decimal
	Get
		Return GetFieldDec(Me(dt760_034.Ac2IrpegColumn), dt760_034.Ac2IrpegColumn.ColumnName, False)
	End Get
	Set(ByVal Value As Decimal)
		SetField(Me(dt760_034.Ac2IrpegColumn), value,dt760_034.Ac2IrpegColumn.ColumnName)
	End Set
End Property

Public ReadOnly Property Ac2Irpeg(ByVal bolNegative As Boolean) As Decimal
	Get
		Return GetFieldDec(Me(dt760_034.Ac2IrpegColumn), dt760_034.Ac2IrpegColumn.ColumnName, bolNegative)
	End Get
End Property

Public Property Ac2Irap As Decimal
	Get
		Return GetFieldDec(Me(dt760_034.Ac2IrapColumn), dt760_034.Ac2IrapColumn.ColumnName, False)
	End Get
	Set(ByVal Value As Decimal)
		SetField(Me(dt760_034.Ac2IrapColumn), value,dt760_034.Ac2IrapColumn.ColumnName)
	End Set
End Property

Public ReadOnly Property Ac2Irap(ByVal bolNegative As Boolean) As Decimal
	Get
		Return GetFieldDec(Me(dt760_034.Ac2IrapColumn), dt760_034.Ac2IrapColumn.ColumnName, bolNegative)
	End Get
End Property

Public Property Ac2QuadroM As Decimal
	Get
		Return GetFieldDec(Me(dt760_034.Ac2QuadroMColumn), dt760_034.Ac2QuadroMColumn.ColumnName, False)
	End Get
	Set(ByVal Value As Decimal)
		SetField(Me(dt760_034.Ac2QuadroMColumn), value,dt760_034.Ac2QuadroMColumn.ColumnName)
	End Set
End Property

Public ReadOnly Property Ac2QuadroM(ByVal bolNegative As Boolean) As Decimal
	Get
		Return GetFieldDec(Me(dt760_034.Ac2QuadroMColumn), dt760_034.Ac2QuadroMColumn.ColumnName, bolNegative)
	End Get
End Property

''' <summary>
''' Ac2Q48 and Ac2Q49 are independent columns with identical accessors, so a copy-paste slip between
''' their column references would go unnoticed by the compiler.
''' </summary>
Public Property Ac2Q48 As Decimal
	Get
		Return GetFieldDec(Me(dt760_034.Ac2Q48Column), dt760_034.Ac2Q48Column.ColumnName, False)
	End Get
	Set(ByVal Value As Decimal)
		SetField(Me(dt760_034.Ac2Q48Column), value,dt760_034.Ac2Q48Column.ColumnName)
	End Set
End Property

Public ReadOnly Property Ac2Q48(ByVal bolNegative As Boolean) As Decimal
	Get
		Return GetFieldDec(Me(dt760_034.Ac2Q48Column), dt760_034.Ac2Q48Column.ColumnName, bolNegative)
	End Get
End Property

Public Property Ac2Q49 As Decimal
	Get
		Return GetFieldDec(Me(dt760_034.Ac2Q49Column), dt760_034.Ac2Q49Column.ColumnName, False)
	End Get
	Set(ByVal Value As Decimal)
		SetField(Me(dt760_034.Ac2Q49Column), value,dt760_034.Ac2Q49Column.ColumnName)
	End Set
End Property

Public ReadOnly Property Ac2Q49(ByVal bolNegative As Boolean) As Decimal
	Get
		Return GetFieldDec(Me(dt760_034.Ac2Q49Column), dt760_034.Ac2Q49Column.ColumnName, bolNegative)
	End Get
End Property

''' <summary>
''' Ac2MaggIres and Ac2AddIres follow the same pattern, and both the plain and flagged reads hit the
''' same cell.
''' </summary>
Public Property Ac2MaggIres As Decimal
	Get
		Return GetFieldDec(Me(dt760_034.Ac2MaggIresColumn), dt760_034.Ac2MaggIresColumn.ColumnName, False)
	End Get
	Set(ByVal Value As Decimal)
		SetField(Me(dt760_034.Ac2MaggIresColumn), value,dt760_034.Ac2MaggIresColumn.ColumnName)
	End Set
End Property

Public ReadOnly Property Ac2MaggIres(ByVal bolNegative As Boolean) As Decimal
	Get
		Return GetFieldDec(Me(dt760_034.Ac2MaggIresColumn), dt760_034.Ac2MaggIresColumn.ColumnName, bolNegative)
	End Get
End Property

Public Property Ac2AddIres As Decimal
	Get
		Return GetFieldDec(Me(dt760_034.Ac2AddIresColumn), dt760_034.Ac2AddIresColumn.ColumnName, False)
	End Get
	Set(ByVal Value As Decimal)
		SetField(Me(dt760_034.Ac2AddIresColumn), value,dt760_034.Ac2AddIresColumn.ColumnName)
	End Set
End Property

Public ReadOnly Property Ac2AddIres(ByVal bolNegative As Boolean) As Decimal
	Get
		Return GetFieldDec(Me(dt760_034.Ac2AddIresColumn), dt760_034.Ac2AddIresColumn.ColumnName, bolNegative)
	End Get
End Property

''' <summary>
''' TotAccII is likewise a stored Decimal column, and no code here adds up the Ac2 fields into it.
''' </summary>
Public Property TotAccII As Decimal
	Get
		Return GetFieldDec(Me(dt760_034.TotAccIIColumn), dt760_034.TotAccIIColumn.ColumnName, False)
	End Get
	Set(ByVal Value As Decimal)
		SetField(Me(dt760_034.TotAccIIColumn), value,dt760_034.TotAccIIColumn.ColumnName)
	End Set
End Property

Public ReadOnly Property TotAccII(ByVal bolNegative As Boolean) As Decimal
	Get
		Return GetFieldDec(Me(dt760_034.TotAccIIColumn), dt760_034.TotAccIIColumn.ColumnName, bolNegative)
	End Get
End Property

''' <summary>
''' Irpeg_Comp and the following *_Comp properties are Long and read through GetFieldlong instead of
''' GetFieldDec. The flag is handled the same way, with False for the plain form.
''' </summary>
Public Property Irpeg_Comp As Long
	Get
		Return GetFieldlong(Me(dt760_034.Irpeg_CompColumn), dt760_034.Irpeg_CompColumn.ColumnName, False)
	End Get
	Set(ByVal Value As Long)
		' The Long Value is handed to SetField as it is. With Option Strict Off, any conversion
		' that SetField's parameter needs is done implicitly at run time, not checked at compile
		' time.
		SetField(Me(dt760_034.Irpeg_CompColumn), value,dt760_034.Irpeg_CompColumn.ColumnName)
	End Set
End Property

''' <summary>
''' This overload reads the same column as Irpeg_Comp, so passing False gives exactly the
''' parameterless result.
''' </summary>
Public ReadOnly Property Irpeg_Comp(ByVal bolNegative As Boolean) As Long
	Get
		Return GetFieldlong(Me(dt760_034.Irpeg_CompColumn), dt760_034.Irpeg_CompColumn.ColumnName, bolNegative)
	End Get
End Property

Public Property Irap_Comp As Long
	Get
		Return GetFieldlong(Me(dt760_034.Irap_CompColumn), dt760_034.Irap_CompColumn.ColumnName, False)
	End Get
	Set(ByVal Value As Long)
		SetField(Me(dt760_034.Irap_CompColumn), value,dt760_034.Irap_CompColumn.ColumnName)
	End Set
End Property

Public ReadOnly Property Irap_Comp(ByVal bolNegative As Boolean) As Long
	Get
		Return GetFieldlong(Me(dt760_034.Irap_CompColumn), dt760_034.Irap_CompColumn.ColumnName, bolNegative)
	End Get
End Property

''' <summary>
''' K_Comp repeats the Long getter, setter and flagged overload exactly; only the column differs.
''' </summary>
Public Property K_Comp As Long
	Get
		Return GetFieldlong(Me(dt760_034.K_CompColumn), dt760_034.K_CompColumn.ColumnName, False)
	End Get
	Set(ByVal Value As Long)
		SetField(Me(dt760_034.K_CompColumn), value,dt760_034.K_CompColumn.ColumnName)
	End Set
End Property

Public ReadOnly Property K_Comp(ByVal bolNegative As Boolean) As Long
	Get
		Return GetFieldlong(Me(dt760_034.K_CompColumn), dt760_034.K_CompColumn.ColumnName, bolNegative)
	End Get
End Property

''' <summary>
''' I1_Comp and I2_Comp follow the same Long pattern, each bound to its own column.
''' </summary>
Public Property I1_Comp As Long
	Get
		Return GetFieldlong(Me(dt760_034.I1_CompColumn), dt760_034.I1_CompColumn.ColumnName, False)
	End Get
	Set(ByVal Value As Long)
		SetField(Me(dt760_034.I1_CompColumn), value,dt760_034.I1_CompColumn.ColumnName)
	End Set
End Property

Public ReadOnly Property I1_Comp(ByVal bolNegative As Boolean) As Long
	Get
		Return GetFieldlong(Me(dt760_034.I1_CompColumn), dt760_034.I1_CompColumn.ColumnName, bolNegative)
	End Get
End Property

Public Property I2_Comp As Long
	Get
		Return GetFieldlong(Me(dt760_034.I2_CompColumn), dt760_034.I2_CompColumn.ColumnName, False)
	End Get
	Set(ByVal Value As Long)
		SetField(Me(dt760_034.I2_CompColumn), value,dt760_034.I2_CompColumn.ColumnName)
	End Set
End Property

Public ReadOnly Property I2_Comp(ByVal bolNegative As Boolean) As Long
	Get
		Return GetFieldlong(Me(dt760_034.I2_CompColumn), dt760_034.I2_CompColumn.ColumnName, bolNegative)
	End Get
End Property

''' <summary>
''' M_Comp is declared here only in the read-write form, so reads through this class always pass
''' False to GetFieldlong, and no flagged overload exists here for this column.
''' </summary>
Public Property M_Comp As Long
	Get
		Return GetFieldlong(Me(dt760_034.M_CompColumn), dt760_034.M_CompColumn.ColumnName, False)
	End Get
	Set(ByVal Value As Long)
		' As with every setter in this class, the value is not checked before SetField, so any
		' range or null handling is left to SetField and the column definition.
		SetField(Me(dt760_034.M_CompColumn), value,dt760_034.M_CompColumn.ColumnName)
	End Set
End Property

#End Region

    End Class
End Class
