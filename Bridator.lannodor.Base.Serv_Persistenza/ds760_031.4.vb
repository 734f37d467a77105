' Exposes the cells of a dataset row as Long properties, in four blocks, EC9 to EC12, each with
' EccPreg, Dec, ValCiv, ValFis and EccResidua columns. Every getter reads the cell through the
' row's default indexer, using the column object from dt760_031. It then hands the raw value, the
' column's name and a Boolean flag to GetFieldlong, whose result is returned as is. Most columns
' come in two forms: a read/write property whose getter fixes the flag at False and whose setter
' goes through SetField, and a read-only overload taking bolNegative that forwards the caller's
' flag. The properties keep no state beyond the row's own cells, so they can be called in any
' order.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_031
  Inherits DataSetBase


  Partial Public Class _760_031Row
    Inherits DataRowBase

    ''' <summary>
    ''' The flagged overload passes bolNegative straight through to GetFieldlong, so
    ''' EC9_EccPreg(True) and EC9_EccPreg(False) read the very same cell and differ only in the flag
    ''' GetFieldlong receives.
    ''' </summary>
    Public ReadOnly Property EC9_EccPreg(ByVal bolNegative As Boolean) As Long
      Get
        ' The column name is read from the column object at each call rather than written as text,
        ' so it always matches the column whose value is being passed.
        Return GetFieldlong(Me(dt760_031.EC9_EccPregColumn), dt760_031.EC9_EccPregColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' VB chooses between EC9_Dec and EC9_Dec(flag) by argument count, so a call or assignment
    ''' without an argument always lands on this read/write form, with the flag fixed at False.
    ''' </summary>
    Public Property EC9_Dec() As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC9_DecColumn), dt760_031.EC9_DecColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' Writes go through SetField with the target cell, the new value and the column name
        ' together, never through the indexer directly, so whatever SetField does on assignment
        ' applies to every column here.
        SetField(Me(dt760_031.EC9_DecColumn), value, dt760_031.EC9_DecColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The body matches the getter above except for the flag, so EC9_Dec(False) returns the same as
    ''' EC9_Dec for any stored value.
    ''' </summary>
    Public ReadOnly Property EC9_Dec(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC9_DecColumn), dt760_031.EC9_DecColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' ValCiv follows the same pair pattern as Dec: the setter and both getters must name the same
    ''' column, or writes and reads would touch different cells.
    ''' </summary>
    Public Property EC9_ValCiv() As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC9_ValCivColumn), dt760_031.EC9_ValCivColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_031.EC9_ValCivColumn), value, dt760_031.EC9_ValCivColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EC9_ValCiv(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC9_ValCivColumn), dt760_031.EC9_ValCivColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' ValFis repeats the pattern: the plain getter passes False, and the overload passes the
    ''' caller's flag.
    ''' </summary>
    Public Property EC9_ValFis() As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC9_ValFisColumn), dt760_031.EC9_ValFisColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_031.EC9_ValFisColumn), value, dt760_031.EC9_ValFisColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EC9_ValFis(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC9_ValFisColumn), dt760_031.EC9_ValFisColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' EccResidua closes the EC9 block with the same two accessors, both reading
    ''' EC9_EccResiduaColumn.
    ''' </summary>
    Public Property EC9_EccResidua() As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC9_EccResiduaColumn), dt760_031.EC9_EccResiduaColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_031.EC9_EccResiduaColumn), value, dt760_031.EC9_EccResiduaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EC9_EccResidua(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC9_EccResiduaColumn), dt760_031.EC9_EccResiduaColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The EC10 block repeats the EC9 layout column for column, each accessor pointing at its own
    ''' EC10 column. When copying a block, the column must be changed in both the indexer argument
    ''' and the ColumnName argument, or the value and the name given to GetFieldlong or SetField
    ''' will disagree.
    ''' </summary>
    Public Property EC10_EccPreg() As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC10_EccPregColumn), dt760_031.EC10_EccPregColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_031.EC10_EccPregColumn), value, dt760_031.EC10_EccPregColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EC10_EccPreg(ByVal bolNegative As Boolean) As Long
      Get
        ' As in EC9, this overload and the property above read the same cell, so switching a
        ' caller between them changes only the flag.
        Return GetFieldlong(Me(dt760_031.EC10_EccPregColumn), dt760_031.EC10_EccPregColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EC10_Dec() As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC10_DecColumn), dt760_031.EC10_DecColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_031.EC10_DecColumn), value, dt760_031.EC10_DecColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EC10_Dec(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC10_DecColumn), dt760_031.EC10_DecColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The EC10 ValCiv accessors use EC10_ValCivColumn in all three places: indexer, name and
    ''' setter.
    ''' </summary>
    Public Property EC10_ValCiv() As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC10_ValCivColumn), dt760_031.EC10_ValCivColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_031.EC10_ValCivColumn), value, dt760_031.EC10_ValCivColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EC10_ValCiv(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC10_ValCivColumn), dt760_031.EC10_ValCivColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EC10_ValFis() As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC10_ValFisColumn), dt760_031.EC10_ValFisColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_031.EC10_ValFisColumn), value, dt760_031.EC10_ValFisColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The flagged read of EC10_ValFis passes the same cell and name as the getter above it.
    ''' </summary>
    Public ReadOnly Property EC10_ValFis(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC10_ValFisColumn), dt760_031.EC10_ValFisColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EC10_EccResidua() As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC10_EccResiduaColumn), dt760_031.EC10_EccResiduaColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' This setter writes only EC10_EccResidua; the EC9 and EC11 columns of the same kind are
        ' separate cells.
        SetField(Me(dt760_031.EC10_EccResiduaColumn), value, dt760_031.EC10_EccResiduaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EC10_EccResidua(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC10_EccResiduaColumn), dt760_031.EC10_EccResiduaColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The EC11 block follows the same layout, with five columns each exposed as a read/write
    ''' property plus a flagged read-only overload.
    ''' </summary>
    Public Property EC11_EccPreg() As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC11_EccPregColumn), dt760_031.EC11_EccPregColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_031.EC11_EccPregColumn), value, dt760_031.EC11_EccPregColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EC11_EccPreg(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC11_EccPregColumn), dt760_031.EC11_EccPregColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EC11_Dec() As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC11_DecColumn), dt760_031.EC11_DecColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_031.EC11_DecColumn), value, dt760_031.EC11_DecColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EC11_Dec(ByVal bolNegative As Boolean) As Long
      Get
        ' With bolNegative False this returns exactly what EC11_Dec returns, since both make the
        ' identical GetFieldlong call.
        Return GetFieldlong(Me(dt760_031.EC11_DecColumn), dt760_031.EC11_DecColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EC11_ValCiv() As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC11_ValCivColumn), dt760_031.EC11_ValCivColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_031.EC11_ValCivColumn), value, dt760_031.EC11_ValCivColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EC11_ValCiv(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC11_ValCivColumn), dt760_031.EC11_ValCivColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EC11_ValFis() As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC11_ValFisColumn), dt760_031.EC11_ValFisColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' Each setter in the row hands its value to SetField unchanged, so the value the caller
        ' assigns is what SetField receives for this column.
        SetField(Me(dt760_031.EC11_ValFisColumn), value, dt760_031.EC11_ValFisColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EC11_ValFis(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC11_ValFisColumn), dt760_031.EC11_ValFisColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EC11_EccResidua() As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC11_EccResiduaColumn), dt760_031.EC11_EccResiduaColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_031.EC11_EccResiduaColumn), value, dt760_031.EC11_EccResiduaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EC11_EccResidua(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC11_EccResiduaColumn), dt760_031.EC11_EccResiduaColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The EC12 block again mirrors the earlier ones, referencing only EC12 columns.
    ''' </summary>
    Public Property EC12_EccPreg() As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC12_EccPregColumn), dt760_031.EC12_EccPregColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_031.EC12_EccPregColumn), value, dt760_031.EC12_EccPregColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EC12_EccPreg(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC12_EccPregColumn), dt760_031.EC12_EccPregColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EC12_Dec() As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC12_DecColumn), dt760_031.EC12_DecColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_031.EC12_DecColumn), value, dt760_031.EC12_DecColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EC12_Dec(ByVal bolNegative As Boolean) As Long
      Get
        ' Callers needing the flag set for EC12_Dec use this overload; the plain property cannot
        ' pass True.
        Return GetFieldlong(Me(dt760_031.EC12_DecColumn), dt760_031.EC12_DecColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EC12_ValCiv() As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC12_ValCivColumn), dt760_031.EC12_ValCivColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_031.EC12_ValCivColumn), value, dt760_031.EC12_ValCivColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EC12_ValCiv(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC12_ValCivColumn), dt760_031.EC12_ValCivColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EC12_ValFis() As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC12_ValFisColumn), dt760_031.EC12_ValFisColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_031.EC12_ValFisColumn), value, dt760_031.EC12_ValFisColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EC12_ValFis(ByVal bolNegative As Boolean) As Long
      Get
        ' The flagged read of EC12_ValFis forwards bolNegative exactly as the other overloads do.
        Return GetFieldlong(Me(dt760_031.EC12_ValFisColumn), dt760_031.EC12_ValFisColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Last column in the row, and it has no flagged read-only overload, so every read of
    ''' EC12_EccResidua passes False to GetFieldlong.
    ''' </summary>
    Public Property EC12_EccResidua() As Long
      Get
        Return GetFieldlong(Me(dt760_031.EC12_EccResiduaColumn), dt760_031.EC12_EccResiduaColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' Assignments to EC12_EccResidua go through SetField like every other setter, with the
        ' column name passed for this cell.
        SetField(Me(dt760_031.EC12_EccResiduaColumn), value, dt760_031.EC12_EccResiduaColumn.ColumnName)
      End Set
    End Property

  End Class


End Class
