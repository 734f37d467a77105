' Exposes columns of the 760_357 table as typed properties on a row class, pairing a String code
' column with a Long amount column under a shared numeric suffix. Every getter reads the cell
' through the row's default indexer, keyed by a column object taken from dt760_357, and passes
' that raw value with the column's name to a base-class helper. Every setter passes the current
' cell, the new value and the column name to SetField. Most amounts can be read in two ways: a
' parameterless property that fixes the sign flag to False, or a read-only Boolean overload that
' forwards the caller's flag to GetFieldlong. The accessors keep no state beyond the row cells
' they address, so a code and its amount can be read or written in any order.
Partial Public Class ds760_357
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_357Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This read-only overload hands the Boolean straight to GetFieldlong. The caller, not the
        ''' row, chooses whether the amount should come back as negative. VB overloads properties by
        ''' parameter list, so an indexed getter like this can share bridator name with a parameterless
        ''' read/write property.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal44(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell is fetched by the DataRow indexer that takes a DataColumn object rather
                ' than a name string, so the lookup follows that column object; the column name
                ' travels as a separate argument.
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal44Column), dt760_357.F31_VarAumVal44Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Codes and amounts come in pairs that share a numeric suffix, such as Cod45 with Val45.
        ''' Each pair is written through separate setters, so changing a code leaves bridator amount as
        ''' it was, and the reverse.
        ''' </summary>
        Public Property F31_VarAumCod45() As String
            Get
                ' Me(column) returns the stored Object, which for an unset nullable cell is
                ' DBNull.Value; turning that into a String is left to GetFieldString, so callers
                ' see whatever that helper produces for empty cells.
                Return GetFieldString(Me(dt760_357.F31_VarAumCod45Column), dt760_357.F31_VarAumCod45Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The property has no assignment of its own, so whether the cell is stored depends
                ' on SetField; if that parameter is declared ByRef, VB copies the argument back
                ' into Me(column) after the call.
                SetField(Me(dt760_357.F31_VarAumCod45Column), value, dt760_357.F31_VarAumCod45Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Amounts are held as Long, a 64-bit signed integer, so any value a caller assigns must
        ''' already fit that range before it reaches SetField.
        ''' </summary>
        Public Property F31_VarAumVal45() As Long
            Get
                ' The literal False makes this getter equivalent to calling
                ' F31_VarAumVal45(False). Both reach GetFieldlong with the same cell, the same
                ' name and the same flag, so they cannot differ for the same row state.
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal45Column), dt760_357.F31_VarAumVal45Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' No setter takes the Boolean flag, so an amount is handed on exactly as assigned;
                ' the sign choice exists only on the read side.
                SetField(Me(dt760_357.F31_VarAumVal45Column), value, dt760_357.F31_VarAumVal45Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload resolution selects this property whenever a Boolean argument is supplied, as in
        ''' row.F31_VarAumVal45(True). An assignment such as row.F31_VarAumVal45(True) = x does not
        ''' compile, because this overload has no Set block.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal45(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal45Column), dt760_357.F31_VarAumVal45Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod46() As String
            Get
                Return GetFieldString(Me(dt760_357.F31_VarAumCod46Column), dt760_357.F31_VarAumCod46Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_357.F31_VarAumCod46Column), value, dt760_357.F31_VarAumCod46Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal46() As Long
            Get
                ' Each amount accessor names its suffix in three places: the property, the column
                ' object and the column name. A copy edited in only one place would still compile
                ' while reading one column and reporting another's name.
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal46Column), dt760_357.F31_VarAumVal46Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_357.F31_VarAumVal46Column), value, dt760_357.F31_VarAumVal46Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal46(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal46Column), dt760_357.F31_VarAumVal46Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod47() As String
            Get
                Return GetFieldString(Me(dt760_357.F31_VarAumCod47Column), dt760_357.F31_VarAumCod47Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_357.F31_VarAumCod47Column), value, dt760_357.F31_VarAumCod47Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal47() As Long
            Get
                ' This False literal is the only default the parameterless read applies. Changing
                ' how that read treats the sign for one amount means editing the literal for that
                ' suffix alone.
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal47Column), dt760_357.F31_VarAumVal47Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_357.F31_VarAumVal47Column), value, dt760_357.F31_VarAumVal47Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal47(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal47Column), dt760_357.F31_VarAumVal47Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod48() As String
            Get
                Return GetFieldString(Me(dt760_357.F31_VarAumCod48Column), dt760_357.F31_VarAumCod48Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_357.F31_VarAumCod48Column), value, dt760_357.F31_VarAumCod48Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal48() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal48Column), dt760_357.F31_VarAumVal48Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_357.F31_VarAumVal48Column), value, dt760_357.F31_VarAumVal48Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal48(ByVal bolNegative As Boolean) As Long
            Get
                ' The property stores nothing, and the flag goes only into this one GetFieldlong
                ' call. Reads made through the parameterless property are not affected by a flag a
                ' caller passed here.
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal48Column), dt760_357.F31_VarAumVal48Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The suffixes jump from 48 to 56 and from 59 to 61. Each accessor names bridator column
        ''' through a typed property on _760_357DataTable. A new pair therefore needs bridator code and
        ''' amount columns declared in that table, or these lines will not compile.
        ''' </summary>
        Public Property F31_VarAumCod56() As String
            Get
                ' ColumnName is read from the same column object that indexes the row, so the name
                ' handed to the helper always matches the cell actually read.
                Return GetFieldString(Me(dt760_357.F31_VarAumCod56Column), dt760_357.F31_VarAumCod56Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_357.F31_VarAumCod56Column), value, dt760_357.F31_VarAumCod56Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal56() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal56Column), dt760_357.F31_VarAumVal56Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_357.F31_VarAumVal56Column), value, dt760_357.F31_VarAumVal56Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal56(ByVal bolNegative As Boolean) As Long
            Get
                ' VB overloads properties only by parameter list. A second Boolean overload for
                ' this suffix, or one that differs from this one only in return type, would not
                ' compile.
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal56Column), dt760_357.F31_VarAumVal56Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod57() As String
            Get
                Return GetFieldString(Me(dt760_357.F31_VarAumCod57Column), dt760_357.F31_VarAumCod57Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_357.F31_VarAumCod57Column), value, dt760_357.F31_VarAumCod57Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal57() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal57Column), dt760_357.F31_VarAumVal57Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Long is a value type, so value is never Nothing here. In VB, assigning Nothing
                ' to this property arrives as 0 before SetField is called.
                SetField(Me(dt760_357.F31_VarAumVal57Column), value, dt760_357.F31_VarAumVal57Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal57(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal57Column), dt760_357.F31_VarAumVal57Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod58() As String
            Get
                Return GetFieldString(Me(dt760_357.F31_VarAumCod58Column), dt760_357.F31_VarAumCod58Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_357.F31_VarAumCod58Column), value, dt760_357.F31_VarAumCod58Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal58() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal58Column), dt760_357.F31_VarAumVal58Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_357.F31_VarAumVal58Column), value, dt760_357.F31_VarAumVal58Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal58(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal58Column), dt760_357.F31_VarAumVal58Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod59() As String
            Get
                Return GetFieldString(Me(dt760_357.F31_VarAumCod59Column), dt760_357.F31_VarAumCod59Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' String is a reference type, so value can be Nothing. It is passed to SetField
                ' unchanged, and SetField decides how such a value is stored.
                SetField(Me(dt760_357.F31_VarAumCod59Column), value, dt760_357.F31_VarAumCod59Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal59() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal59Column), dt760_357.F31_VarAumVal59Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_357.F31_VarAumVal59Column), value, dt760_357.F31_VarAumVal59Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal59(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal59Column), dt760_357.F31_VarAumVal59Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod61() As String
            Get
                ' Code and amount for a suffix sit in separate columns, and no accessor here
                ' checks that both are filled. A row can therefore carry a code whose amount was
                ' never set, or the reverse.
                Return GetFieldString(Me(dt760_357.F31_VarAumCod61Column), dt760_357.F31_VarAumCod61Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_357.F31_VarAumCod61Column), value, dt760_357.F31_VarAumCod61Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal61() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal61Column), dt760_357.F31_VarAumVal61Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_357.F31_VarAumVal61Column), value, dt760_357.F31_VarAumVal61Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal61(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal61Column), dt760_357.F31_VarAumVal61Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod62() As String
            Get
                Return GetFieldString(Me(dt760_357.F31_VarAumCod62Column), dt760_357.F31_VarAumCod62Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_357.F31_VarAumCod62Column), value, dt760_357.F31_VarAumCod62Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal62() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal62Column), dt760_357.F31_VarAumVal62Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_357.F31_VarAumVal62Column), value, dt760_357.F31_VarAumVal62Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal62(ByVal bolNegative As Boolean) As Long
            Get
                ' Every amount getter in this row class funnels into GetFieldlong, so a change to
                ' how that helper treats the flag affects all the amount columns at once, not only
                ' suffix 62.
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal62Column), dt760_357.F31_VarAumVal62Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod63() As String
            Get
                Return GetFieldString(Me(dt760_357.F31_VarAumCod63Column), dt760_357.F31_VarAumCod63Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_357.F31_VarAumCod63Column), value, dt760_357.F31_VarAumCod63Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal63() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal63Column), dt760_357.F31_VarAumVal63Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_357.F31_VarAumVal63Column), value, dt760_357.F31_VarAumVal63Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal63(ByVal bolNegative As Boolean) As Long
            Get
                ' Whatever GetFieldlong returns is passed straight to the caller, and this
                ' property writes nothing back to the row, whichever flag is given.
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal63Column), dt760_357.F31_VarAumVal63Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
