' Typed accessors for one row of a declaration table: the nested row class exposes columns of
' dtIVA_019 as properties, reading through the base class helpers GetFieldlong, GetFieldString or
' GetFieldShort and writing through SetField. Every getter hands its helper two things: the
' current cell value, fetched with the row indexer keyed by the column object, and that column's
' name. Long columns come in pairs: a read/write property that always passes False as the helper's
' last argument, and a read-only overload that forwards a caller-chosen flag instead. The string
' and short columns have no such overload, and every setter writes to the same column its getter
' reads.
Option Explicit On
Option Strict On
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraIva_Dichiarazione
  Inherits DataSetBase


  Partial Public Class _IVA_019Row
    Inherits DataRowBase

    ''' <summary>
    ''' The parameterless getter gives the same result as E38_1_Int(False), because both forward
    ''' identical arguments to GetFieldlong.
    ''' </summary>
    Public Property E38_1_Int() As Long
      Get
        ' The cell value comes first, the column name second, and the flag is fixed at False.
        Return GetFieldlong(Me(dtIVA_019.E38_1_IntColumn), dtIVA_019.E38_1_IntColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' The property never assigns the cell itself. It passes the existing cell value, the new
        ' Long and the column name to SetField, which decides how the row is updated.
        SetField(Me(dtIVA_019.E38_1_IntColumn), Value, dtIVA_019.E38_1_IntColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Visual Basic tells this overload apart by its Boolean parameter alone. E38_1_Int resolves to
    ''' the read/write form, and E38_1_Int(True) resolves to this read-only one, so a value cannot
    ''' be written through the flagged form.
    ''' </summary>
    Public ReadOnly Property E38_1_Int(ByVal bolNegative As Boolean) As Long
      Get
        ' bolNegative reaches GetFieldlong unchanged, and that helper alone decides how the flag
        ' alters the returned number. Callers who need the parameterless result should pass False.
        Return GetFieldlong(Me(dtIVA_019.E38_1_IntColumn), dtIVA_019.E38_1_IntColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property E40_Int() As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.E40_IntColumn), dtIVA_019.E40_IntColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIVA_019.E40_IntColumn), Value, dtIVA_019.E40_IntColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The column is the same one the parameterless E40_Int reads, and only the third helper
    ''' argument differs.
    ''' </summary>
    Public ReadOnly Property E40_Int(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.E40_IntColumn), dtIVA_019.E40_IntColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property F25_Int() As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.F25_IntColumn), dtIVA_019.F25_IntColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIVA_019.F25_IntColumn), Value, dtIVA_019.F25_IntColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property F25_Int(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.F25_IntColumn), dtIVA_019.F25_IntColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property F27c1_Int() As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.F27c1_IntColumn), dtIVA_019.F27c1_IntColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIVA_019.F27c1_IntColumn), Value, dtIVA_019.F27c1_IntColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property F27c1_Int(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.F27c1_IntColumn), dtIVA_019.F27c1_IntColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property F55_Int() As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.F55_IntColumn), dtIVA_019.F55_IntColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIVA_019.F55_IntColumn), Value, dtIVA_019.F55_IntColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property F55_Int(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.F55_IntColumn), dtIVA_019.F55_IntColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' F_TotImp_Int is stored and read as its own column. Nothing in this class recomputes it when
    ''' the other columns change, so any total has to be kept in step by whoever writes the parts.
    ''' </summary>
    Public Property F_TotImp_Int() As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.F_TotImp_IntColumn), dtIVA_019.F_TotImp_IntColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIVA_019.F_TotImp_IntColumn), Value, dtIVA_019.F_TotImp_IntColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property F_TotImp_Int(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.F_TotImp_IntColumn), dtIVA_019.F_TotImp_IntColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' L1_Int through L4_Int are four independent columns built on the same pattern. A change to
    ''' the helper signatures would have to be repeated in all eight of their members.
    ''' </summary>
    Public Property L1_Int() As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.L1_IntColumn), dtIVA_019.L1_IntColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIVA_019.L1_IntColumn), Value, dtIVA_019.L1_IntColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property L1_Int(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.L1_IntColumn), dtIVA_019.L1_IntColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property L2_Int() As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.L2_IntColumn), dtIVA_019.L2_IntColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIVA_019.L2_IntColumn), Value, dtIVA_019.L2_IntColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property L2_Int(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.L2_IntColumn), dtIVA_019.L2_IntColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property L3_Int() As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.L3_IntColumn), dtIVA_019.L3_IntColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIVA_019.L3_IntColumn), Value, dtIVA_019.L3_IntColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property L3_Int(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.L3_IntColumn), dtIVA_019.L3_IntColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property L4_Int() As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.L4_IntColumn), dtIVA_019.L4_IntColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIVA_019.L4_IntColumn), Value, dtIVA_019.L4_IntColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property L4_Int(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.L4_IntColumn), dtIVA_019.L4_IntColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' L3DebDaInt and L4CreDaInt map to their own columns. Writing L3_Int or L4_Int does not change
    ''' them, and the reverse holds as well.
    ''' </summary>
    Public Property L3DebDaInt() As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.L3DebDaIntColumn), dtIVA_019.L3DebDaIntColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIVA_019.L3DebDaIntColumn), Value, dtIVA_019.L3DebDaIntColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property L3DebDaInt(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.L3DebDaIntColumn), dtIVA_019.L3DebDaIntColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property L4CreDaInt() As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.L4CreDaIntColumn), dtIVA_019.L4CreDaIntColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIVA_019.L4CreDaIntColumn), Value, dtIVA_019.L4CreDaIntColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property L4CreDaInt(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.L4CreDaIntColumn), dtIVA_019.L4CreDaIntColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property G1_10_Int() As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.G1_10_IntColumn), dtIVA_019.G1_10_IntColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIVA_019.G1_10_IntColumn), Value, dtIVA_019.G1_10_IntColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property G1_10_Int(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.G1_10_IntColumn), dtIVA_019.G1_10_IntColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' DicOrig is read through GetFieldString, which takes no flag, so this column has only one
    ''' property.
    ''' </summary>
    Public Property DicOrig() As String
      Get
        Return GetFieldString(Me(dtIVA_019.DicOrigColumn), dtIVA_019.DicOrigColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dtIVA_019.DicOrigColumn), Value, dtIVA_019.DicOrigColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' X1Iva_Orig and X1Iva_Int are separate columns. Writing one leaves the other untouched, and
    ''' no code here copies a value from one to the other.
    ''' </summary>
    Public Property X1Iva_Orig() As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.X1Iva_OrigColumn), dtIVA_019.X1Iva_OrigColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIVA_019.X1Iva_OrigColumn), Value, dtIVA_019.X1Iva_OrigColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property X1Iva_Orig(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.X1Iva_OrigColumn), dtIVA_019.X1Iva_OrigColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property X2_Orig() As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.X2_OrigColumn), dtIVA_019.X2_OrigColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIVA_019.X2_OrigColumn), Value, dtIVA_019.X2_OrigColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property X2_Orig(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.X2_OrigColumn), dtIVA_019.X2_OrigColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Calc_SezInt is typed Short and read through GetFieldShort without a flag. Because Option
    ''' Strict On forbids implicit narrowing, assigning it a Long needs an explicit conversion such
    ''' as CShort, which fails if the value lies outside the Short range.
    ''' </summary>
    Public Property Calc_SezInt() As Short
      Get
        Return GetFieldShort(Me(dtIVA_019.Calc_SezIntColumn), dtIVA_019.Calc_SezIntColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dtIVA_019.Calc_SezIntColumn), Value, dtIVA_019.Calc_SezIntColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The getter and the setter both use X1Iva_IntColumn, so a value written here is the value the
    ''' helper receives on the next read.
    ''' </summary>
    Public Property X1Iva_Int() As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.X1Iva_IntColumn), dtIVA_019.X1Iva_IntColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIVA_019.X1Iva_IntColumn), Value, dtIVA_019.X1Iva_IntColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This is the last flagged overload in the row. It follows the same rule as the others: the
    ''' column is the same as the property above, and only the forwarded bolNegative differs.
    ''' </summary>
    Public ReadOnly Property X1Iva_Int(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dtIVA_019.X1Iva_IntColumn), dtIVA_019.X1Iva_IntColumn.ColumnName, bolNegative)
      End Get
    End Property

  End Class

End Class
