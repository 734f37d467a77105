' Exposes the columns of the 760_003 table as typed properties on its row class, so callers read
' and write cells by name instead of through the raw DataRow indexer. Each accessor looks up its
' DataColumn through the row's dt760_003 table reference and fetches the raw cell with the DataRow
' indexer. It then hands the cell and the column name to a DataRowBase helper: GetFieldString
' reads codes, GetFieldlong reads amounts and SetField writes. Most Long columns come as a
' read-write property that passes False to GetFieldlong, plus a read-only overload of the same
' name that forwards a caller-supplied flag. No shown accessor reads or writes a column other than
' its own, so setting one amount leaves every total and paired code as it was.
Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_003
    Inherits DataSetBase

    Partial Public Class _760_003Row
        Inherits DataRowBase

        ''' <summary>
        ''' VarDimVal26 is declared here only in bridator read-only, flag-taking form, so it cannot be
        ''' assigned through this property. The flag goes unchanged to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property VarDimVal26(bolNegative As Boolean) As Long
            Get
                ' Me(column) is the DataRow indexer keyed by a DataColumn, so it throws if that
                ' column does not belong to this row's table; the column name is passed separately
                ' for the helper's own use.
                Return GetFieldlong(Me(Me.dt760_003.VarDimVal26Column), Me.dt760_003.VarDimVal26Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod27 As String
            Get
                ' The code is a String and bridator paired amount a Long, each in bridator own column.
                ' Setting one never changes the other, so a code and bridator amount are assigned
                ' separately.
                Return GetFieldString(Me(Me.dt760_003.VarDimCod27Column), Me.dt760_003.VarDimCod27Column.ColumnName)
            End Get
            Set(Value As String)
                ' The column is looked up again through dt760_003 on every call rather than
                ' cached, so the setter always writes to the column that the table currently
                ' exposes under this property.
                SetField(Me(Me.dt760_003.VarDimCod27Column), Value, Me.dt760_003.VarDimCod27Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal27 As Long
            Get
                ' The hard-coded False means VarDimVal27 returns exactly what VarDimVal27(False)
                ' returns, since both pass the same cell, column name and flag; only the overload
                ' below lets a caller choose True.
                Return GetFieldlong(Me(Me.dt760_003.VarDimVal27Column), Me.dt760_003.VarDimVal27Column.ColumnName, False)
            End Get
            Set(Value As Long)
                ' The setter has no flag, so Value is handed to SetField as given; a value written
                ' here and read back through the parameterless getter passes through GetFieldlong
                ' with False.
                SetField(Me(Me.dt760_003.VarDimVal27Column), Value, Me.dt760_003.VarDimVal27Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks between VarDimVal27 and VarDimVal27(flag) by the argument list, so
        ''' row.VarDimVal27 = 5 binds to the read-write form, while row.VarDimVal27(True) = 5 does
        ''' not compile because this form is ReadOnly.
        ''' </summary>
        Public ReadOnly Property VarDimVal27(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.VarDimVal27Column), Me.dt760_003.VarDimVal27Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod28 As String
            Get
                ' GetFieldString takes no flag, which is why the code columns, unlike the amount
                ' columns, have no read-only overload.
                Return GetFieldString(Me(Me.dt760_003.VarDimCod28Column), Me.dt760_003.VarDimCod28Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_003.VarDimCod28Column), Value, Me.dt760_003.VarDimCod28Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal28 As Long
            Get
                ' Pair 28 repeats the shape of pair 27; a change to how amounts are read has to be
                ' made in each of these getters, since none of them delegates to another.
                Return GetFieldlong(Me(Me.dt760_003.VarDimVal28Column), Me.dt760_003.VarDimVal28Column.ColumnName, False)
            End Get
            Set(Value As Long)
                SetField(Me(Me.dt760_003.VarDimVal28Column), Value, Me.dt760_003.VarDimVal28Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal28(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.VarDimVal28Column), Me.dt760_003.VarDimVal28Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod29 As String
            Get
                Return GetFieldString(Me(Me.dt760_003.VarDimCod29Column), Me.dt760_003.VarDimCod29Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_003.VarDimCod29Column), Value, Me.dt760_003.VarDimCod29Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal29 As Long
            Get
                ' Every parameterless amount getter in this class passes False, so a single sign
                ' convention holds for plain reads across all the amount columns.
                Return GetFieldlong(Me(Me.dt760_003.VarDimVal29Column), Me.dt760_003.VarDimVal29Column.ColumnName, False)
            End Get
            Set(Value As Long)
                SetField(Me(Me.dt760_003.VarDimVal29Column), Value, Me.dt760_003.VarDimVal29Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal29(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.VarDimVal29Column), Me.dt760_003.VarDimVal29Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod30 As String
            Get
                Return GetFieldString(Me(Me.dt760_003.VarDimCod30Column), Me.dt760_003.VarDimCod30Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_003.VarDimCod30Column), Value, Me.dt760_003.VarDimCod30Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal30 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.VarDimVal30Column), Me.dt760_003.VarDimVal30Column.ColumnName, False)
            End Get
            Set(Value As Long)
                SetField(Me(Me.dt760_003.VarDimVal30Column), Value, Me.dt760_003.VarDimVal30Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal30(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.VarDimVal30Column), Me.dt760_003.VarDimVal30Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod31 As String
            Get
                Return GetFieldString(Me(Me.dt760_003.VarDimCod31Column), Me.dt760_003.VarDimCod31Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_003.VarDimCod31Column), Value, Me.dt760_003.VarDimCod31Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal31 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.VarDimVal31Column), Me.dt760_003.VarDimVal31Column.ColumnName, False)
            End Get
            Set(Value As Long)
                SetField(Me(Me.dt760_003.VarDimVal31Column), Value, Me.dt760_003.VarDimVal31Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal31(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.VarDimVal31Column), Me.dt760_003.VarDimVal31Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod32 As String
            Get
                Return GetFieldString(Me(Me.dt760_003.VarDimCod32Column), Me.dt760_003.VarDimCod32Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_003.VarDimCod32Column), Value, Me.dt760_003.VarDimCod32Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal32 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.VarDimVal32Column), Me.dt760_003.VarDimVal32Column.ColumnName, False)
            End Get
            Set(Value As Long)
                SetField(Me(Me.dt760_003.VarDimVal32Column), Value, Me.dt760_003.VarDimVal32Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal32(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.VarDimVal32Column), Me.dt760_003.VarDimVal32Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod99 As String
            Get
                ' The 99 code and amount follow 32 directly, with the same layout as pairs 27 to
                ' 32; their accessors do not depend on those of the other pairs.
                Return GetFieldString(Me(Me.dt760_003.VarDimCod99Column), Me.dt760_003.VarDimCod99Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_003.VarDimCod99Column), Value, Me.dt760_003.VarDimCod99Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal99 As Long
            Get
                ' Like the other amounts, VarDimVal99 is read through GetFieldlong with False; to
                ' read it with the flag set, use the overload below.
                Return GetFieldlong(Me(Me.dt760_003.VarDimVal99Column), Me.dt760_003.VarDimVal99Column.ColumnName, False)
            End Get
            Set(Value As Long)
                SetField(Me(Me.dt760_003.VarDimVal99Column), Value, Me.dt760_003.VarDimVal99Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal99(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.VarDimVal99Column), Me.dt760_003.VarDimVal99Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltreVarDimTOT As Long
            Get
                ' AltreVarDimTOT is a stored column, not a computed one: neither accessor adds up
                ' the VarDimVal columns, so it keeps its last written or loaded value until it is
                ' assigned.
                Return GetFieldlong(Me(Me.dt760_003.AltreVarDimTOTColumn), Me.dt760_003.AltreVarDimTOTColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                SetField(Me(Me.dt760_003.AltreVarDimTOTColumn), Value, Me.dt760_003.AltreVarDimTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltreVarDimTOT(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.AltreVarDimTOTColumn), Me.dt760_003.AltreVarDimTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimTOT As Long
            Get
                ' VarDimTOT is likewise stored as is; for example, setting VarDimVal27 to 10 does
                ' not change the value this getter returns.
                Return GetFieldlong(Me(Me.dt760_003.VarDimTOTColumn), Me.dt760_003.VarDimTOTColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                SetField(Me(Me.dt760_003.VarDimTOTColumn), Value, Me.dt760_003.VarDimTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimTOT(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.VarDimTOTColumn), Me.dt760_003.VarDimTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SommaAlg As Long
            Get
                ' SommaAlg returns whatever was last written or loaded into its column, with no
                ' arithmetic over the other properties of this row.
                Return GetFieldlong(Me(Me.dt760_003.SommaAlgColumn), Me.dt760_003.SommaAlgColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                SetField(Me(Me.dt760_003.SommaAlgColumn), Value, Me.dt760_003.SommaAlgColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SommaAlg(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.SommaAlgColumn), Me.dt760_003.SommaAlgColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S100_c2 is declared before S100_c1. Declaration order has no effect, because each
        ''' accessor binds through bridator own named column property.
        ''' </summary>
        Public Property S100_c2 As Long
            Get
                ' This getter uses the same False default as the others, so S100_c2 and
                ' S100_c2(False) always agree.
                Return GetFieldlong(Me(Me.dt760_003.S100_c2Column), Me.dt760_003.S100_c2Column.ColumnName, False)
            End Get
            Set(Value As Long)
                SetField(Me(Me.dt760_003.S100_c2Column), Value, Me.dt760_003.S100_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S100_c2(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.S100_c2Column), Me.dt760_003.S100_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S100_c1 As Long
            Get
                ' S100_c1 and S100_c2 use separate columns; assigning one leaves the other
                ' unchanged.
                Return GetFieldlong(Me(Me.dt760_003.S100_c1Column), Me.dt760_003.S100_c1Column.ColumnName, False)
            End Get
            Set(Value As Long)
                SetField(Me(Me.dt760_003.S100_c1Column), Value, Me.dt760_003.S100_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S100_c1(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.S100_c1Column), Me.dt760_003.S100_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddPart_c1 As Long
            Get
                ' ReddPart_c1 follows the same read-write plus flagged-read pattern as every other
                ' amount in this class.
                Return GetFieldlong(Me(Me.dt760_003.ReddPart_c1Column), Me.dt760_003.ReddPart_c1Column.ColumnName, False)
            End Get
            Set(Value As Long)
                SetField(Me(Me.dt760_003.ReddPart_c1Column), Value, Me.dt760_003.ReddPart_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddPart_c1(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.ReddPart_c1Column), Me.dt760_003.ReddPart_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedPartAltroMin As Long
            Get
                ' RedPartAltroMin is read and written only through its own column; nothing here
                ' limits its range.
                Return GetFieldlong(Me(Me.dt760_003.RedPartAltroMinColumn), Me.dt760_003.RedPartAltroMinColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                SetField(Me(Me.dt760_003.RedPartAltroMinColumn), Value, Me.dt760_003.RedPartAltroMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedPartAltroMin(bolNegative As Boolean) As Long
            Get
                ' This overload, like every flagged one in this class, differs from its read-write
                ' counterpart only in forwarding bolNegative instead of False.
                Return GetFieldlong(Me(Me.dt760_003.RedPartAltroMinColumn), Me.dt760_003.RedPartAltroMinColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
