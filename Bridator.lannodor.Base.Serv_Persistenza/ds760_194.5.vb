' Provides typed access to the columns of one row of the ds760_194 dataset by passing every read
' and write to helpers inherited from DataRowBase. Each getter reads the cell through the row
' indexer, using a column object reached through dt760_194. It hands that value and the column's
' name to GetFieldlong, or to GetFieldString for the one text column. Each setter passes the
' cell's present contents, the new value and the column name to SetField. Most Long columns have
' two accessors: a read/write property that always passes False, and a read-only overload that
' passes on a caller-supplied bolNegative flag. Option Strict Off means the compiler allows
' implicit narrowing and late binding anywhere in this code.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_194
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_194Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read/write form. Its getter hard-codes False as the third argument, so
        ''' row.ME29_EccImpEstRes gives exactly the same result as row.ME29_EccImpEstRes(False).
        ''' </summary>
        Public Property ME29_EccImpEstRes() As Long
            Get
                ' Me(column) is the DataRow indexer, which returns the current value as Object.
                ' For a row whose state is Deleted the indexer throws before GetFieldlong runs.
                ' The column name is passed alongside the value because GetFieldlong receives the
                ' value, not the column.
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME29_EccImpEstResColumn), Me.dt760_194.ME29_EccImpEstResColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField gets three arguments: the cell's present contents read through the
                ' indexer, the new Long and the column name. It never receives the DataColumn
                ' object itself, so any conversion or storage depends on what SetField does with
                ' these three arguments.
                MyBase.SetField(Me(Me.dt760_194.ME29_EccImpEstResColumn), Value, Me.dt760_194.ME29_EccImpEstResColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is a parameterized property and has no setter. Callers write
        ''' row.ME29_EccImpEstRes(True) to read, while assignments must use the parameterless form
        ''' above.
        ''' </summary>
        Public ReadOnly Property ME29_EccImpEstRes(ByVal bolNegative As Boolean) As Long
            Get
                ' The only difference from the parameterless getter is that bolNegative is
                ' forwarded unchanged instead of the constant False.
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME29_EccImpEstResColumn), Me.dt760_194.ME29_EccImpEstResColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same two-accessor pattern as ME29_EccImpEstRes; only the column reference changes.
        ''' </summary>
        Public Property ME29_Debito() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME29_DebitoColumn), Me.dt760_194.ME29_DebitoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Each setter names the column twice through dt760_194, once for the indexer and
                ' once for ColumnName. When copying this block for a new field, change both
                ' references together, or SetField will receive one column's value with another
                ' column's name.
                MyBase.SetField(Me(Me.dt760_194.ME29_DebitoColumn), Value, Me.dt760_194.ME29_DebitoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only companion to ME29_Debito. Reading row.ME29_Debito(False) is equivalent to
        ''' reading row.ME29_Debito.
        ''' </summary>
        Public ReadOnly Property ME29_Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME29_DebitoColumn), Me.dt760_194.ME29_DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the one String-typed property. Unlike the Long properties around it, it has no
        ''' bolNegative companion, because GetFieldString takes no sign flag.
        ''' </summary>
        Public Property ME30_Anno() As String
            Get
                ' GetFieldString is called with two arguments, the cell value and the column name.
                ' There is no third Boolean as in the GetFieldlong calls.
                Return MyBase.GetFieldString(Me(Me.dt760_194.ME30_AnnoColumn), Me.dt760_194.ME30_AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField is called with a String here and with Long values in every other
                ' setter, so it must accept both argument types.
                MyBase.SetField(Me(Me.dt760_194.ME30_AnnoColumn), Value, Me.dt760_194.ME30_AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From here the ME30 Long columns repeat the pair: a read/write property that passes
        ''' False, followed by a read-only overload taking bolNegative.
        ''' </summary>
        Public Property ME30_ReddEst() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_ReddEstColumn), Me.dt760_194.ME30_ReddEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_194.ME30_ReddEstColumn), Value, Me.dt760_194.ME30_ReddEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwarding bolNegative is the only way a caller can get a GetFieldlong result other than
        ''' the one produced with False.
        ''' </summary>
        Public ReadOnly Property ME30_ReddEst(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_ReddEstColumn), Me.dt760_194.ME30_ReddEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' row.ME30_ImpEst and row.ME30_ImpEst(False) make the identical GetFieldlong call. Only
        ''' row.ME30_ImpEst(True) can return something different.
        ''' </summary>
        Public Property ME30_ImpEst() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_ImpEstColumn), Me.dt760_194.ME30_ImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_194.ME30_ImpEstColumn), Value, Me.dt760_194.ME30_ImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME30_ImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_ImpEstColumn), Me.dt760_194.ME30_ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME30_ReddComp() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_ReddCompColumn), Me.dt760_194.ME30_ReddCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_194.ME30_ReddCompColumn), Value, Me.dt760_194.ME30_ReddCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME30_ReddComp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_ReddCompColumn), Me.dt760_194.ME30_ReddCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the same pattern; the column is reached through dt760_194.ME30_CrArt165Column in
        ''' both the getter and the setter.
        ''' </summary>
        Public Property ME30_CrArt165() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_CrArt165Column), Me.dt760_194.ME30_CrArt165Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_194.ME30_CrArt165Column), Value, Me.dt760_194.ME30_CrArt165Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME30_CrArt165(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_CrArt165Column), Me.dt760_194.ME30_CrArt165Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME30_ImpLorda() As Long
            Get
                ' The Long return type means any value GetFieldlong produces is returned to
                ' callers without further conversion here.
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_ImpLordaColumn), Me.dt760_194.ME30_ImpLordaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_194.ME30_ImpLordaColumn), Value, Me.dt760_194.ME30_ImpLordaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME30_ImpLorda(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_ImpLordaColumn), Me.dt760_194.ME30_ImpLordaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern for the ME30_EccImpNaz column, which is separate from the ME31_EccImpNaz
        ''' column near the end.
        ''' </summary>
        Public Property ME30_EccImpNaz() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_EccImpNazColumn), Me.dt760_194.ME30_EccImpNazColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_194.ME30_EccImpNazColumn), Value, Me.dt760_194.ME30_EccImpNazColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME30_EccImpNaz(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_EccImpNazColumn), Me.dt760_194.ME30_EccImpNazColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME30_EccImpEst() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_EccImpEstColumn), Me.dt760_194.ME30_EccImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_194.ME30_EccImpEstColumn), Value, Me.dt760_194.ME30_EccImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME30_EccImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_EccImpEstColumn), Me.dt760_194.ME30_EccImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The read/write property and its read-only overload share one column. A value written
        ''' through the setter is read back by both getters, differing only in the flag they pass.
        ''' </summary>
        Public Property ME30_EccImpNazPrec() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_EccImpNazPrecColumn), Me.dt760_194.ME30_EccImpNazPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_194.ME30_EccImpNazPrecColumn), Value, Me.dt760_194.ME30_EccImpNazPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME30_EccImpNazPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_EccImpNazPrecColumn), Me.dt760_194.ME30_EccImpNazPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME30_EccImpNazNeg() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_EccImpNazNegColumn), Me.dt760_194.ME30_EccImpNazNegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_194.ME30_EccImpNazNegColumn), Value, Me.dt760_194.ME30_EccImpNazNegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME30_EccImpNazNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_EccImpNazNegColumn), Me.dt760_194.ME30_EccImpNazNegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same two-accessor pattern; no state is kept between calls, so each read goes back to the
        ''' row's cell.
        ''' </summary>
        Public Property ME30_CrEccNazPrec() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_CrEccNazPrecColumn), Me.dt760_194.ME30_CrEccNazPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_194.ME30_CrEccNazPrecColumn), Value, Me.dt760_194.ME30_CrEccNazPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME30_CrEccNazPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_CrEccNazPrecColumn), Me.dt760_194.ME30_CrEccNazPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME30_EccImpEstPrec() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_EccImpEstPrecColumn), Me.dt760_194.ME30_EccImpEstPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_194.ME30_EccImpEstPrecColumn), Value, Me.dt760_194.ME30_EccImpEstPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME30_EccImpEstPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_EccImpEstPrecColumn), Me.dt760_194.ME30_EccImpEstPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ME30_CrEccEstPrec() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_CrEccEstPrecColumn), Me.dt760_194.ME30_CrEccEstPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_194.ME30_CrEccEstPrecColumn), Value, Me.dt760_194.ME30_CrEccEstPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME30_CrEccEstPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_CrEccEstPrecColumn), Me.dt760_194.ME30_CrEccEstPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern. Every accessor works only on the current row, so changing one column never
        ''' touches another.
        ''' </summary>
        Public Property ME30_EccImpNazRes() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_EccImpNazResColumn), Me.dt760_194.ME30_EccImpNazResColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_194.ME30_EccImpNazResColumn), Value, Me.dt760_194.ME30_EccImpNazResColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME30_EccImpNazRes(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_EccImpNazResColumn), Me.dt760_194.ME30_EccImpNazResColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ME30_EccImpEstRes is a separate column from ME29_EccImpEstRes at the top, even though
        ''' the two share a suffix.
        ''' </summary>
        Public Property ME30_EccImpEstRes() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_EccImpEstResColumn), Me.dt760_194.ME30_EccImpEstResColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_194.ME30_EccImpEstResColumn), Value, Me.dt760_194.ME30_EccImpEstResColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME30_EccImpEstRes(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_EccImpEstResColumn), Me.dt760_194.ME30_EccImpEstResColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern for the ME30_Debito column, separate from ME29_Debito above.
        ''' </summary>
        Public Property ME30_Debito() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_DebitoColumn), Me.dt760_194.ME30_DebitoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_194.ME30_DebitoColumn), Value, Me.dt760_194.ME30_DebitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ME30_Debito(ByVal bolNegative As Boolean) As Long
            Get
                ' As with every other overload, this getter has no setter and only forwards
                ' bolNegative.
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME30_DebitoColumn), Me.dt760_194.ME30_DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Only the read/write form is declared for this column. Its getter passes False, and no
        ''' bolNegative overload appears alongside it.
        ''' </summary>
        Public Property ME31_EccImpNaz() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_194.ME31_EccImpNazColumn), Me.dt760_194.ME31_EccImpNazColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter follows the same SetField call shape as every other Long setter:
                ' current cell, new value, column name.
                MyBase.SetField(Me(Me.dt760_194.ME31_EccImpNazColumn), Value, Me.dt760_194.ME31_EccImpNazColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
