Option Strict Off
Option Explicit On

Partial Public Class ds760_199
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_199Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property S176_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S176_c2Column), Me.dt760_199.S176_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S176_c2Column), value, Me.dt760_199.S176_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S176_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S176_c2Column), Me.dt760_199.S176_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S176_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S176_c3Column), Me.dt760_199.S176_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S176_c3Column), value, Me.dt760_199.S176_c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S176_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S176_c3Column), Me.dt760_199.S176_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S177CodFisInv() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S177CodFisInvColumn), Me.dt760_199.S177CodFisInvColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_199.S177CodFisInvColumn), value, Me.dt760_199.S177CodFisInvColumn.ColumnName)
            End Set
        End Property
        
        Public Property S177CodFisStartup() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S177CodFisStartupColumn), Me.dt760_199.S177CodFisStartupColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_199.S177CodFisStartupColumn), value, Me.dt760_199.S177CodFisStartupColumn.ColumnName)
            End Set
        End Property
        
        Public Property S177Importo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S177ImportoColumn), Me.dt760_199.S177ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S177ImportoColumn), value, Me.dt760_199.S177ImportoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S177Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S177ImportoColumn), Me.dt760_199.S177ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S177ImportoProgr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S177ImportoProgrColumn), Me.dt760_199.S177ImportoProgrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S177ImportoProgrColumn), value, Me.dt760_199.S177ImportoProgrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S177ImportoProgr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S177ImportoProgrColumn), Me.dt760_199.S177ImportoProgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S177CodFisIntermed() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S177CodFisIntermedColumn), Me.dt760_199.S177CodFisIntermedColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_199.S177CodFisIntermedColumn), value, Me.dt760_199.S177CodFisIntermedColumn.ColumnName)
            End Set
        End Property
        
        Public Property S177DataCert() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S177DataCertColumn), Me.dt760_199.S177DataCertColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_199.S177DataCertColumn), value, Me.dt760_199.S177DataCertColumn.ColumnName)
            End Set
        End Property
        
        Public Property S177ImportoDetr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S177ImportoDetrColumn), Me.dt760_199.S177ImportoDetrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S177ImportoDetrColumn), value, Me.dt760_199.S177ImportoDetrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S177ImportoDetr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S177ImportoDetrColumn), Me.dt760_199.S177ImportoDetrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S177IniPer() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S177IniPerColumn), Me.dt760_199.S177IniPerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_199.S177IniPerColumn), value, Me.dt760_199.S177IniPerColumn.ColumnName)
            End Set
        End Property
        
        Public Property S177FinPer() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S177FinPerColumn), Me.dt760_199.S177FinPerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_199.S177FinPerColumn), value, Me.dt760_199.S177FinPerColumn.ColumnName)
            End Set
        End Property
        
        Public Property S178CodFisInv() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S178CodFisInvColumn), Me.dt760_199.S178CodFisInvColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_199.S178CodFisInvColumn), value, Me.dt760_199.S178CodFisInvColumn.ColumnName)
            End Set
        End Property
        
        Public Property S178CodFisStartup() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S178CodFisStartupColumn), Me.dt760_199.S178CodFisStartupColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_199.S178CodFisStartupColumn), value, Me.dt760_199.S178CodFisStartupColumn.ColumnName)
            End Set
        End Property
        
        Public Property S178Importo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S178ImportoColumn), Me.dt760_199.S178ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S178ImportoColumn), value, Me.dt760_199.S178ImportoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S178Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S178ImportoColumn), Me.dt760_199.S178ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S178ImportoProgr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S178ImportoProgrColumn), Me.dt760_199.S178ImportoProgrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S178ImportoProgrColumn), value, Me.dt760_199.S178ImportoProgrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S178ImportoProgr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S178ImportoProgrColumn), Me.dt760_199.S178ImportoProgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S178CodFisIntermed() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S178CodFisIntermedColumn), Me.dt760_199.S178CodFisIntermedColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_199.S178CodFisIntermedColumn), value, Me.dt760_199.S178CodFisIntermedColumn.ColumnName)
            End Set
        End Property
        
        Public Property S178DataCert() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S178DataCertColumn), Me.dt760_199.S178DataCertColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_199.S178DataCertColumn), value, Me.dt760_199.S178DataCertColumn.ColumnName)
            End Set
        End Property
        
        Public Property S178ImportoDetr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S178ImportoDetrColumn), Me.dt760_199.S178ImportoDetrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S178ImportoDetrColumn), value, Me.dt760_199.S178ImportoDetrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S178ImportoDetr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S178ImportoDetrColumn), Me.dt760_199.S178ImportoDetrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S178IniPer() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S178IniPerColumn), Me.dt760_199.S178IniPerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_199.S178IniPerColumn), value, Me.dt760_199.S178IniPerColumn.ColumnName)
            End Set
        End Property
        
        Public Property S178FinPer() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S178FinPerColumn), Me.dt760_199.S178FinPerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_199.S178FinPerColumn), value, Me.dt760_199.S178FinPerColumn.ColumnName)
            End Set
        End Property
        
        Public Property S179CodFisInv() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S179CodFisInvColumn), Me.dt760_199.S179CodFisInvColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_199.S179CodFisInvColumn), value, Me.dt760_199.S179CodFisInvColumn.ColumnName)
            End Set
        End Property
        
        Public Property S179CodFisStartup() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S179CodFisStartupColumn), Me.dt760_199.S179CodFisStartupColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_199.S179CodFisStartupColumn), value, Me.dt760_199.S179CodFisStartupColumn.ColumnName)
            End Set
        End Property
        
        Public Property S179Importo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S179ImportoColumn), Me.dt760_199.S179ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S179ImportoColumn), value, Me.dt760_199.S179ImportoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S179Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S179ImportoColumn), Me.dt760_199.S179ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S179ImportoProgr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S179ImportoProgrColumn), Me.dt760_199.S179ImportoProgrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S179ImportoProgrColumn), value, Me.dt760_199.S179ImportoProgrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S179ImportoProgr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S179ImportoProgrColumn), Me.dt760_199.S179ImportoProgrColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
