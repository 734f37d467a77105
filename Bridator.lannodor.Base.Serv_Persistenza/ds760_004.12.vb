' Exposes cells of one row as typed properties, in numbered slots that pair a String code with,
' for most numbers, a Long value. Every getter reads the cell through the row indexer with the
' table's column object, then hands that cell and the column name to a base helper that converts
' it. Every setter hands the current cell, the new value and the column name to SetField. Each
' Long slot also has a read-only overload whose Boolean goes straight to GetFieldlong, while the
' plain getter always passes False. With Option Strict Off, narrowing between helper results and
' the declared String or Long types happens at run time instead of being rejected at compile time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_004
    Inherits DataSetBase

    Partial Public Class _760_004Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each numbered pair follows one shape: a String code and, for most numbers, a Long value,
        ''' both reached through Me(column) on the owning table. A new pair has to use bridator own
        ''' column on both sides, because a copied line that keeps another number's column in only
        ''' one place reads and writes different cells.
        ''' </summary>
        Public Property VarDimCod07() As String
            Get
                ' The cell is passed as the raw Object from the indexer, and this getter does no
                ' conversion of bridator own. Turning it into a String, including a DBNull cell, is
                ' left to GetFieldString, which also receives the column name.
                Return MyBase.GetFieldString(Me(Me.dt760_004.VarDimCod07Column), Me.dt760_004.VarDimCod07Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The getters call their helpers through MyBase, which always runs the base
                ' implementation. This setter calls SetField through Me, so an override of
                ' SetField in this row class or a derived one would take part in writes but not in
                ' reads. The arguments are the cell as it currently reads, the new String and the
                ' column name, in that order.
                Me.SetField(Me(Me.dt760_004.VarDimCod07Column), Value, Me.dt760_004.VarDimCod07Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Long half of slot 07. Because this getter passes False as the third argument,
        ''' reading VarDimVal07 gives the same result as VarDimVal07(False) for the same cell.
        ''' </summary>
        Public Property VarDimVal07() As Long
            Get
                ' The flag is fixed here, and this property offers no way to change it. A caller
                ' that needs GetFieldlong with True has to use the one-argument read-only overload
                ' instead.
                Return MyBase.GetFieldlong(Me(Me.dt760_004.VarDimVal07Column), Me.dt760_004.VarDimVal07Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes have no flag. Whatever a reader later passes as bolNegative, the cell is
                ' always set through this single setter with the Long exactly as supplied.
                Me.SetField(Me(Me.dt760_004.VarDimVal07Column), Value, Me.dt760_004.VarDimVal07Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only companion of VarDimVal07. It reads the same cell and names the same column,
        ''' but the caller's bolNegative reaches GetFieldlong unchanged. VarDimVal07(True) therefore
        ''' differs from the plain getter only in that third argument.
        ''' </summary>
        Public ReadOnly Property VarDimVal07(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.VarDimVal07Column), Me.dt760_004.VarDimVal07Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slot 08 exposes only the String code. No Long property with this number sits beside it,
        ''' so there is no second column reference to keep in step when editing it.
        ''' </summary>
        Public Property VarDimCod08() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_004.VarDimCod08Column), Me.dt760_004.VarDimCod08Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.VarDimCod08Column), Value, Me.dt760_004.VarDimCod08Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Slot 09 uses three properties: VarDimCod09, VarDimVal09 and VarDimVal09(Boolean). The
        ''' two Long properties must both point at VarDimVal09Column, or the flagged read and the
        ''' plain read would report different cells.
        ''' </summary>
        Public Property VarDimCod09() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_004.VarDimCod09Column), Me.dt760_004.VarDimCod09Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.VarDimCod09Column), Value, Me.dt760_004.VarDimCod09Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal09() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.VarDimVal09Column), Me.dt760_004.VarDimVal09Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_004.VarDimVal09Column), Value, Me.dt760_004.VarDimVal09Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read matches the plain VarDimVal09 getter in every argument but the last. A result
        ''' that changes between the two for the same row comes only from how GetFieldlong treats
        ''' the flag.
        ''' </summary>
        Public ReadOnly Property VarDimVal09(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.VarDimVal09Column), Me.dt760_004.VarDimVal09Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slot 10 follows the same shape as 07 and 09: a code, a read-write Long and a flagged
        ''' read-only Long, with all three Long accesses going through VarDimVal10Column.
        ''' </summary>
        Public Property VarDimCod10() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_004.VarDimCod10Column), Me.dt760_004.VarDimCod10Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.VarDimCod10Column), Value, Me.dt760_004.VarDimCod10Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal10() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.VarDimVal10Column), Me.dt760_004.VarDimVal10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_004.VarDimVal10Column), Value, Me.dt760_004.VarDimVal10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like the other overloads, this one shares bridator name with a read-write property. VB
        ''' resolves between them by argument count, so VarDimVal10 with no argument always refers
        ''' to the settable one.
        ''' </summary>
        Public ReadOnly Property VarDimVal10(ByVal bolNegative As Boolean) As Long
            Get
                ' If the column reference here is edited, the plain getter and the setter for
                ' VarDimVal10 need the same change. Otherwise the flagged read would report a cell
                ' that the setter never writes.
                Return MyBase.GetFieldlong(Me(Me.dt760_004.VarDimVal10Column), Me.dt760_004.VarDimVal10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slots 11, 12 and 13 repeat the same three-property pattern. Each one addresses only the
        ''' columns carrying its own number, so slots stay independent of one another.
        ''' </summary>
        Public Property VarDimCod11() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_004.VarDimCod11Column), Me.dt760_004.VarDimCod11Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.VarDimCod11Column), Value, Me.dt760_004.VarDimCod11Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal11() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.VarDimVal11Column), Me.dt760_004.VarDimVal11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_004.VarDimVal11Column), Value, Me.dt760_004.VarDimVal11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read for slot 11 passes the caller's Boolean through untouched. The plain
        ''' VarDimVal11 getter remains equivalent to calling this with False.
        ''' </summary>
        Public ReadOnly Property VarDimVal11(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.VarDimVal11Column), Me.dt760_004.VarDimVal11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod12() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_004.VarDimCod12Column), Me.dt760_004.VarDimCod12Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.VarDimCod12Column), Value, Me.dt760_004.VarDimCod12Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal12() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.VarDimVal12Column), Me.dt760_004.VarDimVal12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_004.VarDimVal12Column), Value, Me.dt760_004.VarDimVal12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the other flagged reads, this property has no setter. Assigning to VarDimVal12
        ''' with no argument resolves to the read-write property above.
        ''' </summary>
        Public ReadOnly Property VarDimVal12(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.VarDimVal12Column), Me.dt760_004.VarDimVal12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod13() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_004.VarDimCod13Column), Me.dt760_004.VarDimCod13Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.VarDimCod13Column), Value, Me.dt760_004.VarDimCod13Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal13() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.VarDimVal13Column), Me.dt760_004.VarDimVal13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_004.VarDimVal13Column), Value, Me.dt760_004.VarDimVal13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal13(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.VarDimVal13Column), Me.dt760_004.VarDimVal13Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slots 14 and 15 are code-only, like 08. They have no Long read, no Long write and no
        ''' bolNegative overload.
        ''' </summary>
        Public Property VarDimCod14() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_004.VarDimCod14Column), Me.dt760_004.VarDimCod14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.VarDimCod14Column), Value, Me.dt760_004.VarDimCod14Column.ColumnName)
            End Set
        End Property

        Public Property VarDimCod15() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_004.VarDimCod15Column), Me.dt760_004.VarDimCod15Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.VarDimCod15Column), Value, Me.dt760_004.VarDimCod15Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Slot 16 returns to the full pattern. VarDimCod16Column holds the code, and
        ''' VarDimVal16Column is shared by the read-write Long and its flagged read-only companion.
        ''' </summary>
        Public Property VarDimCod16() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_004.VarDimCod16Column), Me.dt760_004.VarDimCod16Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.VarDimCod16Column), Value, Me.dt760_004.VarDimCod16Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal16() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.VarDimVal16Column), Me.dt760_004.VarDimVal16Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_004.VarDimVal16Column), Value, Me.dt760_004.VarDimVal16Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal16(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.VarDimVal16Column), Me.dt760_004.VarDimVal16Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slot 17 is again a full slot. Its getter, setter and flagged read must all name
        ''' VarDimVal17Column to stay consistent.
        ''' </summary>
        Public Property VarDimCod17() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_004.VarDimCod17Column), Me.dt760_004.VarDimCod17Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.VarDimCod17Column), Value, Me.dt760_004.VarDimCod17Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal17() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.VarDimVal17Column), Me.dt760_004.VarDimVal17Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_004.VarDimVal17Column), Value, Me.dt760_004.VarDimVal17Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal17(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.VarDimVal17Column), Me.dt760_004.VarDimVal17Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slots 19 and 20 also follow the full pattern. Code and value for one number are stored
        ''' in separate columns and can be set independently, so writing one never changes the
        ''' other.
        ''' </summary>
        Public Property VarDimCod19() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_004.VarDimCod19Column), Me.dt760_004.VarDimCod19Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.VarDimCod19Column), Value, Me.dt760_004.VarDimCod19Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal19() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.VarDimVal19Column), Me.dt760_004.VarDimVal19Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_004.VarDimVal19Column), Value, Me.dt760_004.VarDimVal19Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal19(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.VarDimVal19Column), Me.dt760_004.VarDimVal19Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod20() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_004.VarDimCod20Column), Me.dt760_004.VarDimCod20Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.VarDimCod20Column), Value, Me.dt760_004.VarDimCod20Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal20() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.VarDimVal20Column), Me.dt760_004.VarDimVal20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_004.VarDimVal20Column), Value, Me.dt760_004.VarDimVal20Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The last flagged read in this class. Like the others, it exposes the Boolean only for
        ''' reading, and passing False reproduces the plain VarDimVal20 getter.
        ''' </summary>
        Public ReadOnly Property VarDimVal20(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.VarDimVal20Column), Me.dt760_004.VarDimVal20Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slot 22 is code-only. A new slot copied from it needs the getter's and setter's column
        ''' references changed together, since each appears twice per accessor: once for the cell
        ''' and once for its name.
        ''' </summary>
        Public Property VarDimCod22() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_004.VarDimCod22Column), Me.dt760_004.VarDimCod22Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The cell expression and the name argument both come from VarDimCod22Column.
                ' SetField therefore receives a matching cell and name, provided both references
                ' stay on the same column.
                Me.SetField(Me(Me.dt760_004.VarDimCod22Column), Value, Me.dt760_004.VarDimCod22Column.ColumnName)
            End Set
        End Property

    End Class

End Class
