' Gives each row of the 760_029 table typed read and write access to its columns by routing every
' property through the base row's GetFieldDec, GetFieldlong, GetFieldShort and SetField helpers,
' passing the column's cell value together with its ColumnName. Each accessor reads the cell
' through the row's default indexer, keyed by a column object from the row's dt760_029 table, so
' that table reference must be set before any property is used. Most numeric columns come in
' pairs: a read/write property that always passes False as the bolNegative flag, and a read-only
' overload of the same name that lets the caller choose the flag. ScaricaRQ is the only setter
' that checks its input before storing it. Option Strict Off lets these accessors compile with
' late binding and implicit narrowing conversions wherever the helper signatures need them.
Option Strict Off
Option Explicit On


Partial Public Class ds760_029
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_029Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Read/write accessor for the Q43IIAccDov decimal column; an assignment such as
        ''' row.Q43IIAccDov = x always goes through this form, because the overload below takes an
        ''' argument and is read-only.
        ''' </summary>
        Public Property Q43IIAccDov() As Decimal
            Get 
                ' The trailing False is the bolNegative argument, fixed for the plain getter, so
                ' reading Q43IIAccDov gives the same result as reading Q43IIAccDov(False).
                Return Me.GetFieldDec(Me(Me.dt760_029.Q43IIAccDovColumn), dt760_029.Q43IIAccDovColumn.ColumnName, false)
            End Get
            Set
                ' The column cell and bridator name are passed together so SetField can use the
                ' name when it handles the value; the same pairing appears in every setter
                ' here.
                Me.SetField(Me(Me.dt760_029.Q43IIAccDovColumn), value, dt760_029.Q43IIAccDovColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB allows a property name to be overloaded by parameter list, so Q43IIAccDov and
        ''' Q43IIAccDov(True) resolve to different members, and only the parameterless one can be
        ''' assigned.
        ''' </summary>
        Public ReadOnly Property Q43IIAccDov(ByVal bolNegative As Boolean) As Decimal
            Get 
                ' Same read as the plain getter, except that the caller's bolNegative is forwarded
                ' unchanged to GetFieldDec, which decides what the flag changes in the returned
                ' value.
                Return Me.GetFieldDec(Me(Me.dt760_029.Q43IIAccDovColumn), dt760_029.Q43IIAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q43IIAccVer repeats the Q43IIAccDov pattern over its own column; both are typed Decimal,
        ''' so they use GetFieldDec rather than the Long helper.
        ''' </summary>
        Public Property Q43IIAccVer() As Decimal
            Get 
                Return Me.GetFieldDec(Me(Me.dt760_029.Q43IIAccVerColumn), dt760_029.Q43IIAccVerColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q43IIAccVerColumn), value, dt760_029.Q43IIAccVerColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43IIAccVer(ByVal bolNegative As Boolean) As Decimal
            Get 
                Return Me.GetFieldDec(Me(Me.dt760_029.Q43IIAccVerColumn), dt760_029.Q43IIAccVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' From here on, the Q43c, Q44c and Q45c columns are typed Long and read through
        ''' GetFieldlong, each with the same False default and, up to Q45c6, a bolNegative overload.
        ''' </summary>
        Public Property Q43c19() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c19Column), dt760_029.Q43c19Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q43c19Column), value, dt760_029.Q43c19Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43c19(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c19Column), dt760_029.Q43c19Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q43c20() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c20Column), dt760_029.Q43c20Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q43c20Column), value, dt760_029.Q43c20Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43c20(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c20Column), dt760_029.Q43c20Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q43c21() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c21Column), dt760_029.Q43c21Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q43c21Column), value, dt760_029.Q43c21Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43c21(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c21Column), dt760_029.Q43c21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q43c22() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c22Column), dt760_029.Q43c22Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q43c22Column), value, dt760_029.Q43c22Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43c22(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c22Column), dt760_029.Q43c22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ScaricaRQ is a Short flag column limited to 0 or 1, and unlike the numeric columns it
        ''' has no bolNegative overload.
        ''' </summary>
        Public Property ScaricaRQ() As Short
            Get 
                ' GetFieldShort takes only the cell and the column name, so no sign flag takes
                ' part in this read.
                Return Me.GetFieldShort(Me(Me.dt760_029.ScaricaRQColumn), dt760_029.ScaricaRQColumn.ColumnName)
            End Get
            Set
                ' The check is a substring test on "0|1", not a split list. For a Short, the only
                ' texts that match are "0" and "1": 2 gives "2", -1 gives "-1" and 10 gives "10",
                ' none of which appears in the string. Editing the allowed values needs care,
                ' because for example "0|12" would also accept 1, 2 and 12 as substrings.
                If Not "0|1".Contains(value.ToString) Then
                    ' The modal message blocks the caller until it is dismissed and raises no
                    ' exception, so code that sets ScaricaRQ can only detect the rejection by
                    ' reading the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ScaricaRQ della tabella 760_029", value.ToString))
                    ' Leaves the stored flag unchanged, so the row keeps bridator previous value.
                    Return
                End If
                ' Reached only for 0 or 1, so as long as every write goes through this property,
                ' the stored flag stays within the two values the combo allows.
                Me.SetField(Me(Me.dt760_029.ScaricaRQColumn), value, dt760_029.ScaricaRQColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Q44c1 through Q44c6 follow the same Long pair pattern, each tied to its own column
        ''' object in the row's dt760_029 table.
        ''' </summary>
        Public Property Q44c1() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q44c1Column), dt760_029.Q44c1Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q44c1Column), value, dt760_029.Q44c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q44c1(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q44c1Column), dt760_029.Q44c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q44c2() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q44c2Column), dt760_029.Q44c2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q44c2Column), value, dt760_029.Q44c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q44c2(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q44c2Column), dt760_029.Q44c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q44c3() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q44c3Column), dt760_029.Q44c3Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q44c3Column), value, dt760_029.Q44c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q44c3(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q44c3Column), dt760_029.Q44c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q44c4() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q44c4Column), dt760_029.Q44c4Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q44c4Column), value, dt760_029.Q44c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q44c4(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q44c4Column), dt760_029.Q44c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q44c5() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q44c5Column), dt760_029.Q44c5Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q44c5Column), value, dt760_029.Q44c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q44c5(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q44c5Column), dt760_029.Q44c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q44c6() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q44c6Column), dt760_029.Q44c6Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q44c6Column), value, dt760_029.Q44c6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q44c6(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q44c6Column), dt760_029.Q44c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q45c1 through Q45c6 again pair a read/write Long accessor with a read-only overload that
        ''' forwards the caller's bolNegative.
        ''' </summary>
        Public Property Q45c1() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q45c1Column), dt760_029.Q45c1Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q45c1Column), value, dt760_029.Q45c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q45c1(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q45c1Column), dt760_029.Q45c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q45c2() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q45c2Column), dt760_029.Q45c2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q45c2Column), value, dt760_029.Q45c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q45c2(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q45c2Column), dt760_029.Q45c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q45c3() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q45c3Column), dt760_029.Q45c3Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q45c3Column), value, dt760_029.Q45c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q45c3(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q45c3Column), dt760_029.Q45c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q45c4() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q45c4Column), dt760_029.Q45c4Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q45c4Column), value, dt760_029.Q45c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q45c4(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q45c4Column), dt760_029.Q45c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q45c5() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q45c5Column), dt760_029.Q45c5Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q45c5Column), value, dt760_029.Q45c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q45c5(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q45c5Column), dt760_029.Q45c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q45c6() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q45c6Column), dt760_029.Q45c6Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q45c6Column), value, dt760_029.Q45c6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q45c6(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q45c6Column), dt760_029.Q45c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q45c7 ends the row with only the read/write accessor, so every read of it passes False
        ''' as bolNegative to GetFieldlong.
        ''' </summary>
        Public Property Q45c7() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_029.Q45c7Column), dt760_029.Q45c7Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q45c7Column), value, dt760_029.Q45c7Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
