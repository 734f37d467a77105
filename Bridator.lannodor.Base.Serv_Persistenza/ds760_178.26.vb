' Gives typed access to the cells of one row of the 760_178 table. Every property reads or writes
' its cell through the GetFieldlong, GetFieldString and SetField helpers, so the row class itself
' holds no conversion logic. Long fields come in pairs: a read-write property, and a read-only
' overload that takes bolNegative and forwards it to GetFieldlong. String fields have a single
' read-write property. Each accessor finds its column through [dt760_178], passes the helper both
' the cell from the row's default indexer and that column's name, keeps no state of its own, and
' imposes no call order.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_178
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_178Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Me(column) fetches the cell through the row's default indexer. GetFieldlong gets that
        ''' cell, the column name and False, so a plain read of Filler04 always passes False as the
        ''' third argument.
        ''' </summary>
        Public Property Filler04() As Long
            Get
                Return GetFieldlong(Me([dt760_178].Filler04Column), [dt760_178].Filler04Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the cell, the new Long and the column name. The actual store
                ' happens inside SetField, so any check or conversion on the way in is decided
                ' there, not in this setter.
                SetField(Me([dt760_178].Filler04Column), Value, [dt760_178].Filler04Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is chosen by parameter count: row.Filler04 resolves to the read-write
        ''' property above, and row.Filler04(True) resolves to this one. It has no Set block, so
        ''' assigning through the bolNegative form is a compile-time error.
        ''' </summary>
        Public ReadOnly Property [Filler04](ByVal bolNegative As Boolean) As Long
            Get
                ' This getter differs from the plain one only in forwarding the caller's flag.
                ' Filler04(False) therefore returns exactly what Filler04 returns.
                Return GetFieldlong(Me([dt760_178].Filler04Column), [dt760_178].Filler04Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same shape as Filler04: a read-write Long property plus a read-only bolNegative
        ''' overload, both bound to Filler05Column.
        ''' </summary>
        Public Property Filler05() As Long
            Get
                Return GetFieldlong(Me([dt760_178].Filler05Column), [dt760_178].Filler05Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me([dt760_178].Filler05Column), Value, [dt760_178].Filler05Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloaded like Filler04. Only here can the caller choose the value that reaches
        ''' GetFieldlong as its third argument.
        ''' </summary>
        Public ReadOnly Property [Filler05](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me([dt760_178].Filler05Column), [dt760_178].Filler05Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From Filler06 through Filler12 the columns are Strings. GetFieldString takes only the
        ''' cell and the column name, so these fields have no bolNegative overload and no flag to
        ''' forward.
        ''' </summary>
        Public Property Filler06() As String
            Get
                Return GetFieldString(Me([dt760_178].Filler06Column), [dt760_178].Filler06Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Value goes to SetField exactly as given, Nothing included. How an empty or
                ' Nothing string ends up in the cell depends on SetField alone.
                SetField(Me([dt760_178].Filler06Column), Value, [dt760_178].Filler06Column.ColumnName)
            End Set
        End Property

        Public Property Filler07() As String
            Get
                Return GetFieldString(Me([dt760_178].Filler07Column), [dt760_178].Filler07Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me([dt760_178].Filler07Column), Value, [dt760_178].Filler07Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The String blocks differ only in which column they name. A String field that later needs
        ''' a flag would need both a different helper and an added overload, not just a changed
        ''' type.
        ''' </summary>
        Public Property Filler08() As String
            Get
                Return GetFieldString(Me([dt760_178].Filler08Column), [dt760_178].Filler08Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me([dt760_178].Filler08Column), Value, [dt760_178].Filler08Column.ColumnName)
            End Set
        End Property

        Public Property Filler09() As String
            Get
                Return GetFieldString(Me([dt760_178].Filler09Column), [dt760_178].Filler09Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me([dt760_178].Filler09Column), Value, [dt760_178].Filler09Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like the other String getters, this one returns whatever GetFieldString yields for the
        ''' cell. Any handling of a null cell happens in that helper, not here.
        ''' </summary>
        Public Property Filler10() As String
            Get
                Return GetFieldString(Me([dt760_178].Filler10Column), [dt760_178].Filler10Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me([dt760_178].Filler10Column), Value, [dt760_178].Filler10Column.ColumnName)
            End Set
        End Property

        Public Property Filler11() As String
            Get
                Return GetFieldString(Me([dt760_178].Filler11Column), [dt760_178].Filler11Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me([dt760_178].Filler11Column), Value, [dt760_178].Filler11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last String field. Every accessor after it is Long and follows the paired
        ''' pattern.
        ''' </summary>
        Public Property Filler12() As String
            Get
                Return GetFieldString(Me([dt760_178].Filler12Column), [dt760_178].Filler12Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me([dt760_178].Filler12Column), Value, [dt760_178].Filler12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Every block from here on repeats the Filler04 pattern: the parameterless getter reads
        ''' with bolNegative False and is the only writable form. Each block names bridator column twice,
        ''' once as the column object and once through that object's ColumnName. When copying a
        ''' block to add a field, change both, or the cell and the name handed to the helper will
        ''' refer to different columns.
        ''' </summary>
        Public Property S290PerPrec4() As Long
            Get
                ' The S290 group runs from Prec4 down to Prec1 and then Pres. Declaration order
                ' has no effect on lookup, because every accessor addresses its column by object
                ' rather than by position.
                Return GetFieldlong(Me([dt760_178].S290PerPrec4Column), [dt760_178].S290PerPrec4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me([dt760_178].S290PerPrec4Column), Value, [dt760_178].S290PerPrec4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the Filler pairs, S290PerPrec4(False) gives the same result as S290PerPrec4.
        ''' Only a True argument can change what the helper is asked for.
        ''' </summary>
        Public ReadOnly Property [S290PerPrec4](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me([dt760_178].S290PerPrec4Column), [dt760_178].S290PerPrec4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S290PerPrec3() As Long
            Get
                Return GetFieldlong(Me([dt760_178].S290PerPrec3Column), [dt760_178].S290PerPrec3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me([dt760_178].S290PerPrec3Column), Value, [dt760_178].S290PerPrec3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [S290PerPrec3](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me([dt760_178].S290PerPrec3Column), [dt760_178].S290PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S290PerPrec2() As Long
            Get
                Return GetFieldlong(Me([dt760_178].S290PerPrec2Column), [dt760_178].S290PerPrec2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me([dt760_178].S290PerPrec2Column), Value, [dt760_178].S290PerPrec2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [S290PerPrec2](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me([dt760_178].S290PerPrec2Column), [dt760_178].S290PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Prec1 closes the run of preceding-period columns for S290. S290PerPres below follows the
        ''' same pattern.
        ''' </summary>
        Public Property S290PerPrec1() As Long
            Get
                Return GetFieldlong(Me([dt760_178].S290PerPrec1Column), [dt760_178].S290PerPrec1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me([dt760_178].S290PerPrec1Column), Value, [dt760_178].S290PerPrec1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [S290PerPrec1](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me([dt760_178].S290PerPrec1Column), [dt760_178].S290PerPrec1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S290PerPres finishes the S290 group, so callers can read all five S290 values through
        ''' the same pair of forms.
        ''' </summary>
        Public Property S290PerPres() As Long
            Get
                Return GetFieldlong(Me([dt760_178].S290PerPresColumn), [dt760_178].S290PerPresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me([dt760_178].S290PerPresColumn), Value, [dt760_178].S290PerPresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [S290PerPres](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me([dt760_178].S290PerPresColumn), [dt760_178].S290PerPresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S291 group starts at Prec3. This row declares no S291PerPrec4 property, so code that
        ''' assumes the five-field S290 shape will not compile against S291.
        ''' </summary>
        Public Property S291PerPrec3() As Long
            Get
                Return GetFieldlong(Me([dt760_178].S291PerPrec3Column), [dt760_178].S291PerPrec3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me([dt760_178].S291PerPrec3Column), Value, [dt760_178].S291PerPrec3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The read-only overload for S291PerPrec3 forwards bolNegative unchanged and otherwise
        ''' matches the plain getter.
        ''' </summary>
        Public ReadOnly Property [S291PerPrec3](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me([dt760_178].S291PerPrec3Column), [dt760_178].S291PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S291PerPrec2() As Long
            Get
                Return GetFieldlong(Me([dt760_178].S291PerPrec2Column), [dt760_178].S291PerPrec2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me([dt760_178].S291PerPrec2Column), Value, [dt760_178].S291PerPrec2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [S291PerPrec2](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me([dt760_178].S291PerPrec2Column), [dt760_178].S291PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S291PerPrec1() As Long
            Get
                Return GetFieldlong(Me([dt760_178].S291PerPrec1Column), [dt760_178].S291PerPrec1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me([dt760_178].S291PerPrec1Column), Value, [dt760_178].S291PerPrec1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [S291PerPrec1](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me([dt760_178].S291PerPrec1Column), [dt760_178].S291PerPrec1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S291PerPres closes the S291 group, which has four fields: Prec3, Prec2, Prec1 and Pres.
        ''' </summary>
        Public Property S291PerPres() As Long
            Get
                Return GetFieldlong(Me([dt760_178].S291PerPresColumn), [dt760_178].S291PerPresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me([dt760_178].S291PerPresColumn), Value, [dt760_178].S291PerPresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [S291PerPres](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me([dt760_178].S291PerPresColumn), [dt760_178].S291PerPresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S292 group has Prec4 through Prec1 and, in this class, no S292PerPres property, so
        ''' it does not mirror S290 either.
        ''' </summary>
        Public Property S292PerPrec4() As Long
            Get
                Return GetFieldlong(Me([dt760_178].S292PerPrec4Column), [dt760_178].S292PerPrec4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me([dt760_178].S292PerPrec4Column), Value, [dt760_178].S292PerPrec4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [S292PerPrec4](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me([dt760_178].S292PerPrec4Column), [dt760_178].S292PerPrec4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each S292 accessor reaches its own column object twice, once for the cell and once for
        ''' the name. Keeping the pair consistent is what keeps the value and the name handed to the
        ''' helper referring to the same column.
        ''' </summary>
        Public Property S292PerPrec3() As Long
            Get
                Return GetFieldlong(Me([dt760_178].S292PerPrec3Column), [dt760_178].S292PerPrec3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me([dt760_178].S292PerPrec3Column), Value, [dt760_178].S292PerPrec3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [S292PerPrec3](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me([dt760_178].S292PerPrec3Column), [dt760_178].S292PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S292PerPrec2() As Long
            Get
                Return GetFieldlong(Me([dt760_178].S292PerPrec2Column), [dt760_178].S292PerPrec2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me([dt760_178].S292PerPrec2Column), Value, [dt760_178].S292PerPrec2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [S292PerPrec2](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me([dt760_178].S292PerPrec2Column), [dt760_178].S292PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S292PerPrec1 is the last read-write property of the row. Its setter, like every setter
        ''' here, always routes through SetField and never writes the cell directly.
        ''' </summary>
        Public Property S292PerPrec1() As Long
            Get
                Return GetFieldlong(Me([dt760_178].S292PerPrec1Column), [dt760_178].S292PerPrec1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me([dt760_178].S292PerPrec1Column), Value, [dt760_178].S292PerPrec1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [S292PerPrec1](ByVal bolNegative As Boolean) As Long
            Get
                ' This is the final accessor. Its bolNegative argument reaches GetFieldlong as
                ' given, and its result is returned to the caller as a Long.
                Return GetFieldlong(Me([dt760_178].S292PerPrec1Column), [dt760_178].S292PerPrec1Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
