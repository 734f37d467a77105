' Gives typed access to the fields of one row of ds760_072. Each property takes its column object
' from dt760_072 and reads the raw cell through the DataRow indexer. It hands that cell to a
' DataRowBase helper for conversion, or writes through SetField with the current cell, the new
' value and the column name. Code fields are exposed as String; amount fields and the bare F99,
' F100 and F101 fields are exposed as Long. Each Long field has two members under one name: a
' read-write property that passes False as the last argument of GetFieldlong, and a read-only
' overload that forwards the caller's Boolean flag. The properties keep no values of their own and
' go to the row's cells on every get and set.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_072
    Inherits DataSetBase

#Region " Classi e Row della DataTable "

    Partial Public Class _760_072Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-write form of F99ImpA. Visual Basic picks between same-named properties by their
        ''' parameter lists, so row.F99ImpA = x binds here, while row.F99ImpA(True) binds to the
        ''' read-only overload below.
        ''' </summary>
        Public Property F99ImpA() As Long
            Get
                ' Me(column) gives the cell as Object, which can be DBNull. Both that value and
                ' the column name go to GetFieldlong, so conversion and null handling happen in
                ' the base class, not in this property.
                Return Me.GetFieldlong(Me(Me.dt760_072.F99ImpAColumn), Me.dt760_072.F99ImpAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField gets the current cell value first, then the new value, then the column
                ' name. Every setter in this class uses that argument order, so a new field should
                ' copy it.
                Me.SetField(Me(Me.dt760_072.F99ImpAColumn), Value, Me.dt760_072.F99ImpAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload cannot be assigned because it is ReadOnly, so writes to F99ImpA always go
        ''' through the parameterless property. The only difference from the getter above is that
        ''' bolNegative is forwarded instead of False; its effect is decided inside GetFieldlong.
        ''' </summary>
        Public ReadOnly Property F99ImpA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F99ImpAColumn), Me.dt760_072.F99ImpAColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code fields come back as String through GetFieldString, which takes no flag. That is why
        ''' code fields have no parameterised overload.
        ''' </summary>
        Public Property F99CodB() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.F99CodBColumn), Me.dt760_072.F99CodBColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_072.F99CodBColumn), Value, Me.dt760_072.F99CodBColumn.ColumnName)
            End Set
        End Property

        Public Property F99ImpB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F99ImpBColumn), Me.dt760_072.F99ImpBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning F99ImpB stores a Long through SetField. Reading it back through either
                ' form goes through GetFieldlong, not straight to the cell.
                Me.SetField(Me(Me.dt760_072.F99ImpBColumn), Value, Me.dt760_072.F99ImpBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F99ImpB(ByVal bolNegative As Boolean) As Long
            Get
                ' For example, row.F99ImpB(True) calls GetFieldlong(cell,
                ' F99ImpBColumn.ColumnName, True), and plain row.F99ImpB makes the same call with
                ' False.
                Return Me.GetFieldlong(Me(Me.dt760_072.F99ImpBColumn), Me.dt760_072.F99ImpBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F99CodC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.F99CodCColumn), Me.dt760_072.F99CodCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_072.F99CodCColumn), Value, Me.dt760_072.F99CodCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Amount C repeats the pair layout of amounts A and B: a read-write Long plus a read-only
        ''' flag overload on the same column object.
        ''' </summary>
        Public Property F99ImpC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F99ImpCColumn), Me.dt760_072.F99ImpCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_072.F99ImpCColumn), Value, Me.dt760_072.F99ImpCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F99ImpC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F99ImpCColumn), Me.dt760_072.F99ImpCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F99CodD() As String
            Get
                ' The getter and the setter name the same F99CodD column object, so a renamed
                ' column needs changing in both.
                Return Me.GetFieldString(Me(Me.dt760_072.F99CodDColumn), Me.dt760_072.F99CodDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_072.F99CodDColumn), Value, Me.dt760_072.F99CodDColumn.ColumnName)
            End Set
        End Property

        Public Property F99ImpD() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F99ImpDColumn), Me.dt760_072.F99ImpDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_072.F99ImpDColumn), Value, Me.dt760_072.F99ImpDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F99ImpD(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F99ImpDColumn), Me.dt760_072.F99ImpDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The bare F99 field uses the same pair layout as the amount fields, even though it
        ''' belongs to no code/amount pair.
        ''' </summary>
        Public Property F99() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F99Column), Me.dt760_072.F99Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_072.F99Column), Value, Me.dt760_072.F99Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F99(ByVal bolNegative As Boolean) As Long
            Get
                ' row.F99 and row.F99(True) read the same cell; they differ only in the third
                ' argument forwarded to GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_072.F99Column), Me.dt760_072.F99Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The F100, F101 and F102 groups repeat the F99 layout. Each call passes the same column
        ''' twice, once to read the value and once for bridator ColumnName. If a copied block has only
        ''' one of the two references changed, it reads one column while passing another column's
        ''' name.
        ''' </summary>
        Public Property F100CodA() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.F100CodAColumn), Me.dt760_072.F100CodAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_072.F100CodAColumn), Value, Me.dt760_072.F100CodAColumn.ColumnName)
            End Set
        End Property

        Public Property F100ImpA() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F100ImpAColumn), Me.dt760_072.F100ImpAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Each F100 setter repeats the F99 shape with the F100 column object in both
                ' argument positions.
                Me.SetField(Me(Me.dt760_072.F100ImpAColumn), Value, Me.dt760_072.F100ImpAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F100ImpA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F100ImpAColumn), Me.dt760_072.F100ImpAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F100CodB() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.F100CodBColumn), Me.dt760_072.F100CodBColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_072.F100CodBColumn), Value, Me.dt760_072.F100CodBColumn.ColumnName)
            End Set
        End Property

        Public Property F100ImpB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F100ImpBColumn), Me.dt760_072.F100ImpBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_072.F100ImpBColumn), Value, Me.dt760_072.F100ImpBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F100ImpB(ByVal bolNegative As Boolean) As Long
            Get
                ' The read-only F100ImpB overload forwards bolNegative exactly as the F99
                ' overloads do, so callers can switch between the two groups without a change in
                ' behaviour.
                Return Me.GetFieldlong(Me(Me.dt760_072.F100ImpBColumn), Me.dt760_072.F100ImpBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F100CodC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.F100CodCColumn), Me.dt760_072.F100CodCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_072.F100CodCColumn), Value, Me.dt760_072.F100CodCColumn.ColumnName)
            End Set
        End Property

        Public Property F100ImpC() As Long
            Get
                ' False is fixed here, so any caller that needs the other GetFieldlong behaviour
                ' for F100ImpC must use the overload that takes the flag.
                Return Me.GetFieldlong(Me(Me.dt760_072.F100ImpCColumn), Me.dt760_072.F100ImpCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_072.F100ImpCColumn), Value, Me.dt760_072.F100ImpCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F100ImpC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F100ImpCColumn), Me.dt760_072.F100ImpCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F100CodD() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.F100CodDColumn), Me.dt760_072.F100CodDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_072.F100CodDColumn), Value, Me.dt760_072.F100CodDColumn.ColumnName)
            End Set
        End Property

        Public Property F100ImpD() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F100ImpDColumn), Me.dt760_072.F100ImpDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' F100ImpD is the last amount of the F100 group; the bare F100 field follows it
                ' with the same Long pair.
                Me.SetField(Me(Me.dt760_072.F100ImpDColumn), Value, Me.dt760_072.F100ImpDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F100ImpD(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F100ImpDColumn), Me.dt760_072.F100ImpDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The F100 column object appears in three members: the getter, the setter and the flag
        ''' overload. Each of them passes it twice, so switching columns means editing six
        ''' references together.
        ''' </summary>
        Public Property F100() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F100Column), Me.dt760_072.F100Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_072.F100Column), Value, Me.dt760_072.F100Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F100(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F100Column), Me.dt760_072.F100Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F101 is a single Long field placed between the F100 and F102 groups. It still has the
        ''' read-write property and the flag overload.
        ''' </summary>
        Public Property F101() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F101Column), Me.dt760_072.F101Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_072.F101Column), Value, Me.dt760_072.F101Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F101(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F101Column), Me.dt760_072.F101Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F102 begins like the F99 and F100 groups: a code, then its amount with a flag overload,
        ''' repeated for the next letter.
        ''' </summary>
        Public Property F102CodA() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.F102CodAColumn), Me.dt760_072.F102CodAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_072.F102CodAColumn), Value, Me.dt760_072.F102CodAColumn.ColumnName)
            End Set
        End Property

        Public Property F102ImpA() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F102ImpAColumn), Me.dt760_072.F102ImpAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_072.F102ImpAColumn), Value, Me.dt760_072.F102ImpAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F102ImpA(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag overload for F102ImpA passes the caller's value straight through, so
                ' True and False here mean whatever GetFieldlong gives them.
                Return Me.GetFieldlong(Me(Me.dt760_072.F102ImpAColumn), Me.dt760_072.F102ImpAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F102CodB() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.F102CodBColumn), Me.dt760_072.F102CodBColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_072.F102CodBColumn), Value, Me.dt760_072.F102CodBColumn.ColumnName)
            End Set
        End Property

        Public Property F102ImpB() As Long
            Get
                ' As in every parameterless amount getter, the last argument is the literal False.
                Return Me.GetFieldlong(Me(Me.dt760_072.F102ImpBColumn), Me.dt760_072.F102ImpBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_072.F102ImpBColumn), Value, Me.dt760_072.F102ImpBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F102ImpB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.F102ImpBColumn), Me.dt760_072.F102ImpBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F102CodC is the last member of the row class and, like the other code fields, has no
        ''' flag overload. A new F102 member belongs after it, with the matching F102 column object
        ''' used both for Me(...) and for ColumnName.
        ''' </summary>
        Public Property F102CodC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.F102CodCColumn), Me.dt760_072.F102CodCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_072.F102CodCColumn), Value, Me.dt760_072.F102CodCColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
