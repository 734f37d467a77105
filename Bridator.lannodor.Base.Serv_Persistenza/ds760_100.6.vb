' Exposes the Int16 count columns of the 760_100 table as typed properties of the row class
' _760_100Row. Every getter passes the row's cell for one dt760_100 column, plus that column's
' name, to GetFieldShort and returns the result. Every setter passes the current cell, the new
' value and the same name to SetField. The properties keep no state of their own: values live in
' the row, and each call looks up its column through dt760_100 again. Option Strict Off lets the
' compiler accept implicit narrowing and late binding here, so type mismatches surface at run time
' instead.
Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_100
  Inherits DataSetBase

  Partial Public Class _760_100Row
    Inherits DataRowBase


    ''' <summary>
    ''' Values are Int16, so they range from -32,768 to 32,767. With Option Strict Off, a caller
    ''' that assigns an Integer such as 40000 gets an implicit conversion that fails under default
    ''' overflow checking before SetField is ever called.
    ''' </summary>
    Public Property NumS_S160() As Int16
      Get
        ' Me(column) reads the cell through the row's default indexer, and the column name travels
        ' as plain text beside it. Both arguments must refer to the same column: if a copied line
        ' changes one reference but not the other, it reads one column and reports under another
        ' column's name.
        Return GetFieldShort(Me(dt760_100.NumS_S160Column), dt760_100.NumS_S160Column.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' The current cell is read before the write and handed to SetField as the first argument,
        ' ahead of the new value. The setter ignores whatever SetField does with it, so any effect
        ' shows only in the row afterwards.
        SetField(Me(dt760_100.NumS_S160Column), value, dt760_100.NumS_S160Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This works the same way as NumS_S160. Writing 5 and reading it back gives 5 only if SetField
    ''' and GetFieldShort round-trip the value unchanged for this column.
    ''' </summary>
    Public Property NumS_S163() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_S163Column), dt760_100.NumS_S163Column.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_S163Column), value, dt760_100.NumS_S163Column.ColumnName)
      End Set
    End Property

    Public Property NumS_S171() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_S171Column), dt760_100.NumS_S171Column.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_S171Column), value, dt760_100.NumS_S171Column.ColumnName)
      End Set
    End Property

    Public Property NumS_S177() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_S177Column), dt760_100.NumS_S177Column.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_S177Column), value, dt760_100.NumS_S177Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' NumS_I, NumS_I1 and NumS_I2 are three separate columns. Setting one leaves the other two
    ''' unchanged, and nothing here computes NumS_I from the other two.
    ''' </summary>
    Public Property NumS_I() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_IColumn), dt760_100.NumS_IColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_IColumn), value, dt760_100.NumS_IColumn.ColumnName)
      End Set
    End Property

    Public Property NumS_I1() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_I1Column), dt760_100.NumS_I1Column.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_I1Column), value, dt760_100.NumS_I1Column.ColumnName)
      End Set
    End Property

    Public Property NumS_I2() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_I2Column), dt760_100.NumS_I2Column.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_I2Column), value, dt760_100.NumS_I2Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' NumS_M is read and written on its own. Assigning it does not update NumS_MSezIII, which
    ''' keeps its earlier value until it is set explicitly.
    ''' </summary>
    Public Property NumS_M() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_MColumn), dt760_100.NumS_MColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_MColumn), value, dt760_100.NumS_MColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Section counts such as this one sit beside the total for their part (here NumS_M). Nothing
    ''' in this class checks that a section count stays within bridator part's total, so any such rule
    ''' must be kept by the code that fills the row.
    ''' </summary>
    Public Property NumS_MSezIII() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_MSezIIIColumn), dt760_100.NumS_MSezIIIColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_MSezIIIColumn), value, dt760_100.NumS_MSezIIIColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' NumS_Q has nine companion columns, from NumS_QSezIII through NumS_QSezXXV, and each is
    ''' stored in its own column. Writing NumS_Q touches none of them, and none is recalculated when
    ''' it changes.
    ''' </summary>
    Public Property NumS_Q() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_QColumn), dt760_100.NumS_QColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_QColumn), value, dt760_100.NumS_QColumn.ColumnName)
      End Set
    End Property

    Public Property NumS_QSezIII() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_QSezIIIColumn), dt760_100.NumS_QSezIIIColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_QSezIIIColumn), value, dt760_100.NumS_QSezIIIColumn.ColumnName)
      End Set
    End Property

    Public Property NumS_QSezVIB() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_QSezVIBColumn), dt760_100.NumS_QSezVIBColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_QSezVIBColumn), value, dt760_100.NumS_QSezVIBColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The Rigo properties are independent columns. For example, setting NumS_QRigo36 to 3 and
    ''' NumS_QRigo38 to 4 changes neither NumS_Q nor any total.
    ''' </summary>
    Public Property NumS_QRigo36() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_QRigo36Column), dt760_100.NumS_QRigo36Column.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_QRigo36Column), value, dt760_100.NumS_QRigo36Column.ColumnName)
      End Set
    End Property

    Public Property NumS_QRigo38() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_QRigo38Column), dt760_100.NumS_QRigo38Column.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_QRigo38Column), value, dt760_100.NumS_QRigo38Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' NumS_QAltE sits among the Rigo properties but is bound only to its own NumS_QAltEColumn. Its
    ''' position in the class has no effect on which cell it reads.
    ''' </summary>
    Public Property NumS_QAltE() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_QAltEColumn), dt760_100.NumS_QAltEColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_QAltEColumn), value, dt760_100.NumS_QAltEColumn.ColumnName)
      End Set
    End Property

    Public Property NumS_QRigo58() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_QRigo58Column), dt760_100.NumS_QRigo58Column.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_QRigo58Column), value, dt760_100.NumS_QRigo58Column.ColumnName)
      End Set
    End Property

    Public Property NumS_QRigo60() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_QRigo60Column), dt760_100.NumS_QRigo60Column.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_QRigo60Column), value, dt760_100.NumS_QRigo60Column.ColumnName)
      End Set
    End Property

    Public Property NumS_QRigo67() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_QRigo67Column), dt760_100.NumS_QRigo67Column.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_QRigo67Column), value, dt760_100.NumS_QRigo67Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This is the last of the Q companions. A new companion follows the same two-line pattern,
    ''' with a matching NumS_...Column member on dt760_100 used in both the getter and the setter.
    ''' </summary>
    Public Property NumS_QSezXXV() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_QSezXXVColumn), dt760_100.NumS_QSezXXVColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_QSezXXVColumn), value, dt760_100.NumS_QSezXXVColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' NumS_V, NumS_VSezI and NumS_VSezII follow the same layout as the Q group: one total property
    ''' and separate section properties, all with identical get and set logic.
    ''' </summary>
    Public Property NumS_V() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_VColumn), dt760_100.NumS_VColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_VColumn), value, dt760_100.NumS_VColumn.ColumnName)
      End Set
    End Property

    Public Property NumS_VSezI() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_VSezIColumn), dt760_100.NumS_VSezIColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_VSezIColumn), value, dt760_100.NumS_VSezIColumn.ColumnName)
      End Set
    End Property

    Public Property NumS_VSezII() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_VSezIIColumn), dt760_100.NumS_VSezIIColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_VSezIIColumn), value, dt760_100.NumS_VSezIIColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' NumS_J and NumS_OP are declared before their section properties, and NumS_JSezI comes after
    ''' NumS_OP. Declaration order changes nothing at run time, because each property names its
    ''' column directly.
    ''' </summary>
    Public Property NumS_J() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_JColumn), dt760_100.NumS_JColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_JColumn), value, dt760_100.NumS_JColumn.ColumnName)
      End Set
    End Property

    Public Property NumS_OP() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_OPColumn), dt760_100.NumS_OPColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_OPColumn), value, dt760_100.NumS_OPColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This property reads NumS_JSezIColumn, not an OP column, despite where it appears. Keep its
    ''' getter and setter pointing at the same column if lines around it are rearranged.
    ''' </summary>
    Public Property NumS_JSezI() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_JSezIColumn), dt760_100.NumS_JSezIColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_JSezIColumn), value, dt760_100.NumS_JSezIColumn.ColumnName)
      End Set
    End Property

    Public Property NumS_OPSezI() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_OPSezIColumn), dt760_100.NumS_OPSezIColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_OPSezIColumn), value, dt760_100.NumS_OPSezIColumn.ColumnName)
      End Set
    End Property

    Public Property NumS_OPSezII() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_OPSezIIColumn), dt760_100.NumS_OPSezIIColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_OPSezIIColumn), value, dt760_100.NumS_OPSezIIColumn.ColumnName)
      End Set
    End Property

    Public Property NumS_OPSezIII() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_OPSezIIIColumn), dt760_100.NumS_OPSezIIIColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_OPSezIIIColumn), value, dt760_100.NumS_OPSezIIIColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' NumS_U and NumS_USezI close the class with the same getter and setter shape. A read before
    ''' any write returns whatever GetFieldShort produces for the cell's current contents.
    ''' </summary>
    Public Property NumS_U() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_UColumn), dt760_100.NumS_UColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_UColumn), value, dt760_100.NumS_UColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' A new count property should copy this shape exactly: Int16 type, GetFieldShort on read,
    ''' SetField on write, and one column object used for both the cell and its name.
    ''' </summary>
    Public Property NumS_USezI() As Int16
      Get
        Return GetFieldShort(Me(dt760_100.NumS_USezIColumn), dt760_100.NumS_USezIColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_100.NumS_USezIColumn), value, dt760_100.NumS_USezIColumn.ColumnName)
      End Set
    End Property

  End Class ' End Class _760_100Row 

End Class ' End Class ds760_100
