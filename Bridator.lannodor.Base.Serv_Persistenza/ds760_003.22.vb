' Typed accessors for one row of the 760_003 data set. Each property reads or writes a single
' column of the dt760_003 table by handing the row's current cell for that column, together with
' the column's name, to helpers inherited from DataRowBase. Long columns are read through
' GetFieldlong, which also takes a Boolean flag: the plain property always passes False, while the
' read-only overload forwards the caller's bolNegative unchanged. Short and String columns use
' GetFieldShort and GetFieldString, which take no flag. Every write goes through SetField with the
' same cell and column name, so the flag only ever shapes reads.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_003
  Inherits DataSetBase

  Partial Public Class _760_003Row
    Inherits DataRowBase

    ''' <summary>
    ''' Only the flagged, read-only form of F120_c3 is declared here, so callers reading it must
    ''' pick the flag and cannot assign it through a property of this row.
    ''' </summary>
    Public ReadOnly Property F120_c3(ByVal bolNegative As Boolean) As Long
      Get
        ' Cell and name come from the same column object, so the name GetFieldlong receives always
        ' belongs to the cell it is handed.
        Return GetFieldlong(Me(dt760_003.F120_c3Column), dt760_003.F120_c3Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Plain long property: reads fix the flag at False and writes carry no flag.
    ''' </summary>
    Public Property F120_c4 As Long
      Get
        ' Reading F120_c4 and F120_c4(False) sends GetFieldlong identical arguments, so both
        ' return the same value; only F120_c4(True) can differ.
        Return GetFieldlong(Me(dt760_003.F120_c4Column), dt760_003.F120_c4Column.ColumnName, False)
      End Get
      Set(value As Long)
        ' SetField gets the Long as given with no flag, so whatever GetFieldlong does with
        ' bolNegative applies on the way out only.
        SetField(Me(dt760_003.F120_c4Column), value, dt760_003.F120_c4Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The overload differs from the plain property only in bridator parameter list. Setting always goes
    ''' through the parameterless form.
    ''' </summary>
    Public ReadOnly Property F120_c4(ByVal bolNegative As Boolean) As Long
      Get
        ' Same cell and column name as the plain getter above; the third argument is the only
        ' thing that changes.
        Return GetFieldlong(Me(dt760_003.F120_c4Column), dt760_003.F120_c4Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' F120_c5, F120_c6 and F120_c7 repeat the F120_c4 pattern over their own columns, each with a
    ''' plain read/write form and a flagged read-only form.
    ''' </summary>
    Public Property F120_c5 As Long
      Get
        Return GetFieldlong(Me(dt760_003.F120_c5Column), dt760_003.F120_c5Column.ColumnName, False)
      End Get
      Set(value As Long)
        SetField(Me(dt760_003.F120_c5Column), value, dt760_003.F120_c5Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property F120_c5(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_003.F120_c5Column), dt760_003.F120_c5Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Each column is independent: writing F120_c6 leaves every other F120 column untouched.
    ''' </summary>
    Public Property F120_c6 As Long
      Get
        Return GetFieldlong(Me(dt760_003.F120_c6Column), dt760_003.F120_c6Column.ColumnName, False)
      End Get
      Set(value As Long)
        SetField(Me(dt760_003.F120_c6Column), value, dt760_003.F120_c6Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property F120_c6(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_003.F120_c6Column), dt760_003.F120_c6Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property F120_c7 As Long
      Get
        Return GetFieldlong(Me(dt760_003.F120_c7Column), dt760_003.F120_c7Column.ColumnName, False)
      End Get
      Set(value As Long)
        SetField(Me(dt760_003.F120_c7Column), value, dt760_003.F120_c7Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property F120_c7(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_003.F120_c7Column), dt760_003.F120_c7Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' F121_NoTras, F121_Tras and F121 are three separate columns; none of these accessors derives
    ''' F121 from the other two, so setting one never updates the others.
    ''' </summary>
    Public Property F121_NoTras As Long
      Get
        Return GetFieldlong(Me(dt760_003.F121_NoTrasColumn), dt760_003.F121_NoTrasColumn.ColumnName, False)
      End Get
      Set(value As Long)
        SetField(Me(dt760_003.F121_NoTrasColumn), value, dt760_003.F121_NoTrasColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property F121_NoTras(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_003.F121_NoTrasColumn), dt760_003.F121_NoTrasColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property F121_Tras As Long
      Get
        Return GetFieldlong(Me(dt760_003.F121_TrasColumn), dt760_003.F121_TrasColumn.ColumnName, False)
      End Get
      Set(value As Long)
        SetField(Me(dt760_003.F121_TrasColumn), value, dt760_003.F121_TrasColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property F121_Tras(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_003.F121_TrasColumn), dt760_003.F121_TrasColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' F121 is read and written directly from its own cell like any other long field.
    ''' </summary>
    Public Property F121 As Long
      Get
        Return GetFieldlong(Me(dt760_003.F121Column), dt760_003.F121Column.ColumnName, False)
      End Get
      Set(value As Long)
        SetField(Me(dt760_003.F121Column), value, dt760_003.F121Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property F121(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_003.F121Column), dt760_003.F121Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' The Att columns mirror the F121 trio with their own cells; as with F121, nothing here keeps
    ''' F121Att in step with F121_NoTrasAtt or F121_TrasAtt.
    ''' </summary>
    Public Property F121_NoTrasAtt As Long
      Get
        Return GetFieldlong(Me(dt760_003.F121_NoTrasAttColumn), dt760_003.F121_NoTrasAttColumn.ColumnName, False)
      End Get
      Set(value As Long)
        SetField(Me(dt760_003.F121_NoTrasAttColumn), value, dt760_003.F121_NoTrasAttColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property F121_NoTrasAtt(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_003.F121_NoTrasAttColumn), dt760_003.F121_NoTrasAttColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property F121_TrasAtt As Long
      Get
        Return GetFieldlong(Me(dt760_003.F121_TrasAttColumn), dt760_003.F121_TrasAttColumn.ColumnName, False)
      End Get
      Set(value As Long)
        SetField(Me(dt760_003.F121_TrasAttColumn), value, dt760_003.F121_TrasAttColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property F121_TrasAtt(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_003.F121_TrasAttColumn), dt760_003.F121_TrasAttColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' F121Att is stored and read from its own column only, with no link to F121.
    ''' </summary>
    Public Property F121Att As Long
      Get
        Return GetFieldlong(Me(dt760_003.F121AttColumn), dt760_003.F121AttColumn.ColumnName, False)
      End Get
      Set(value As Long)
        SetField(Me(dt760_003.F121AttColumn), value, dt760_003.F121AttColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property F121Att(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_003.F121AttColumn), dt760_003.F121AttColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' The F122 long fields (ROLRes, IntPass, IntPassDed, Ecc) each follow the same
    ''' plain-plus-flagged pair over their own column.
    ''' </summary>
    Public Property F122_ROLRes As Long
      Get
        Return GetFieldlong(Me(dt760_003.F122_ROLResColumn), dt760_003.F122_ROLResColumn.ColumnName, False)
      End Get
      Set(value As Long)
        SetField(Me(dt760_003.F122_ROLResColumn), value, dt760_003.F122_ROLResColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property F122_ROLRes(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_003.F122_ROLResColumn), dt760_003.F122_ROLResColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property F122_IntPass As Long
      Get
        Return GetFieldlong(Me(dt760_003.F122_IntPassColumn), dt760_003.F122_IntPassColumn.ColumnName, False)
      End Get
      Set(value As Long)
        SetField(Me(dt760_003.F122_IntPassColumn), value, dt760_003.F122_IntPassColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property F122_IntPass(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_003.F122_IntPassColumn), dt760_003.F122_IntPassColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property F122_IntPassDed_Flag As Short
      Get
        ' Although it is stored next to F122_IntPassDed, this field is read on bridator own. Neither
        ' getter of F122_IntPassDed reads it.
        Return GetFieldShort(Me(dt760_003.F122_IntPassDed_FlagColumn), dt760_003.F122_IntPassDed_FlagColumn.ColumnName)
      End Get
      Set(value As Short)
        ' Writing the flag leaves F122_IntPassDed untouched, and writing F122_IntPassDed leaves
        ' the flag untouched; code that wants them consistent has to set both.
        SetField(Me(dt760_003.F122_IntPassDed_FlagColumn), value, dt760_003.F122_IntPassDed_FlagColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Reading F122_IntPassDed, with or without the flag argument, never consults
    ''' F122_IntPassDed_Flag.
    ''' </summary>
    Public Property F122_IntPassDed As Long
      Get
        Return GetFieldlong(Me(dt760_003.F122_IntPassDedColumn), dt760_003.F122_IntPassDedColumn.ColumnName, False)
      End Get
      Set(value As Long)
        SetField(Me(dt760_003.F122_IntPassDedColumn), value, dt760_003.F122_IntPassDedColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property F122_IntPassDed(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_003.F122_IntPassDedColumn), dt760_003.F122_IntPassDedColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property F122_Ecc As Long
      Get
        Return GetFieldlong(Me(dt760_003.F122_EccColumn), dt760_003.F122_EccColumn.ColumnName, False)
      End Get
      Set(value As Long)
        SetField(Me(dt760_003.F122_EccColumn), value, dt760_003.F122_EccColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property F122_Ecc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_003.F122_EccColumn), dt760_003.F122_EccColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Short fields have no flagged overload because GetFieldShort takes only the cell and the
    ''' column name.
    ''' </summary>
    Public Property NumModECred As Short
      Get
        Return GetFieldShort(Me(dt760_003.NumModECredColumn), dt760_003.NumModECredColumn.ColumnName)
      End Get
      Set(value As Short)
        SetField(Me(dt760_003.NumModECredColumn), value, dt760_003.NumModECredColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' NumModStrumFin is handled exactly like NumModECred, over its own column.
    ''' </summary>
    Public Property NumModStrumFin As Short
      Get
        Return GetFieldShort(Me(dt760_003.NumModStrumFinColumn), dt760_003.NumModStrumFinColumn.ColumnName)
      End Get
      Set(value As Short)
        SetField(Me(dt760_003.NumModStrumFinColumn), value, dt760_003.NumModStrumFinColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' String field. Bridator getter and setter pass the column name the same way the numeric fields do.
    ''' </summary>
    Public Property UnicoStp As String
      Get
        ' What an empty or null cell yields for this string is decided inside GetFieldString, not
        ' by this property.
        Return GetFieldString(Me(dt760_003.UnicoStpColumn), dt760_003.UnicoStpColumn.ColumnName)
      End Get
      Set(value As String)
        SetField(Me(dt760_003.UnicoStpColumn), value, dt760_003.UnicoStpColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' C10AltriCompNeg_PF is a long field with the usual pair; its flagged reader passes
    ''' bolNegative through unchanged like all the others.
    ''' </summary>
    Public Property C10AltriCompNeg_PF As Long
      Get
        Return GetFieldlong(Me(dt760_003.C10AltriCompNeg_PFColumn), dt760_003.C10AltriCompNeg_PFColumn.ColumnName, False)
      End Get
      Set(value As Long)
        SetField(Me(dt760_003.C10AltriCompNeg_PFColumn), value, dt760_003.C10AltriCompNeg_PFColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property C10AltriCompNeg_PF(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_003.C10AltriCompNeg_PFColumn), dt760_003.C10AltriCompNeg_PFColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' VarAumCod35 and VarAumVal35 sit in separate columns, one String and one Long; nothing here
    ''' checks that a code is present when a value is set, or the reverse.
    ''' </summary>
    Public Property VarAumCod35 As String
      Get
        Return GetFieldString(Me(dt760_003.VarAumCod35Column), dt760_003.VarAumCod35Column.ColumnName)
      End Get
      Set(value As String)
        SetField(Me(dt760_003.VarAumCod35Column), value, dt760_003.VarAumCod35Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Plain long field over its own column, with reads fixed at flag False.
    ''' </summary>
    Public Property VarAumVal35 As Long
      Get
        Return GetFieldlong(Me(dt760_003.VarAumVal35Column), dt760_003.VarAumVal35Column.ColumnName, False)
      End Get
      Set(value As Long)
        ' Every setter pairs the cell with bridator own column's name, as the getters do. When adding a
        ' field, all of bridator accessors must use the same column object, or they will touch
        ' different cells.
        SetField(Me(dt760_003.VarAumVal35Column), value, dt760_003.VarAumVal35Column.ColumnName)
      End Set
    End Property

  End Class

End Class
