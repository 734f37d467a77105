' Exposes eighteen Long-valued fields of a _760_172Row as typed properties, each in two overloaded
' forms that share one name. The read/write form reads through GetFieldlong with a fixed False
' flag and writes through SetField. The read-only form takes that flag from the caller instead.
' Every accessor reaches its field through a column object on the dt760_172 member: the column
' object fetches the row's stored value, and the same object's ColumnName names the field to the
' helper. Option Strict Off lets values pass between the indexer and these helpers with implicit
' conversions and late binding.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_172
    Inherits DataSetBase
    
    Partial Public Class _760_172Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Parameterless accessor for Tot_S1_Cod89. Its getter always passes False as the flag, so
        ''' reading it gives the same result as calling the Boolean overload with False.
        ''' </summary>
        Public Overloads Property Tot_S1_Cod89() As Long
            Get
                ' Me(column) looks up the row's stored value by column object. That raw value and
                ' the column's name both go to GetFieldlong, which produces the Long returned
                ' here.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod89Column), Me.dt760_172.Tot_S1_Cod89Column.ColumnName, False)
            End Get
            Set
                ' SetField receives three things: the column's current stored value, the new Long
                ' from the implicit value parameter, and the column name. The column object is
                ' resolved once for each argument, so both must name the same column.
                Me.SetField(Me(Me.dt760_172.Tot_S1_Cod89Column), value, Me.dt760_172.Tot_S1_Cod89Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This form is read-only because the sign flag is only passed on a read. Bridator only
        ''' difference from the plain getter is that the caller's flag is passed through unchanged.
        ''' </summary>
        Public Overloads ReadOnly Property Tot_S1_Cod89(ByVal bolNegative As Boolean) As Long
            Get
                ' With bolNegative = False this returns the same result as the parameterless
                ' getter above. The flag is ByVal, so the caller's variable is never changed by
                ' the read.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod89Column), Me.dt760_172.Tot_S1_Cod89Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Tot_S1_Cod90 follows the same pattern as Tot_S1_Cod89. Each accessor names its column
        ''' three times: once in the getter and twice in the setter. All three must be the same
        ''' column, or reads and writes land on different fields.
        ''' </summary>
        Public Overloads Property Tot_S1_Cod90() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod90Column), Me.dt760_172.Tot_S1_Cod90Column.ColumnName, False)
            End Get
            Set
                ' The setter writes to the Tot_S1_Cod90 column only. No other property of the row
                ' is touched, so fields that depend on each other must be set by the caller.
                Me.SetField(Me(Me.dt760_172.Tot_S1_Cod90Column), value, Me.dt760_172.Tot_S1_Cod90Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload has a parameter, so it is called as Tot_S1_Cod90(True) or
        ''' Tot_S1_Cod90(False). A bare Tot_S1_Cod90 resolves to the read/write form. There is no
        ''' setter here, so assignments must go through the parameterless property.
        ''' </summary>
        Public Overloads ReadOnly Property Tot_S1_Cod90(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod90Column), Me.dt760_172.Tot_S1_Cod90Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Tot_S1_Cod93() As Long
            Get
                ' Reading Tot_S1_Cod93 fetches the stored value fresh from the row each time.
                ' Nothing is cached, so a later SetField is seen by the next read.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod93Column), Me.dt760_172.Tot_S1_Cod93Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_Cod93Column), value, Me.dt760_172.Tot_S1_Cod93Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Tot_S1_Cod93(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod93Column), Me.dt760_172.Tot_S1_Cod93Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Tot_S1_Cod94 has the same shape as the pairs above. To add a new field, you need a
        ''' matching XColumn member on dt760_172 and both overloads written this way.
        ''' </summary>
        Public Overloads Property Tot_S1_Cod94() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod94Column), Me.dt760_172.Tot_S1_Cod94Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_Cod94Column), value, Me.dt760_172.Tot_S1_Cod94Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Tot_S1_Cod94(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod94Column), Me.dt760_172.Tot_S1_Cod94Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Tot_S1_Cod96() As Long
            Get
                ' The result is a Long, a signed 64-bit value. Callers that store it in a narrower
                ' type get an implicit narrowing conversion under Option Strict Off. That
                ' conversion can overflow at run time rather than fail at compile time.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod96Column), Me.dt760_172.Tot_S1_Cod96Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_Cod96Column), value, Me.dt760_172.Tot_S1_Cod96Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Tot_S1_Cod96 is read-only with a caller-chosen flag, like the other Boolean overloads.
        ''' The Overloads keyword is what lets it share its name with the read/write property above.
        ''' </summary>
        Public Overloads ReadOnly Property Tot_S1_Cod96(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod96Column), Me.dt760_172.Tot_S1_Cod96Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Tot_S1_CodA1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodA1Column), Me.dt760_172.Tot_S1_CodA1Column.ColumnName, False)
            End Get
            Set
                ' The value written is the Long the caller assigns. Whatever adjustment the helper
                ' applies comes from SetField alone, not from any logic in this property.
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodA1Column), value, Me.dt760_172.Tot_S1_CodA1Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Tot_S1_CodA1(ByVal bolNegative As Boolean) As Long
            Get
                ' Calling Tot_S1_CodA1(False) and reading Tot_S1_CodA1 both reach GetFieldlong
                ' with identical arguments, so they return the same Long.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodA1Column), Me.dt760_172.Tot_S1_CodA1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Tot_S1_CodA2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodA2Column), Me.dt760_172.Tot_S1_CodA2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodA2Column), value, Me.dt760_172.Tot_S1_CodA2Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Tot_S1_CodA2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodA2Column), Me.dt760_172.Tot_S1_CodA2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Tot_S1_CodA3() As Long
            Get
                ' For Tot_S1_CodA3 the read path is the indexer lookup, then the column name, then
                ' GetFieldlong with False. Only the flag differs from the overload below.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodA3Column), Me.dt760_172.Tot_S1_CodA3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodA3Column), value, Me.dt760_172.Tot_S1_CodA3Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Tot_S1_CodA3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodA3Column), Me.dt760_172.Tot_S1_CodA3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Tot_S1_CodA4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodA4Column), Me.dt760_172.Tot_S1_CodA4Column.ColumnName, False)
            End Get
            Set
                ' Writing Tot_S1_CodA4 changes only that column's stored value in this row. Other
                ' rows of dt760_172 are unaffected.
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodA4Column), value, Me.dt760_172.Tot_S1_CodA4Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Tot_S1_CodA4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodA4Column), Me.dt760_172.Tot_S1_CodA4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Tot_S1_CodA5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodA5Column), Me.dt760_172.Tot_S1_CodA5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodA5Column), value, Me.dt760_172.Tot_S1_CodA5Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Tot_S1_CodA5(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag reaches GetFieldlong exactly as given. With True and with False the
                ' same stored value is fetched, and only the helper's handling of the flag can
                ' differ.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodA5Column), Me.dt760_172.Tot_S1_CodA5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Tot_S1_CodA6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodA6Column), Me.dt760_172.Tot_S1_CodA6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodA6Column), value, Me.dt760_172.Tot_S1_CodA6Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Tot_S1_CodA6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodA6Column), Me.dt760_172.Tot_S1_CodA6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Tot_S1_CodA7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodA7Column), Me.dt760_172.Tot_S1_CodA7Column.ColumnName, False)
            End Get
            Set
                ' Tot_S1_CodA7 is written through the same SetField call shape as every other
                ' setter here. The helper therefore sees a uniform argument order: stored value,
                ' new value, column name.
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodA7Column), value, Me.dt760_172.Tot_S1_CodA7Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Tot_S1_CodA7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodA7Column), Me.dt760_172.Tot_S1_CodA7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Tot_S1_CodA8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodA8Column), Me.dt760_172.Tot_S1_CodA8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodA8Column), value, Me.dt760_172.Tot_S1_CodA8Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Tot_S1_CodA8(ByVal bolNegative As Boolean) As Long
            Get
                ' Tot_S1_CodA8 with a flag reads the same column as the parameterless Tot_S1_CodA8
                ' above. Only the third argument to GetFieldlong changes.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodA8Column), Me.dt760_172.Tot_S1_CodA8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Tot_S1_CodA9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodA9Column), Me.dt760_172.Tot_S1_CodA9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodA9Column), value, Me.dt760_172.Tot_S1_CodA9Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Tot_S1_CodA9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodA9Column), Me.dt760_172.Tot_S1_CodA9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Tot_S1_CodB1() As Long
            Get
                ' The B-series accessors start here and keep the same pattern. Tot_S1_CodB1 reads
                ' with a False flag and writes via SetField.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodB1Column), Me.dt760_172.Tot_S1_CodB1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodB1Column), value, Me.dt760_172.Tot_S1_CodB1Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Tot_S1_CodB1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodB1Column), Me.dt760_172.Tot_S1_CodB1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Tot_S1_CodB2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodB2Column), Me.dt760_172.Tot_S1_CodB2Column.ColumnName, False)
            End Get
            Set
                ' Assigning Tot_S1_CodB2 hands the new value and the column's name to SetField.
                ' Renaming the column on dt760_172 changes the name this setter passes along.
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodB2Column), value, Me.dt760_172.Tot_S1_CodB2Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Tot_S1_CodB2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodB2Column), Me.dt760_172.Tot_S1_CodB2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Tot_S1_CodB3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodB3Column), Me.dt760_172.Tot_S1_CodB3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodB3Column), value, Me.dt760_172.Tot_S1_CodB3Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Tot_S1_CodB3(ByVal bolNegative As Boolean) As Long
            Get
                ' With bolNegative True or False, the same Tot_S1_CodB3 column value is fetched.
                ' The caller picks the flag and the helper receives it untouched.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodB3Column), Me.dt760_172.Tot_S1_CodB3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Tot_S1_CodB4() As Long
            Get
                ' Tot_S1_CodB4 is the last read/write pair. Its getter, like every parameterless
                ' getter here, hard-codes False for the flag.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodB4Column), Me.dt760_172.Tot_S1_CodB4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodB4Column), value, Me.dt760_172.Tot_S1_CodB4Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Tot_S1_CodB4(ByVal bolNegative As Boolean) As Long
            Get
                ' Last flagged read. It resolves the Tot_S1_CodB4 column twice, once for the
                ' stored value and once for its name, before calling GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodB4Column), Me.dt760_172.Tot_S1_CodB4Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
