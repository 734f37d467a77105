Option Strict Off
Option Explicit On


Partial Public Class ds760_178
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_178Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property S421NumRata() As Short
            Get
                Return Me.GetFieldShort(MyBase.Item(Me.dt760_178.S421NumRataColumn), dt760_178.S421NumRataColumn.ColumnName)
            End Get
            Set
                Me.SetField(MyBase.Item(Me.dt760_178.S421NumRataColumn), value, dt760_178.S421NumRataColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property S421ImpRata() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.S421ImpRataColumn), dt760_178.S421ImpRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(MyBase.Item(Me.dt760_178.S421ImpRataColumn), value, dt760_178.S421ImpRataColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S421ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.S421ImpRataColumn), dt760_178.S421ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S422() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.S422Column), dt760_178.S422Column.ColumnName, False)
            End Get
            Set
                Me.SetField(MyBase.Item(Me.dt760_178.S422Column), value, dt760_178.S422Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S422(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.S422Column), dt760_178.S422Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S430() As String
            Get
                Return Me.GetFieldString(MyBase.Item(Me.dt760_178.S430Column), dt760_178.S430Column.ColumnName)
            End Get
            Set
                Me.SetField(MyBase.Item(Me.dt760_178.S430Column), value, dt760_178.S430Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property Filler13() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.Filler13Column), dt760_178.Filler13Column.ColumnName, False)
            End Get
            Set
                Me.SetField(MyBase.Item(Me.dt760_178.Filler13Column), value, dt760_178.Filler13Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Filler13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.Filler13Column), dt760_178.Filler13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Filler14() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.Filler14Column), dt760_178.Filler14Column.ColumnName, False)
            End Get
            Set
                Me.SetField(MyBase.Item(Me.dt760_178.Filler14Column), value, dt760_178.Filler14Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Filler14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.Filler14Column), dt760_178.Filler14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S460CodTrib() As String
            Get
                Return Me.GetFieldString(MyBase.Item(Me.dt760_178.S460CodTribColumn), dt760_178.S460CodTribColumn.ColumnName)
            End Get
            Set
                Me.SetField(MyBase.Item(Me.dt760_178.S460CodTribColumn), value, dt760_178.S460CodTribColumn.ColumnName)
            End Set
        End Property
        
        Public Property S460Anno() As String
            Get
                Return Me.GetFieldString(MyBase.Item(Me.dt760_178.S460AnnoColumn), dt760_178.S460AnnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(MyBase.Item(Me.dt760_178.S460AnnoColumn), value, dt760_178.S460AnnoColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property S460Importo() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.S460ImportoColumn), dt760_178.S460ImportoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(MyBase.Item(Me.dt760_178.S460ImportoColumn), value, dt760_178.S460ImportoColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S460Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.S460ImportoColumn), dt760_178.S460ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S461CodTrib() As String
            Get
                Return Me.GetFieldString(MyBase.Item(Me.dt760_178.S461CodTribColumn), dt760_178.S461CodTribColumn.ColumnName)
            End Get
            Set
                Me.SetField(MyBase.Item(Me.dt760_178.S461CodTribColumn), value, dt760_178.S461CodTribColumn.ColumnName)
            End Set
        End Property
        
        Public Property S461Anno() As String
            Get
                Return Me.GetFieldString(MyBase.Item(Me.dt760_178.S461AnnoColumn), dt760_178.S461AnnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(MyBase.Item(Me.dt760_178.S461AnnoColumn), value, dt760_178.S461AnnoColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property S461Importo() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.S461ImportoColumn), dt760_178.S461ImportoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(MyBase.Item(Me.dt760_178.S461ImportoColumn), value, dt760_178.S461ImportoColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S461Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.S461ImportoColumn), dt760_178.S461ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S462() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.S462Column), dt760_178.S462Column.ColumnName, False)
            End Get
            Set
                Me.SetField(MyBase.Item(Me.dt760_178.S462Column), value, dt760_178.S462Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S462(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.S462Column), dt760_178.S462Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S470() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.S470Column), dt760_178.S470Column.ColumnName, False)
            End Get
            Set
                Me.SetField(MyBase.Item(Me.dt760_178.S470Column), value, dt760_178.S470Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S470(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.S470Column), dt760_178.S470Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Filler15() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.Filler15Column), dt760_178.Filler15Column.ColumnName, False)
            End Get
            Set
                Me.SetField(MyBase.Item(Me.dt760_178.Filler15Column), value, dt760_178.Filler15Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Filler15(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.Filler15Column), dt760_178.Filler15Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler16() As Short
            Get
                Return Me.GetFieldShort(MyBase.Item(Me.dt760_178.Filler16Column), dt760_178.Filler16Column.ColumnName)
            End Get
            Set
                Me.SetField(MyBase.Item(Me.dt760_178.Filler16Column), value, dt760_178.Filler16Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property Filler17() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.Filler17Column), dt760_178.Filler17Column.ColumnName, False)
            End Get
            Set
                Me.SetField(MyBase.Item(Me.dt760_178.Filler17Column), value, dt760_178.Filler17Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Filler17(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.Filler17Column), dt760_178.Filler17Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S490() As String
            Get
                Return Me.GetFieldString(MyBase.Item(Me.dt760_178.S490Column), dt760_178.S490Column.ColumnName)
            End Get
            Set
                Me.SetField(MyBase.Item(Me.dt760_178.S490Column), value, dt760_178.S490Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property Filler18() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.Filler18Column), dt760_178.Filler18Column.ColumnName, False)
            End Get
            Set
                Me.SetField(MyBase.Item(Me.dt760_178.Filler18Column), value, dt760_178.Filler18Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Filler18(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.Filler18Column), dt760_178.Filler18Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Filler19() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.Filler19Column), dt760_178.Filler19Column.ColumnName, False)
            End Get
            Set
                Me.SetField(MyBase.Item(Me.dt760_178.Filler19Column), value, dt760_178.Filler19Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Filler19(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.Filler19Column), dt760_178.Filler19Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S83ADedAceResPrecDic() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.S83ADedAceResPrecDicColumn), dt760_178.S83ADedAceResPrecDicColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(MyBase.Item(Me.dt760_178.S83ADedAceResPrecDicColumn), value, dt760_178.S83ADedAceResPrecDicColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S83ADedAceResPrecDic(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.S83ADedAceResPrecDicColumn), dt760_178.S83ADedAceResPrecDicColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S83ADedAceRicevuto() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.S83ADedAceRicevutoColumn), dt760_178.S83ADedAceRicevutoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(MyBase.Item(Me.dt760_178.S83ADedAceRicevutoColumn), value, dt760_178.S83ADedAceRicevutoColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S83ADedAceRicevuto(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.S83ADedAceRicevutoColumn), dt760_178.S83ADedAceRicevutoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S83ADedAceAttribuito() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt760_178.S83ADedAceAttribuitoColumn), dt760_178.S83ADedAceAttribuitoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(MyBase.Item(Me.dt760_178.S83ADedAceAttribuitoColumn), value, dt760_178.S83ADedAceAttribuitoColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
