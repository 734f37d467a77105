Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_027Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property N14DaRGImpEst() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N14DaRGImpEstColumn), dt760_027.N14DaRGImpEstColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(dt760_027.N14DaRGImpEstColumn), Value, dt760_027.N14DaRGImpEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N14DaRGImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N14DaRGImpEstColumn), dt760_027.N14DaRGImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N14DaRLImpEst() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N14DaRLImpEstColumn), dt760_027.N14DaRLImpEstColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(dt760_027.N14DaRLImpEstColumn), Value, dt760_027.N14DaRLImpEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N14DaRLImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N14DaRLImpEstColumn), dt760_027.N14DaRLImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N14HImpEst() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N14HImpEstColumn), dt760_027.N14HImpEstColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(dt760_027.N14HImpEstColumn), Value, dt760_027.N14HImpEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N14HImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N14HImpEstColumn), dt760_027.N14HImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N14FImpEst() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N14FImpEstColumn), dt760_027.N14FImpEstColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(dt760_027.N14FImpEstColumn), Value, dt760_027.N14FImpEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N14FImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N14FImpEstColumn), dt760_027.N14FImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N14Fondi() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N14FondiColumn), dt760_027.N14FondiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(dt760_027.N14FondiColumn), Value, dt760_027.N14FondiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N14Fondi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N14FondiColumn), dt760_027.N14FondiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N14ImpEst() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N14ImpEstColumn), dt760_027.N14ImpEstColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(dt760_027.N14ImpEstColumn), Value, dt760_027.N14ImpEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N14ImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N14ImpEstColumn), dt760_027.N14ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N14() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N14Column), dt760_027.N14Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(dt760_027.N14Column), Value, dt760_027.N14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N14Column), dt760_027.N14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N15Comp() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N15CompColumn), dt760_027.N15CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(dt760_027.N15CompColumn), Value, dt760_027.N15CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N15Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N15CompColumn), dt760_027.N15CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N15TerzoSettore() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N15TerzoSettoreColumn), dt760_027.N15TerzoSettoreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(dt760_027.N15TerzoSettoreColumn), Value, dt760_027.N15TerzoSettoreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N15TerzoSettore(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N15TerzoSettoreColumn), dt760_027.N15TerzoSettoreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N15() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N15Column), dt760_027.N15Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(dt760_027.N15Column), Value, dt760_027.N15Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N15(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N15Column), dt760_027.N15Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N16_S174c4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N16_S174c4Column), dt760_027.N16_S174c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(dt760_027.N16_S174c4Column), Value, dt760_027.N16_S174c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N16_S174c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N16_S174c4Column), dt760_027.N16_S174c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N16() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N16Column), dt760_027.N16Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(dt760_027.N16Column), Value, dt760_027.N16Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N16(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N16Column), dt760_027.N16Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N17DiCui() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N17DiCuiColumn), dt760_027.N17DiCuiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(dt760_027.N17DiCuiColumn), Value, dt760_027.N17DiCuiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N17DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N17DiCuiColumn), dt760_027.N17DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N17Tass() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_027.N17TassColumn), dt760_027.N17TassColumn.ColumnName)
            End Get
            Set
                If Not ("0|1".Contains(Value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato " &
                            "alla colonna N17Tass della tabella 760_027", Value.ToString()))
                Else
                    Me.SetField(Me.Item(dt760_027.N17TassColumn), Value, dt760_027.N17TassColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property N17() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N17Column), dt760_027.N17Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(dt760_027.N17Column), Value, dt760_027.N17Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N17(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N17Column), dt760_027.N17Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N18DiCui() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N18DiCuiColumn), dt760_027.N18DiCuiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(dt760_027.N18DiCuiColumn), Value, dt760_027.N18DiCuiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N18DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N18DiCuiColumn), dt760_027.N18DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N18Ali() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_027.N18AliColumn), dt760_027.N18AliColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(dt760_027.N18AliColumn), Value, dt760_027.N18AliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N18Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_027.N18AliColumn), dt760_027.N18AliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N18() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N18Column), dt760_027.N18Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(dt760_027.N18Column), Value, dt760_027.N18Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N18(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N18Column), dt760_027.N18Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N19_S174c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_027.N19_S174c2Column), dt760_027.N19_S174c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(dt760_027.N19_S174c2Column), Value, dt760_027.N19_S174c2Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
