' Exposes each column of the 760_358 data table as a typed property on the nested row class, so
' callers read and write cells by name instead of through the DataRow indexer. Every getter looks
' up its column through the row's dt760_358 table member, takes the raw cell with Me(column), and
' hands both the cell and the column name to a helper inherited from DataRowBase: GetFieldString
' for text columns and GetFieldlong for amounts. Every setter passes the current cell, the new
' value and the column name to SetField. Each Long column also has a read-only overload taking
' bolNegative, which is forwarded unchanged to GetFieldlong. String columns have no such overload.
Partial Public Class ds760_358
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_358Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' The conversion of the stored cell to Long happens inside GetFieldlong, not here.
        ''' Whatever GetFieldlong does with a missing or unusual cell therefore applies equally to
        ''' every Long property of this row, and changing it affects them all at once.
        ''' </summary>
        Public Property G10_VarAumVal13 As Long
            Get
                ' The column is fetched from dt760_358 on every access rather than cached in the
                ' row. The name comes from that same column object, which keeps the cell argument
                ' and the name argument in step.
                Return Me.GetFieldlong(Me(Me.dt760_358.G10_VarAumVal13Column), dt760_358.G10_VarAumVal13Column.ColumnName, False)
            End Get
            Set
                ' Writes go through SetField with the old cell value, the new value and the column
                ' name, instead of assigning Me(column) directly. Because every setter is routed
                ' through this one inherited method, whatever it does with those three arguments
                ' applies the same way to every column.
                Me.SetField(Me(Me.dt760_358.G10_VarAumVal13Column), value, dt760_358.G10_VarAumVal13Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic lets a property be overloaded by parameters, so this read-only form shares
        ''' bridator name with the plain property above. It passes bolNegative as the third argument of
        ''' GetFieldlong, and the plain getter is exactly this call with False. The indexed form has
        ''' no setter, so writes always go through the parameterless property and carry no sign
        ''' flag.
        ''' </summary>
        Public ReadOnly Property G10_VarAumVal13(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G10_VarAumVal13Column), dt760_358.G10_VarAumVal13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Codes and amounts come in pairs that share a numeric suffix: here Cod15 with Val15, and
        ''' likewise 16, 20 to 23, 25 and 26. The code is a String and the amount a Long, stored in
        ''' separate columns, so setting one never changes the other.
        ''' </summary>
        Public Property G10_VarAumCod15 As String
            Get
                ' GetFieldString takes only the cell and the column name, with no sign flag. That
                ' is why none of the String columns in this row has a bolNegative overload.
                Return Me.GetFieldString(Me(Me.dt760_358.G10_VarAumCod15Column), dt760_358.G10_VarAumCod15Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G10_VarAumCod15Column), value, dt760_358.G10_VarAumCod15Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same shape as G10_VarAumVal13: a read/write Long whose getter fixes the sign flag at
        ''' False.
        ''' </summary>
        Public Property G10_VarAumVal15 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G10_VarAumVal15Column), dt760_358.G10_VarAumVal15Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G10_VarAumVal15Column), value, dt760_358.G10_VarAumVal15Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only companion of G10_VarAumVal15. A caller that wants the True behaviour of the
        ''' flag must use this form, since the plain getter never passes True.
        ''' </summary>
        Public ReadOnly Property G10_VarAumVal15(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G10_VarAumVal15Column), dt760_358.G10_VarAumVal15Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Code half of the suffix-16 pair: a String column read and written with no sign handling.
        ''' </summary>
        Public Property G10_VarAumCod16 As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G10_VarAumCod16Column), dt760_358.G10_VarAumCod16Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G10_VarAumCod16Column), value, dt760_358.G10_VarAumCod16Column.ColumnName)
            End Set
        End Property
        
        Public Property G10_VarAumVal16 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G10_VarAumVal16Column), dt760_358.G10_VarAumVal16Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G10_VarAumVal16Column), value, dt760_358.G10_VarAumVal16Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G10_VarAumVal16(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G10_VarAumVal16Column), dt760_358.G10_VarAumVal16Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Despite its name, Filler01 is an ordinary String column with the same getter and setter
        ''' pattern as the codes. Its content is stored and returned like any other field.
        ''' </summary>
        Public Property Filler01 As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.Filler01Column), dt760_358.Filler01Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.Filler01Column), value, dt760_358.Filler01Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Filler02 is handled like an amount: it is a Long with bridator own bolNegative overload,
        ''' while Filler01 is a String.
        ''' </summary>
        Public Property Filler02 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.Filler02Column), dt760_358.Filler02Column.ColumnName, False)
            End Get
            Set
                ' The setter takes a Long, so Filler02 can only be written as a number, which
                ' matches its numeric getters.
                Me.SetField(Me(Me.dt760_358.Filler02Column), value, dt760_358.Filler02Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler02(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.Filler02Column), dt760_358.Filler02Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Suffixes run 15, 16, 20 to 23, 25, 26 and 99, with gaps. Adding a new pair means adding
        ''' both a column member on dt760_358 and matching properties here that follow the same
        ''' three-argument calls.
        ''' </summary>
        Public Property G10_VarAumCod20 As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G10_VarAumCod20Column), dt760_358.G10_VarAumCod20Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G10_VarAumCod20Column), value, dt760_358.G10_VarAumCod20Column.ColumnName)
            End Set
        End Property
        
        Public Property G10_VarAumVal20 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G10_VarAumVal20Column), dt760_358.G10_VarAumVal20Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G10_VarAumVal20Column), value, dt760_358.G10_VarAumVal20Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G10_VarAumVal20(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G10_VarAumVal20Column), dt760_358.G10_VarAumVal20Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G10_VarAumCod21 As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G10_VarAumCod21Column), dt760_358.G10_VarAumCod21Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G10_VarAumCod21Column), value, dt760_358.G10_VarAumCod21Column.ColumnName)
            End Set
        End Property
        
        Public Property G10_VarAumVal21 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G10_VarAumVal21Column), dt760_358.G10_VarAumVal21Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G10_VarAumVal21Column), value, dt760_358.G10_VarAumVal21Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G10_VarAumVal21(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G10_VarAumVal21Column), dt760_358.G10_VarAumVal21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G10_VarAumCod22 As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G10_VarAumCod22Column), dt760_358.G10_VarAumCod22Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G10_VarAumCod22Column), value, dt760_358.G10_VarAumCod22Column.ColumnName)
            End Set
        End Property
        
        Public Property G10_VarAumVal22 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G10_VarAumVal22Column), dt760_358.G10_VarAumVal22Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G10_VarAumVal22Column), value, dt760_358.G10_VarAumVal22Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G10_VarAumVal22(bolNegative As Boolean) As Long
            Get
                ' As with every overload in this row, bolNegative is passed through untouched and
                ' no sign arithmetic is done here. Whatever the flag changes is decided inside
                ' GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_358.G10_VarAumVal22Column), dt760_358.G10_VarAumVal22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G10_VarAumCod23 As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G10_VarAumCod23Column), dt760_358.G10_VarAumCod23Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G10_VarAumCod23Column), value, dt760_358.G10_VarAumCod23Column.ColumnName)
            End Set
        End Property
        
        Public Property G10_VarAumVal23 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G10_VarAumVal23Column), dt760_358.G10_VarAumVal23Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G10_VarAumVal23Column), value, dt760_358.G10_VarAumVal23Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G10_VarAumVal23(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G10_VarAumVal23Column), dt760_358.G10_VarAumVal23Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 25 resumes after the gap at 24 and follows the same code/amount pattern as the
        ''' pairs above.
        ''' </summary>
        Public Property G10_VarAumCod25 As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G10_VarAumCod25Column), dt760_358.G10_VarAumCod25Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G10_VarAumCod25Column), value, dt760_358.G10_VarAumCod25Column.ColumnName)
            End Set
        End Property
        
        Public Property G10_VarAumVal25 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G10_VarAumVal25Column), dt760_358.G10_VarAumVal25Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G10_VarAumVal25Column), value, dt760_358.G10_VarAumVal25Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G10_VarAumVal25(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G10_VarAumVal25Column), dt760_358.G10_VarAumVal25Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G10_VarAumCod26 As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G10_VarAumCod26Column), dt760_358.G10_VarAumCod26Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G10_VarAumCod26Column), value, dt760_358.G10_VarAumCod26Column.ColumnName)
            End Set
        End Property
        
        Public Property G10_VarAumVal26 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G10_VarAumVal26Column), dt760_358.G10_VarAumVal26Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G10_VarAumVal26Column), value, dt760_358.G10_VarAumVal26Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G10_VarAumVal26(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G10_VarAumVal26Column), dt760_358.G10_VarAumVal26Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Cod99 is the only code in this row without a Long amount of the same suffix. It has a
        ''' getter and setter but no bolNegative overload.
        ''' </summary>
        Public Property G10_VarAumCod99 As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G10_VarAumCod99Column), dt760_358.G10_VarAumCod99Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G10_VarAumCod99Column), value, dt760_358.G10_VarAumCod99Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' G10_AltriCompPosDivS is a standalone Long outside the numbered code/amount series. It
        ''' has the usual plain property and sign-flag overload.
        ''' </summary>
        Public Property G10_AltriCompPosDivS As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G10_AltriCompPosDivSColumn), dt760_358.G10_AltriCompPosDivSColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G10_AltriCompPosDivSColumn), value, dt760_358.G10_AltriCompPosDivSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G10_AltriCompPosDivS(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G10_AltriCompPosDivSColumn), dt760_358.G10_AltriCompPosDivSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This getter reads the stored cell rather than summing the amounts above. Keeping the
        ''' total consistent with those amounts is therefore up to whoever sets it.
        ''' </summary>
        Public Property G10_TotAltriCompPos As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G10_TotAltriCompPosColumn), dt760_358.G10_TotAltriCompPosColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G10_TotAltriCompPosColumn), value, dt760_358.G10_TotAltriCompPosColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only sign-flag form of the total. Like the plain getter, it only reads the stored
        ''' cell.
        ''' </summary>
        Public ReadOnly Property G10_TotAltriCompPos(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G10_TotAltriCompPosColumn), dt760_358.G10_TotAltriCompPosColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
