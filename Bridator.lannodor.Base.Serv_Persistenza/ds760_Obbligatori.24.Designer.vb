Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_029Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_029 As _760_029DataTable
        
        
        Public Property N10DaRS172c34 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N10DaRS172c34Column), Me.dt760_029.N10DaRS172c34Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_029.N10DaRS172c34Column), value, Me.dt760_029.N10DaRS172c34Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N10DaRS172c34(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N10DaRS172c34Column), Me.dt760_029.N10DaRS172c34Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N10DaRS156 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N10DaRS156Column), Me.dt760_029.N10DaRS156Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_029.N10DaRS156Column), value, Me.dt760_029.N10DaRS156Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N10DaRS156(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N10DaRS156Column), Me.dt760_029.N10DaRS156Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N10DaRS422 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N10DaRS422Column), Me.dt760_029.N10DaRS422Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_029.N10DaRS422Column), value, Me.dt760_029.N10DaRS422Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N10DaRS422(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N10DaRS422Column), Me.dt760_029.N10DaRS422Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N10Trasp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N10TraspColumn), Me.dt760_029.N10TraspColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_029.N10TraspColumn), value, Me.dt760_029.N10TraspColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N10Trasp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N10TraspColumn), Me.dt760_029.N10TraspColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N10Detr As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N10DetrColumn), Me.dt760_029.N10DetrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_029.N10DetrColumn), value, Me.dt760_029.N10DetrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N10Detr(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N10DetrColumn), Me.dt760_029.N10DetrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N10Startup As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N10StartupColumn), Me.dt760_029.N10StartupColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_029.N10StartupColumn), value, Me.dt760_029.N10StartupColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N10Startup(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N10StartupColumn), Me.dt760_029.N10StartupColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N10ErogLib As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N10ErogLibColumn), Me.dt760_029.N10ErogLibColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_029.N10ErogLibColumn), value, Me.dt760_029.N10ErogLibColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N10ErogLib(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N10ErogLibColumn), Me.dt760_029.N10ErogLibColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N10DetrArt151 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N10DetrArt151Column), Me.dt760_029.N10DetrArt151Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_029.N10DetrArt151Column), value, Me.dt760_029.N10DetrArt151Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N10DetrArt151(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N10DetrArt151Column), Me.dt760_029.N10DetrArt151Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N10VeicElettr As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N10VeicElettrColumn), Me.dt760_029.N10VeicElettrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_029.N10VeicElettrColumn), value, Me.dt760_029.N10VeicElettrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N10VeicElettr(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N10VeicElettrColumn), Me.dt760_029.N10VeicElettrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N10OspGalliera As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N10OspGallieraColumn), Me.dt760_029.N10OspGallieraColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_029.N10OspGallieraColumn), value, Me.dt760_029.N10OspGallieraColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N10OspGalliera(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N10OspGallieraColumn), Me.dt760_029.N10OspGallieraColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N10 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N10Column), Me.dt760_029.N10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_029.N10Column), value, Me.dt760_029.N10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N10(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N10Column), Me.dt760_029.N10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N11RimbOneri As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N11RimbOneriColumn), Me.dt760_029.N11RimbOneriColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_029.N11RimbOneriColumn), value, Me.dt760_029.N11RimbOneriColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N11RimbOneri(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N11RimbOneriColumn), Me.dt760_029.N11RimbOneriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N11 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N11Column), Me.dt760_029.N11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_029.N11Column), value, Me.dt760_029.N11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N11(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N11Column), Me.dt760_029.N11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N12 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N12Column), Me.dt760_029.N12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_029.N12Column), value, Me.dt760_029.N12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N12(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N12Column), Me.dt760_029.N12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N13_DaRH19 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N13_DaRH19Column), Me.dt760_029.N13_DaRH19Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_029.N13_DaRH19Column), value, Me.dt760_029.N13_DaRH19Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N13_DaRH19(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N13_DaRH19Column), Me.dt760_029.N13_DaRH19Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N13_DaRL4 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N13_DaRL4Column), Me.dt760_029.N13_DaRL4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_029.N13_DaRL4Column), value, Me.dt760_029.N13_DaRL4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N13_DaRL4(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N13_DaRL4Column), Me.dt760_029.N13_DaRL4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N13DiCuiCFC As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N13DiCuiCFCColumn), Me.dt760_029.N13DiCuiCFCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_029.N13DiCuiCFCColumn), value, Me.dt760_029.N13DiCuiCFCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N13DiCuiCFC(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N13DiCuiCFCColumn), Me.dt760_029.N13DiCuiCFCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N13DaRF As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N13DaRFColumn), Me.dt760_029.N13DaRFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_029.N13DaRFColumn), value, Me.dt760_029.N13DaRFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N13DaRF(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N13DaRFColumn), Me.dt760_029.N13DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
