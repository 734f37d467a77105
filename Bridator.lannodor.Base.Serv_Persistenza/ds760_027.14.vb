' Typed accessors for the numeric cells of one row of the 760_027 table, built on the field
' helpers of DataRowBase. Each getter reads the raw cell through the row indexer with a column
' object from dt760_027 and passes that value, plus the column's name, to GetFieldlong or
' GetFieldShort. Each setter passes the new value and the column name to SetField. Most Long
' fields come as a pair: a read/write property with no argument that always passes False as the
' flag, and a read-only overload that forwards the caller's bolNegative. The one Short field only
' accepts 0 or 1 before it writes.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_027
    Inherits DataSetBase

#Region "Row"

    Partial Public Class _760_027Row
        Inherits DataRowBase

        ''' <summary>
        ''' Only the flagged read is declared for Q62ImpRate here, so this name gives no write
        ''' access; the result is whatever GetFieldlong returns for the caller's flag.
        ''' </summary>
        Public ReadOnly Property Q62ImpRate(bolNegative As Boolean) As Long
            Get
                ' Indexing Me with the column object, rather than a string, selects the cell; the
                ' same object also supplies the name passed along, so the cell read and the name
                ' reported always match.
                Return MyBase.GetFieldlong(Me(dt760_027.Q62ImpRateColumn), dt760_027.Q62ImpRateColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reading Q62ImpDeb with no argument is the unflagged form; VB picks between this property
        ''' and the flagged overload below by argument count alone.
        ''' </summary>
        Public Property Q62ImpDeb() As Long
            Get
                ' The fixed False makes this getter issue exactly the same call as
                ' Q62ImpDeb(False), so the two reads return the same value.
                Return MyBase.GetFieldlong(Me(dt760_027.Q62ImpDebColumn), dt760_027.Q62ImpDebColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' The value is handed over as a Long together with the column name; any conversion
                ' to the cell's storage type happens inside SetField.
                MyBase.SetField(Me(dt760_027.Q62ImpDebColumn), value, dt760_027.Q62ImpDebColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only because the flag only affects how the stored value is returned; writes always
        ''' go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property Q62ImpDeb(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q62ImpDebColumn), dt760_027.Q62ImpDebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same getter/setter pattern as Q62ImpDeb, bound to Q62ImpCreColumn.
        ''' </summary>
        Public Property Q62ImpCre() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q62ImpCreColumn), dt760_027.Q62ImpCreColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt760_027.Q62ImpCreColumn), value, dt760_027.Q62ImpCreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing True or False here is the only way a caller can choose the flag for this column;
        ''' the plain Q62ImpCre getter cannot.
        ''' </summary>
        Public ReadOnly Property Q62ImpCre(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q62ImpCreColumn), dt760_027.Q62ImpCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A Short field read with GetFieldShort, which takes no flag, so no flagged overload is
        ''' paired with it.
        ''' </summary>
        Public Property RipRF_QSezXVIII() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_027.RipRF_QSezXVIIIColumn), dt760_027.RipRF_QSezXVIIIColumn.ColumnName)
            End Get
            Set(value As Short)
                ' The test is a substring search on the text "0|1", not a list lookup. For
                ' example, 0 gives "0" and 1 gives "1", both found; 10 gives "10" and -1 gives
                ' "-1", neither found. The separator cannot match a Short, so in effect only 0 and
                ' 1 pass.
                Select Case "0|1".Contains(value.ToString)
                    ' A rejected value shows a modal message naming the value, the column and the
                    ' table, then returns without writing and without raising an error. The cell
                    ' keeps its previous value, and the caller has no return value or exception to
                    ' detect the refusal.
                    Case False : MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RipRF_QSezXVIII della tabella 760_027", value.ToString))
                    ' Reached only when the substring test is True, so SetField never receives a
                    ' value outside 0 or 1 for this column.
                    Case Else : MyBase.SetField(Me(dt760_027.RipRF_QSezXVIIIColumn), value, dt760_027.RipRF_QSezXVIIIColumn.ColumnName)
                End Select
            End Set
        End Property

        ''' <summary>
        ''' The Q63 fields from here on repeat the Long pair pattern. Each one binds the getter, the
        ''' setter and the flagged overload to a single column object.
        ''' </summary>
        Public Property Q63IntPass() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q63IntPassColumn), dt760_027.Q63IntPassColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' When copying this pattern for a new field, the indexer argument and the
                ' ColumnName source must name the same column. A mismatch would write one cell
                ' while passing another column's name to SetField.
                MyBase.SetField(Me(dt760_027.Q63IntPassColumn), value, dt760_027.Q63IntPassColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative unchanged, so the flagged read of Q63IntPass differs from the plain
        ''' read only through GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Q63IntPass(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q63IntPassColumn), dt760_027.Q63IntPassColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Paired with Q63IntPass but stored in its own column, so writing one never changes the
        ''' other.
        ''' </summary>
        Public Property Q63IntPassPrec() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q63IntPassPrecColumn), dt760_027.Q63IntPassPrecColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt760_027.Q63IntPassPrecColumn), value, dt760_027.Q63IntPassPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q63IntPassPrec(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q63IntPassPrecColumn), dt760_027.Q63IntPassPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pattern, bound to Q63IntAttColumn.
        ''' </summary>
        Public Property Q63IntAtt() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q63IntAttColumn), dt760_027.Q63IntAttColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt760_027.Q63IntAttColumn), value, dt760_027.Q63IntAttColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q63IntAtt(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q63IntAttColumn), dt760_027.Q63IntAttColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to Q63IntAttPrecColumn and independent of Q63IntAtt; no value is derived from
        ''' another field in this class.
        ''' </summary>
        Public Property Q63IntAttPrec() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q63IntAttPrecColumn), dt760_027.Q63IntAttPrecColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt760_027.Q63IntAttPrecColumn), value, dt760_027.Q63IntAttPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q63IntAttPrec(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q63IntAttPrecColumn), dt760_027.Q63IntAttPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pattern, bound to Q63IntPassDedColumn. It is a separate column from
        ''' Q64IntPassDed further down, despite the similar name.
        ''' </summary>
        Public Property Q63IntPassDed() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q63IntPassDedColumn), dt760_027.Q63IntPassDedColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt760_027.Q63IntPassDedColumn), value, dt760_027.Q63IntPassDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q63IntPassDed(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q63IntPassDedColumn), dt760_027.Q63IntPassDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pattern, bound to Q63EccIntPassColumn. Nothing here computes it from the other
        ''' Q63 fields, so callers must set it themselves.
        ''' </summary>
        Public Property Q63EccIntPass() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q63EccIntPassColumn), dt760_027.Q63EccIntPassColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt760_027.Q63EccIntPassColumn), value, dt760_027.Q63EccIntPassColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q63EccIntPass(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q63EccIntPassColumn), dt760_027.Q63EccIntPassColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q64PerPrec fields are declared from 5 down to 2, each on its own column with the
        ''' same Long pair. Their order in this class does not affect how they are stored.
        ''' </summary>
        Public Property Q64PerPrec5() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q64PerPrec5Column), dt760_027.Q64PerPrec5Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt760_027.Q64PerPrec5Column), value, dt760_027.Q64PerPrec5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q64PerPrec5(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q64PerPrec5Column), dt760_027.Q64PerPrec5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q64PerPrec4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q64PerPrec4Column), dt760_027.Q64PerPrec4Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt760_027.Q64PerPrec4Column), value, dt760_027.Q64PerPrec4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q64PerPrec4(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q64PerPrec4Column), dt760_027.Q64PerPrec4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q64PerPrec3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q64PerPrec3Column), dt760_027.Q64PerPrec3Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt760_027.Q64PerPrec3Column), value, dt760_027.Q64PerPrec3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q64PerPrec3(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q64PerPrec3Column), dt760_027.Q64PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair as the other Q64PerPrec fields, bound to Q64PerPrec2Column.
        ''' </summary>
        Public Property Q64PerPrec2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q64PerPrec2Column), dt760_027.Q64PerPrec2Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt760_027.Q64PerPrec2Column), value, dt760_027.Q64PerPrec2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q64PerPrec2(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q64PerPrec2Column), dt760_027.Q64PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pattern, bound to Q64PrecColumn.
        ''' </summary>
        Public Property Q64Prec() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q64PrecColumn), dt760_027.Q64PrecColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt760_027.Q64PrecColumn), value, dt760_027.Q64PrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q64Prec(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q64PrecColumn), dt760_027.Q64PrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pattern, bound to Q64PresColumn. Reads and writes touch only that cell.
        ''' </summary>
        Public Property Q64Pres() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q64PresColumn), dt760_027.Q64PresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt760_027.Q64PresColumn), value, dt760_027.Q64PresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q64Pres(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q64PresColumn), dt760_027.Q64PresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to Q64IntPassDedColumn, separate from Q63IntPassDedColumn even though both getters
        ''' follow the same steps.
        ''' </summary>
        Public Property Q64IntPassDed() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q64IntPassDedColumn), dt760_027.Q64IntPassDedColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt760_027.Q64IntPassDedColumn), value, dt760_027.Q64IntPassDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q64IntPassDed(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q64IntPassDedColumn), dt760_027.Q64IntPassDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q65PerPrec fields run from 4 down to 2 and use the same Long pair as the Q64 group,
        ''' each on its own column.
        ''' </summary>
        Public Property Q65PerPrec4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q65PerPrec4Column), dt760_027.Q65PerPrec4Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt760_027.Q65PerPrec4Column), value, dt760_027.Q65PerPrec4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q65PerPrec4(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q65PerPrec4Column), dt760_027.Q65PerPrec4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q65PerPrec3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q65PerPrec3Column), dt760_027.Q65PerPrec3Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt760_027.Q65PerPrec3Column), value, dt760_027.Q65PerPrec3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q65PerPrec3(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q65PerPrec3Column), dt760_027.Q65PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write accessor for Q65PerPrec2Column, with the getter fixed to the False flag like
        ''' every other parameterless Long getter in this class.
        ''' </summary>
        Public Property Q65PerPrec2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_027.Q65PerPrec2Column), dt760_027.Q65PerPrec2Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Me(dt760_027.Q65PerPrec2Column), value, dt760_027.Q65PerPrec2Column.ColumnName)
            End Set
        End Property


    End Class

#End Region

End Class
