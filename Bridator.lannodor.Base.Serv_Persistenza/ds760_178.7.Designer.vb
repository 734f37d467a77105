Option Strict Off
Option Explicit On

Partial Public Class ds760_178
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_178Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Sys_ProcessId() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_178.Sys_ProcessIdColumn), Me.dt760_178.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.Sys_ProcessIdColumn), value, Me.dt760_178.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_UserNumber() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_178.Sys_UserNumberColumn), Me.dt760_178.Sys_UserNumberColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.Sys_UserNumberColumn), value, Me.dt760_178.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Field Misura Limitata 9 % Costante: 99999999999999 
        ''' </summary>
        Public Property S9MisuraLim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S9MisuraLimColumn), Me.dt760_178.S9MisuraLimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S9MisuraLimColumn), value, Me.dt760_178.S9MisuraLimColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Field Misura Limitata 9 % Costante: 99999999999999 
        ''' </summary>
        Public ReadOnly Property S9MisuraLim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S9MisuraLimColumn), Me.dt760_178.S9MisuraLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S9MisuraPiena() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S9MisuraPienaColumn), Me.dt760_178.S9MisuraPienaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S9MisuraPienaColumn), value, Me.dt760_178.S9MisuraPienaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S9MisuraPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S9MisuraPienaColumn), Me.dt760_178.S9MisuraPienaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S84Tuir84() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S84Tuir84Column), Me.dt760_178.S84Tuir84Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S84Tuir84Column), value, Me.dt760_178.S84Tuir84Column.ColumnName)
            End Set
        End Property
        
        Public Property S84RecACEInn() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S84RecACEInnColumn), Me.dt760_178.S84RecACEInnColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S84RecACEInnColumn), value, Me.dt760_178.S84RecACEInnColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S84RecACEInn(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S84RecACEInnColumn), Me.dt760_178.S84RecACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S84CodFis_c9() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S84CodFis_c9Column), Me.dt760_178.S84CodFis_c9Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S84CodFis_c9Column), value, Me.dt760_178.S84CodFis_c9Column.ColumnName)
            End Set
        End Property
        
        Public Property S85Tuir85() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S85Tuir85Column), Me.dt760_178.S85Tuir85Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S85Tuir85Column), value, Me.dt760_178.S85Tuir85Column.ColumnName)
            End Set
        End Property
        
        Public Property S85AceInno() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S85AceInnoColumn), Me.dt760_178.S85AceInnoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S85AceInnoColumn), value, Me.dt760_178.S85AceInnoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S85AceInno(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S85AceInnoColumn), Me.dt760_178.S85AceInnoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S254c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S254c3Column), Me.dt760_178.S254c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S254c3Column), value, Me.dt760_178.S254c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S254c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S254c3Column), Me.dt760_178.S254c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S254c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S254c4Column), Me.dt760_178.S254c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S254c4Column), value, Me.dt760_178.S254c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S254c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S254c4Column), Me.dt760_178.S254c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S254c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S254c5Column), Me.dt760_178.S254c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S254c5Column), value, Me.dt760_178.S254c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S254c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S254c5Column), Me.dt760_178.S254c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Field_255c1 costante = Numero avvisi di riduzione delle perdite (colonna 1) 
        ''' </summary>
        Public Property S255c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S255c1Column), Me.dt760_178.S255c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S255c1Column), value, Me.dt760_178.S255c1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Field_255c1 costante = Numero avvisi di riduzione delle perdite (colonna 1) 
        ''' </summary>
        Public ReadOnly Property S255c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S255c1Column), Me.dt760_178.S255c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S255c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S255c2Column), Me.dt760_178.S255c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S255c2Column), value, Me.dt760_178.S255c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S255c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S255c2Column), Me.dt760_178.S255c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S255c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S255c3Column), Me.dt760_178.S255c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S255c3Column), value, Me.dt760_178.S255c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S255c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S255c3Column), Me.dt760_178.S255c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S255c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S255c4Column), Me.dt760_178.S255c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S255c4Column), value, Me.dt760_178.S255c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S255c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S255c4Column), Me.dt760_178.S255c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S255c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S255c5Column), Me.dt760_178.S255c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S255c5Column), value, Me.dt760_178.S255c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S255c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S255c5Column), Me.dt760_178.S255c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S255c6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S255c6Column), Me.dt760_178.S255c6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S255c6Column), value, Me.dt760_178.S255c6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S255c6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S255c6Column), Me.dt760_178.S255c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S256c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S256c1Column), Me.dt760_178.S256c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S256c1Column), value, Me.dt760_178.S256c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S256c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S256c1Column), Me.dt760_178.S256c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S256c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S256c2Column), Me.dt760_178.S256c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S256c2Column), value, Me.dt760_178.S256c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S256c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S256c2Column), Me.dt760_178.S256c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S256c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S256c3Column), Me.dt760_178.S256c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S256c3Column), value, Me.dt760_178.S256c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S256c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S256c3Column), Me.dt760_178.S256c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
