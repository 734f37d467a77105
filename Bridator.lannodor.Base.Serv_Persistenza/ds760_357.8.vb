' Gives the row class nested in ds760_357 one typed property per column of dt760_357, grouped by
' numeric suffix into a String code column and a Long amount column. Every getter reads the row's
' cell through the indexer Me(column) and passes it, together with that column's ColumnName, to
' GetFieldString or GetFieldlong. Every setter passes the cell, the new value and the same name to
' SetField. Most amount columns also have a read-only overload that forwards its bolNegative
' argument to GetFieldlong, while each plain amount getter always forwards False. The properties
' hold no values of their own, so every read and write goes straight to the row.
Partial Public Class ds760_357
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_357Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The plain getter and an explicit False make the same helper call, so row.F31_VarAumVal27
        ''' and row.F31_VarAumVal27(False) must return the same result.
        ''' </summary>
        Public Property F31_VarAumVal27() As Long
            Get
                ' The cell and the name both come from one column object, so the name passed is
                ' whatever ColumnName reports at call time, not a literal typed here.
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal27Column), dt760_357.F31_VarAumVal27Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The column appears twice: once as the cell reached through the row indexer and
                ' once as bridator name. When a block is copied for a new suffix, both must name the
                ' same column, or the helper receives one column's cell under another column's
                ' name.
                SetField(Me(dt760_357.F31_VarAumVal27Column), Value, dt760_357.F31_VarAumVal27Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic picks this overload whenever an argument is supplied. For example,
        ''' row.F31_VarAumVal27(True) reaches GetFieldlong with True. Because it is read-only, every
        ''' assignment resolves to the parameterless property, so writes never carry the flag.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal27(ByVal bolNegative As Boolean) As Long
            Get
                ' The only difference from the plain getter is the third argument: the caller's
                ' bolNegative takes the place of the fixed False.
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal27Column), dt760_357.F31_VarAumVal27Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Code columns have no flag overload, because GetFieldString is called with just the cell
        ''' and the column name.
        ''' </summary>
        Public Property F31_VarAumCod29() As String
            Get
                ' The property returns exactly what GetFieldString yields, so how an empty or
                ' DBNull cell comes back as a String is decided by that helper, not here.
                Return GetFieldString(Me(dt760_357.F31_VarAumCod29Column), dt760_357.F31_VarAumCod29Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Setting the code writes only the Cod29 column. The Val29 amount with the same
                ' suffix is a separate column and keeps its value.
                SetField(Me(dt760_357.F31_VarAumCod29Column), Value, dt760_357.F31_VarAumCod29Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Val29 is paired with Cod29 only by its suffix. Nothing in this row ties the two
        ''' together, so changing one never checks or changes the other.
        ''' </summary>
        Public Property F31_VarAumVal29() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal29Column), dt760_357.F31_VarAumVal29Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long is handed to SetField unchanged. Any conversion to the column's storage
                ' type happens in that helper.
                SetField(Me(dt760_357.F31_VarAumVal29Column), Value, dt760_357.F31_VarAumVal29Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the read-only counterpart of Val29. Because both share the name F31_VarAumVal29,
        ''' VB tells them apart only by whether an argument list is present.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal29(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal29Column), dt760_357.F31_VarAumVal29Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each suffix group repeats the same three members: a String code, a Long amount, and a
        ''' read-only Long overload taking bolNegative. A new suffix needs all three, each bound to
        ''' bridator own column objects.
        ''' </summary>
        Public Property F31_VarAumCod30() As String
            Get
                ' Nothing is cached: each read indexes the row again, so a change made through
                ' SetField or directly on the DataRow shows up on the next access.
                Return GetFieldString(Me(dt760_357.F31_VarAumCod30Column), dt760_357.F31_VarAumCod30Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_357.F31_VarAumCod30Column), Value, dt760_357.F31_VarAumCod30Column.ColumnName)
            End Set
        End Property
        Public Property F31_VarAumVal30() As Long
            Get
                ' Worked case: F31_VarAumVal30 calls GetFieldlong(cell, name, False) and
                ' F31_VarAumVal30(True) calls GetFieldlong(cell, name, True). The cell and name
                ' are the same in both calls; only the flag differs.
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal30Column), dt760_357.F31_VarAumVal30Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is declared Long, so a caller's Integer widens implicitly before SetField
                ' is reached.
                SetField(Me(dt760_357.F31_VarAumVal30Column), Value, dt760_357.F31_VarAumVal30Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_VarAumVal30(ByVal bolNegative As Boolean) As Long
            Get
                ' Because the flag is forwarded as given, passing False here returns the same as
                ' the parameterless Val30 getter.
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal30Column), dt760_357.F31_VarAumVal30Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Members are reached by name and their suffixes are not consecutive, so code that walks
        ''' the groups must list the actual suffixes rather than count up.
        ''' </summary>
        Public Property F31_VarAumCod32() As String
            Get
                Return GetFieldString(Me(dt760_357.F31_VarAumCod32Column), dt760_357.F31_VarAumCod32Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_357.F31_VarAumCod32Column), Value, dt760_357.F31_VarAumCod32Column.ColumnName)
            End Set
        End Property
        Public Property F31_VarAumVal32() As Long
            Get
                ' This follows the same read path as every amount getter, with False fixed as the
                ' flag.
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal32Column), dt760_357.F31_VarAumVal32Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_357.F31_VarAumVal32Column), Value, dt760_357.F31_VarAumVal32Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the overload that forwards bolNegative for the Val32 column.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal32(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal32Column), dt760_357.F31_VarAumVal32Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F31_VarAumCod33() As String
            Get
                ' The Cod33 read goes through GetFieldString with the cell and the Cod33 column's
                ' name.
                Return GetFieldString(Me(dt760_357.F31_VarAumCod33Column), dt760_357.F31_VarAumCod33Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_357.F31_VarAumCod33Column), Value, dt760_357.F31_VarAumCod33Column.ColumnName)
            End Set
        End Property
        Public Property F31_VarAumVal33() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal33Column), dt760_357.F31_VarAumVal33Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes always go through SetField, with no flag, whichever getter the caller
                ' later uses to read the value back.
                SetField(Me(dt760_357.F31_VarAumVal33Column), Value, dt760_357.F31_VarAumVal33Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_VarAumVal33(ByVal bolNegative As Boolean) As Long
            Get
                ' A True flag affects only what this read returns. It does not change the stored
                ' cell, because the read-only overload has no setter.
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal33Column), dt760_357.F31_VarAumVal33Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F31_VarAumCod34() As String
            Get
                Return GetFieldString(Me(dt760_357.F31_VarAumCod34Column), dt760_357.F31_VarAumCod34Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The Cod34 write reaches only its own column. Its amount Val34 is set by a
                ' separate property.
                SetField(Me(dt760_357.F31_VarAumCod34Column), Value, dt760_357.F31_VarAumCod34Column.ColumnName)
            End Set
        End Property
        Public Property F31_VarAumVal34() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal34Column), dt760_357.F31_VarAumVal34Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_357.F31_VarAumVal34Column), Value, dt760_357.F31_VarAumVal34Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the flag-forwarding overload for Val34. Like the other overloads it is a
        ''' read-only view of the same cell.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal34(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal34Column), dt760_357.F31_VarAumVal34Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F31_VarAumCod35() As String
            Get
                Return GetFieldString(Me(dt760_357.F31_VarAumCod35Column), dt760_357.F31_VarAumCod35Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The cell and name must both come from Cod35Column so that SetField is given
                ' matching arguments.
                SetField(Me(dt760_357.F31_VarAumCod35Column), Value, dt760_357.F31_VarAumCod35Column.ColumnName)
            End Set
        End Property
        Public Property F31_VarAumVal35() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal35Column), dt760_357.F31_VarAumVal35Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Val35 write goes through SetField, which receives the Long value unchanged.
                SetField(Me(dt760_357.F31_VarAumVal35Column), Value, dt760_357.F31_VarAumVal35Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_VarAumVal35(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal35Column), dt760_357.F31_VarAumVal35Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Cod39 read returns whatever GetFieldString yields for that cell.
        ''' </summary>
        Public Property F31_VarAumCod39() As String
            Get
                Return GetFieldString(Me(dt760_357.F31_VarAumCod39Column), dt760_357.F31_VarAumCod39Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_357.F31_VarAumCod39Column), Value, dt760_357.F31_VarAumCod39Column.ColumnName)
            End Set
        End Property
        Public Property F31_VarAumVal39() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal39Column), dt760_357.F31_VarAumVal39Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_357.F31_VarAumVal39Column), Value, dt760_357.F31_VarAumVal39Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_VarAumVal39(ByVal bolNegative As Boolean) As Long
            Get
                ' Calling F31_VarAumVal39(False) gives the same call as the plain Val39 getter
                ' above.
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal39Column), dt760_357.F31_VarAumVal39Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F31_VarAumCod41() As String
            Get
                Return GetFieldString(Me(dt760_357.F31_VarAumCod41Column), dt760_357.F31_VarAumCod41Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writing Cod41 leaves Val41 as it was, because each suffix group's columns are
                ' independent.
                SetField(Me(dt760_357.F31_VarAumCod41Column), Value, dt760_357.F31_VarAumCod41Column.ColumnName)
            End Set
        End Property
        Public Property F31_VarAumVal41() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal41Column), dt760_357.F31_VarAumVal41Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_357.F31_VarAumVal41Column), Value, dt760_357.F31_VarAumVal41Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_VarAumVal41(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload forwards bolNegative unchanged for the Val41 column.
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal41Column), dt760_357.F31_VarAumVal41Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F31_VarAumCod42() As String
            Get
                Return GetFieldString(Me(dt760_357.F31_VarAumCod42Column), dt760_357.F31_VarAumCod42Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The Cod42 write hands SetField the indexed cell and the Cod42 column name.
                SetField(Me(dt760_357.F31_VarAumCod42Column), Value, dt760_357.F31_VarAumCod42Column.ColumnName)
            End Set
        End Property
        Public Property F31_VarAumVal42() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal42Column), dt760_357.F31_VarAumVal42Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_357.F31_VarAumVal42Column), Value, dt760_357.F31_VarAumVal42Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_VarAumVal42(ByVal bolNegative As Boolean) As Long
            Get
                ' The Val42 overload forwards the caller's flag as its third argument.
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal42Column), dt760_357.F31_VarAumVal42Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F31_VarAumCod43() As String
            Get
                Return GetFieldString(Me(dt760_357.F31_VarAumCod43Column), dt760_357.F31_VarAumCod43Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_357.F31_VarAumCod43Column), Value, dt760_357.F31_VarAumCod43Column.ColumnName)
            End Set
        End Property
        Public Property F31_VarAumVal43() As Long
            Get
                ' The plain Val43 getter fixes the flag at False, the same as every other plain
                ' amount getter.
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal43Column), dt760_357.F31_VarAumVal43Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_357.F31_VarAumVal43Column), Value, dt760_357.F31_VarAumVal43Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_VarAumVal43(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal43Column), dt760_357.F31_VarAumVal43Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F31_VarAumCod44() As String
            Get
                ' The Cod44 read uses the same two-argument GetFieldString call as the other code
                ' columns.
                Return GetFieldString(Me(dt760_357.F31_VarAumCod44Column), dt760_357.F31_VarAumCod44Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_357.F31_VarAumCod44Column), Value, dt760_357.F31_VarAumCod44Column.ColumnName)
            End Set
        End Property
        Public Property F31_VarAumVal44() As Long
            Get
                ' The Val44 getter passes False, so a read through this property always gets the
                ' unflagged result.
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal44Column), dt760_357.F31_VarAumVal44Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Val44 write calls SetField with the cell and name both taken from
                ' Val44Column, which keeps the pair consistent.
                SetField(Me(dt760_357.F31_VarAumVal44Column), Value, dt760_357.F31_VarAumVal44Column.ColumnName)
            End Set
        End Property
    End Class

End Class
