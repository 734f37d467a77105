' Exposes a set of Long-valued fields of one typed data row as named properties, each in two forms
' built on the row base class helpers. The parameterless form reads through GetFieldlong with its
' flag fixed at False and writes through SetField(Of Long). The form taking bolNegative is
' read-only and hands its flag straight to GetFieldlong. Every accessor takes both the column
' object and its ColumnName from the dt760_029 member, so all of them depend on that member. With
' Option Strict Off the file may use late binding and implicit narrowing conversions.
Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_029Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Getter and setter both name Q62ImpRatColumn, so assignments and reads through this
        ''' property always target the same column.
        ''' </summary>
        Public Overloads Property Q62ImpRat() As Long
            Get
                ' The row's default indexer, given the column object, supplies the field value.
                ' GetFieldlong receives that value together with the column name, with the flag
                ' fixed at False.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ImpRatColumn), Me.dt760_029.Q62ImpRatColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives three things: the field's current value from the indexer, the
                ' new Long, and the column name. The line continuation only splits the generic
                ' call across two lines.
                Me.SetField(Of Long) _
                    (Me(Me.dt760_029.Q62ImpRatColumn), value, Me.dt760_029.Q62ImpRatColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic allows a second property with the same name when the parameter list
        ''' differs. So row.Q62ImpRat(True) and row.Q62ImpRat(False) compile as reads, but any
        ''' assignment must use the parameterless form. Q62ImpRat(False) makes exactly the same
        ''' GetFieldlong call as the plain getter.
        ''' </summary>
        Public Overloads ReadOnly Property Q62ImpRat(ByVal bolNegative As Boolean) As Long
            Get
                ' The only difference from the getter above is that bolNegative is forwarded
                ' instead of False. What the flag does to the returned Long is decided inside
                ' GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ImpRatColumn), Me.dt760_029.Q62ImpRatColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62ImpDeb repeats the Q62ImpRat pattern on its own column. When copying a pair for a new
        ''' column, every Column reference in getter, setter and overload must be changed, or one of
        ''' them will silently address a neighbour.
        ''' </summary>
        Public Overloads Property Q62ImpDeb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ImpDebColumn), Me.dt760_029.Q62ImpDebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long) _
                    (Me(Me.dt760_029.Q62ImpDebColumn), value, Me.dt760_029.Q62ImpDebColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Q62ImpDeb(True) and the plain Q62ImpDeb getter produce two GetFieldlong calls on the
        ''' same field that differ only in the flag.
        ''' </summary>
        Public Overloads ReadOnly Property Q62ImpDeb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ImpDebColumn), Me.dt760_029.Q62ImpDebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62ImpCre uses the same two-overload arrangement on bridator own column.
        ''' </summary>
        Public Overloads Property Q62ImpCre() As Long
            Get
                ' ColumnName is read from the column object on each call rather than kept as a
                ' string literal. This keeps the name passed to GetFieldlong and SetField
                ' consistent with the column actually indexed.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ImpCreColumn), Me.dt760_029.Q62ImpCreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long) _
                    (Me(Me.dt760_029.Q62ImpCreColumn), value, Me.dt760_029.Q62ImpCreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Q62ImpCre(False) returns exactly what the plain Q62ImpCre getter returns.
        ''' </summary>
        Public Overloads ReadOnly Property Q62ImpCre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ImpCreColumn), Me.dt760_029.Q62ImpCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q63IntPassPer and Q63IntPassPerPrec, below, are separate columns. The Prec pair mirrors
        ''' this one apart from the column it names.
        ''' </summary>
        Public Overloads Property Q63IntPassPer() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q63IntPassPerColumn), Me.dt760_029.Q63IntPassPerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long) _
                    (Me(Me.dt760_029.Q63IntPassPerColumn), value, Me.dt760_029.Q63IntPassPerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag passes through unchanged, so callers pick the GetFieldlong behaviour per read
        ''' without touching the stored value.
        ''' </summary>
        Public Overloads ReadOnly Property Q63IntPassPer(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q63IntPassPerColumn), Me.dt760_029.Q63IntPassPerColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Q63IntPassPerPrec() As Long
            Get
                ' Reads only Q63IntPassPerPrecColumn. Writing Q63IntPassPer does not change what
                ' this getter sees.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q63IntPassPerPrecColumn), Me.dt760_029.Q63IntPassPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long) _
                    (Me(Me.dt760_029.Q63IntPassPerPrecColumn), value, Me.dt760_029.Q63IntPassPerPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same forwarding of bolNegative as the other read-only overloads, here for the Prec
        ''' column.
        ''' </summary>
        Public Overloads ReadOnly Property Q63IntPassPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q63IntPassPerPrecColumn), Me.dt760_029.Q63IntPassPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q63IntAtt and Q63IntAttPrec are likewise separate columns, each with bridator own pair of
        ''' overloads.
        ''' </summary>
        Public Overloads Property Q63IntAtt() As Long
            Get
                ' Here too the plain getter is equivalent to Q63IntAtt(False).
                Return Me.GetFieldlong(Me(Me.dt760_029.Q63IntAttColumn), Me.dt760_029.Q63IntAttColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long) _
                    (Me(Me.dt760_029.Q63IntAttColumn), value, Me.dt760_029.Q63IntAttColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q63IntAtt(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q63IntAttColumn), Me.dt760_029.Q63IntAttColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Q63IntAttPrec() As Long
            Get
                ' Both the indexer argument and the name come from Q63IntAttPrecColumn, so the
                ' value and the name given to GetFieldlong always describe the same field.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q63IntAttPrecColumn), Me.dt760_029.Q63IntAttPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long) _
                    (Me(Me.dt760_029.Q63IntAttPrecColumn), value, Me.dt760_029.Q63IntAttPrecColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q63IntAttPrec(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only, so Q63IntAttPrec(True) cannot appear on the left of an assignment.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q63IntAttPrecColumn), Me.dt760_029.Q63IntAttPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q63IntPassDed and Q64IntPassDed are distinct columns despite the shared suffix. Each
        ''' accessor names bridator own column.
        ''' </summary>
        Public Overloads Property Q63IntPassDed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q63IntPassDedColumn), Me.dt760_029.Q63IntPassDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter targets Q63IntPassDedColumn only. The Q64IntPassDed setter further
                ' down is unaffected by it.
                Me.SetField(Of Long) _
                    (Me(Me.dt760_029.Q63IntPassDedColumn), value, Me.dt760_029.Q63IntPassDedColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q63IntPassDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q63IntPassDedColumn), Me.dt760_029.Q63IntPassDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q63EccInt follows the same two-form pattern on its own column.
        ''' </summary>
        Public Overloads Property Q63EccInt() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q63EccIntColumn), Me.dt760_029.Q63EccIntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long) _
                    (Me(Me.dt760_029.Q63EccIntColumn), value, Me.dt760_029.Q63EccIntColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q63EccInt(ByVal bolNegative As Boolean) As Long
            Get
                ' Forwards bolNegative for Q63EccIntColumn exactly as the getter above forwards
                ' False.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q63EccIntColumn), Me.dt760_029.Q63EccIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q64PerPrec5 through Q64PerPrec2, plus the unnumbered Q64PerPrec, form a run of separate
        ''' columns. Each accessor addresses only its own, so setting Q64PerPrec5 leaves Q64PerPrec4
        ''' and the others untouched.
        ''' </summary>
        Public Overloads Property Q64PerPrec5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q64PerPrec5Column), Me.dt760_029.Q64PerPrec5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long) _
                    (Me(Me.dt760_029.Q64PerPrec5Column), value, Me.dt760_029.Q64PerPrec5Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q64PerPrec5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q64PerPrec5Column), Me.dt760_029.Q64PerPrec5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as Q64PerPrec5, bound to Q64PerPrec4Column.
        ''' </summary>
        Public Overloads Property Q64PerPrec4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q64PerPrec4Column), Me.dt760_029.Q64PerPrec4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long) _
                    (Me(Me.dt760_029.Q64PerPrec4Column), value, Me.dt760_029.Q64PerPrec4Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q64PerPrec4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q64PerPrec4Column), Me.dt760_029.Q64PerPrec4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to Q64PerPrec3Column. The digit in the property name must match the digit in each
        ''' Column reference inside it.
        ''' </summary>
        Public Overloads Property Q64PerPrec3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q64PerPrec3Column), Me.dt760_029.Q64PerPrec3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long) _
                    (Me(Me.dt760_029.Q64PerPrec3Column), value, Me.dt760_029.Q64PerPrec3Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q64PerPrec3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q64PerPrec3Column), Me.dt760_029.Q64PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to Q64PerPrec2Column, the last numbered member of the run.
        ''' </summary>
        Public Overloads Property Q64PerPrec2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q64PerPrec2Column), Me.dt760_029.Q64PerPrec2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long) _
                    (Me(Me.dt760_029.Q64PerPrec2Column), value, Me.dt760_029.Q64PerPrec2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q64PerPrec2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q64PerPrec2Column), Me.dt760_029.Q64PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The unnumbered Q64PerPrec is its own column, not an alias for any of the numbered ones.
        ''' </summary>
        Public Overloads Property Q64PerPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q64PerPrecColumn), Me.dt760_029.Q64PerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long) _
                    (Me(Me.dt760_029.Q64PerPrecColumn), value, Me.dt760_029.Q64PerPrecColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q64PerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q64PerPrecColumn), Me.dt760_029.Q64PerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q64Periodo and Q65Periodo, below, are separate columns with identical accessor shapes.
        ''' </summary>
        Public Overloads Property Q64Periodo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q64PeriodoColumn), Me.dt760_029.Q64PeriodoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long) _
                    (Me(Me.dt760_029.Q64PeriodoColumn), value, Me.dt760_029.Q64PeriodoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Q64Periodo(False) and the plain getter make the same GetFieldlong call.
        ''' </summary>
        Public Overloads ReadOnly Property Q64Periodo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q64PeriodoColumn), Me.dt760_029.Q64PeriodoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Q64IntPassDed() As Long
            Get
                ' Reads Q64IntPassDedColumn. Despite the shared suffix it holds a value
                ' independent of Q63IntPassDed.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q64IntPassDedColumn), Me.dt760_029.Q64IntPassDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long) _
                    (Me(Me.dt760_029.Q64IntPassDedColumn), value, Me.dt760_029.Q64IntPassDedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards the caller's flag for Q64IntPassDedColumn.
        ''' </summary>
        Public Overloads ReadOnly Property Q64IntPassDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q64IntPassDedColumn), Me.dt760_029.Q64IntPassDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q65Periodo starts the Q65 group and is wired the same way as the Q64 columns.
        ''' </summary>
        Public Overloads Property Q65Periodo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q65PeriodoColumn), Me.dt760_029.Q65PeriodoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long) _
                    (Me(Me.dt760_029.Q65PeriodoColumn), value, Me.dt760_029.Q65PeriodoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flag overload for Q65PeriodoColumn.
        ''' </summary>
        Public Overloads ReadOnly Property Q65Periodo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q65PeriodoColumn), Me.dt760_029.Q65PeriodoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q65PerPrec4 reads and writes bridator own column, separate from Q64PerPrec4.
        ''' </summary>
        Public Overloads Property Q65PerPrec4() As Long
            Get
                ' Getter and setter both reference Q65PerPrec4Column and never Q64PerPrec4Column.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q65PerPrec4Column), Me.dt760_029.Q65PerPrec4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long) _
                    (Me(Me.dt760_029.Q65PerPrec4Column), value, Me.dt760_029.Q65PerPrec4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Final read-only overload. Like the others, it forwards bolNegative to GetFieldlong and
        ''' has no setter.
        ''' </summary>
        Public Overloads ReadOnly Property Q65PerPrec4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q65PerPrec4Column), Me.dt760_029.Q65PerPrec4Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
