' Exposes the columns of the table reached through dt760_357 as typed properties on its row class,
' so callers work with named fields instead of DataColumn lookups. Every getter reads the raw cell
' through the row indexer Me(column) and hands it, with that column's name, to a base-class
' converter: GetFieldString for text columns and GetFieldlong for numeric ones. Every setter
' passes the current cell, the new value and the column name to the base SetField. All conversion
' and storage rules therefore live in DataRowBase, and these properties only pick the column and
' the helper. Numeric columns also get a read-only overload whose Boolean flag goes straight to
' GetFieldlong, while the plain getter always sends False.
Option Strict Off
Option Explicit On

Imports System

Partial Public Class ds760_357
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_357Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Text accessor for code column 61, read through GetFieldString and written through
        ''' SetField like every other string property in this class.
        ''' </summary>
        Public Property F55_VarDimCod61() As String
            Get
                ' The cell is read through the row indexer on every call, so the property returns
                ' whatever the row holds at that moment rather than a value cached in the
                ' property.
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod61Column), Me.dt760_357.F55_VarDimCod61Column.ColumnName)
            End Get
            Set
                ' The current cell is passed next to the implicit Set parameter value, so SetField
                ' receives both the existing contents and the replacement together with the column
                ' name.
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod61Column), value, Me.dt760_357.F55_VarDimCod61Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This numeric getter hard-codes False as the third argument to GetFieldlong, so a plain
        ''' read always uses that mode. A caller who needs True must use the parameterized overload
        ''' below.
        ''' </summary>
        Public Property F55_VarDimVal61() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal61Column), Me.dt760_357.F55_VarDimVal61Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal61Column), value, Me.dt760_357.F55_VarDimVal61Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic allows properties to be overloaded by parameter list, so F55_VarDimVal61
        ''' and F55_VarDimVal61(True) are separate members over the same column. This one is
        ''' ReadOnly, so writes still have to go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal61(ByVal bolNegative as Boolean) As Long
            Get
                ' bolNegative reaches GetFieldlong unchanged. For example, F55_VarDimVal61(False)
                ' makes exactly the same call as the parameterless getter and returns the same
                ' result.
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal61Column), Me.dt760_357.F55_VarDimVal61Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The pairs 62, 63, 67, 70, 71, 75, 76, 77 and 79 repeat the pattern of pair 61, each with
        ''' bridator own columns. When copying a block, rename every column reference in it; a missed one
        ''' reads or writes the neighbouring column without any error.
        ''' </summary>
        Public Property F55_VarDimCod62() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod62Column), Me.dt760_357.F55_VarDimCod62Column.ColumnName)
            End Get
            Set
                ' Setters in each copied block name the column twice, once for the cell and once
                ' for ColumnName. Both must refer to the same pair number or SetField gets a
                ' mismatched cell and name.
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod62Column), value, Me.dt760_357.F55_VarDimCod62Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal62() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal62Column), Me.dt760_357.F55_VarDimVal62Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal62Column), value, Me.dt760_357.F55_VarDimVal62Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same overload scheme as pair 61: the read-write property passes False and this read-only
        ''' form forwards the caller's flag.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal62(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal62Column), Me.dt760_357.F55_VarDimVal62Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Pair 63 follows the pair 61 layout of a string code property, a long value property and
        ''' a flagged read-only value overload.
        ''' </summary>
        Public Property F55_VarDimCod63() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod63Column), Me.dt760_357.F55_VarDimCod63Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod63Column), value, Me.dt760_357.F55_VarDimCod63Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal63() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal63Column), Me.dt760_357.F55_VarDimVal63Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal63Column), value, Me.dt760_357.F55_VarDimVal63Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal63(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal63Column), Me.dt760_357.F55_VarDimVal63Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Filler03 and Filler04 sit between pairs 63 and 67 and use the same text-then-number
        ''' shape as a Cod/Val pair, each bound to its own column of dt760_357.
        ''' </summary>
        Public Property Filler03() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.Filler03Column), Me.dt760_357.Filler03Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.Filler03Column), value, Me.dt760_357.Filler03Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Because Filler04 is a Long, it gets the same False-by-default read and the same flagged
        ''' overload as the Val properties.
        ''' </summary>
        Public Property Filler04() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.Filler04Column), Me.dt760_357.Filler04Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.Filler04Column), value, Me.dt760_357.Filler04Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards bolNegative to GetFieldlong for Filler04. With False it behaves exactly like
        ''' the parameterless Filler04 getter.
        ''' </summary>
        Public ReadOnly Property Filler04(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.Filler04Column), Me.dt760_357.Filler04Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Pair 67 resumes the Cod/Val sequence after the filler columns. Its accessors name only
        ''' F55_VarDimCod67Column and F55_VarDimVal67Column.
        ''' </summary>
        Public Property F55_VarDimCod67() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod67Column), Me.dt760_357.F55_VarDimCod67Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod67Column), value, Me.dt760_357.F55_VarDimCod67Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal67() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal67Column), Me.dt760_357.F55_VarDimVal67Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal67Column), value, Me.dt760_357.F55_VarDimVal67Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal67(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal67Column), Me.dt760_357.F55_VarDimVal67Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Pair 70 string accessor. The numbering here skips values, so each property's number must
        ''' match its column name rather than a running count.
        ''' </summary>
        Public Property F55_VarDimCod70() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod70Column), Me.dt760_357.F55_VarDimCod70Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod70Column), value, Me.dt760_357.F55_VarDimCod70Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal70() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal70Column), Me.dt760_357.F55_VarDimVal70Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal70Column), value, Me.dt760_357.F55_VarDimVal70Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only flagged variant for value column 70. Assigning through this form fails to
        ''' compile, which keeps every write on the single SetField path.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal70(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal70Column), Me.dt760_357.F55_VarDimVal70Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod71() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod71Column), Me.dt760_357.F55_VarDimCod71Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod71Column), value, Me.dt760_357.F55_VarDimCod71Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal71() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal71Column), Me.dt760_357.F55_VarDimVal71Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal71Column), value, Me.dt760_357.F55_VarDimVal71Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read of value column 71, following the same rule as the other overloads: the
        ''' Boolean is passed through unchanged and no other argument differs from the plain getter.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal71(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal71Column), Me.dt760_357.F55_VarDimVal71Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod75() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod75Column), Me.dt760_357.F55_VarDimCod75Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod75Column), value, Me.dt760_357.F55_VarDimCod75Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal75() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal75Column), Me.dt760_357.F55_VarDimVal75Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal75Column), value, Me.dt760_357.F55_VarDimVal75Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal75(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal75Column), Me.dt760_357.F55_VarDimVal75Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Pair 76 accessors use only dt760_357 column objects. Renaming a column in the table
        ''' class therefore has to be mirrored in all three properties of the pair.
        ''' </summary>
        Public Property F55_VarDimCod76() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod76Column), Me.dt760_357.F55_VarDimCod76Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod76Column), value, Me.dt760_357.F55_VarDimCod76Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal76() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal76Column), Me.dt760_357.F55_VarDimVal76Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal76Column), value, Me.dt760_357.F55_VarDimVal76Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal76(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal76Column), Me.dt760_357.F55_VarDimVal76Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Pair 77 text accessor. Like every Cod property, it has a single form with no flag
        ''' because GetFieldString takes no mode argument here.
        ''' </summary>
        Public Property F55_VarDimCod77() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod77Column), Me.dt760_357.F55_VarDimCod77Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod77Column), value, Me.dt760_357.F55_VarDimCod77Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal77() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal77Column), Me.dt760_357.F55_VarDimVal77Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal77Column), value, Me.dt760_357.F55_VarDimVal77Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal77(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal77Column), Me.dt760_357.F55_VarDimVal77Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Pair 79 is the last complete Cod/Val block, with a string code, a long value and the
        ''' flagged read-only value overload.
        ''' </summary>
        Public Property F55_VarDimCod79() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod79Column), Me.dt760_357.F55_VarDimCod79Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod79Column), value, Me.dt760_357.F55_VarDimCod79Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal79() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal79Column), Me.dt760_357.F55_VarDimVal79Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal79Column), value, Me.dt760_357.F55_VarDimVal79Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal79(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal79Column), Me.dt760_357.F55_VarDimVal79Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Pair 80 ends the row class with its text accessor, which follows the same GetFieldString
        ''' and SetField route as every other Cod property.
        ''' </summary>
        Public Property F55_VarDimCod80() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod80Column), Me.dt760_357.F55_VarDimCod80Column.ColumnName)
            End Get
            Set
                ' As elsewhere, the column reference appears in both the cell lookup and the
                ' ColumnName argument. Both must name F55_VarDimCod80Column so that SetField
                ' writes the column it is told about.
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod80Column), value, Me.dt760_357.F55_VarDimCod80Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
