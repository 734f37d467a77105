Option Strict Off
Option Explicit On

Partial Public Class ds760_178
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_178Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_178 As _760_178DataTable
        
        Public Property S505TotSpesa() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_178.S505TotSpesaColumn), Me.dt760_178.S505TotSpesaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt760_178.S505TotSpesaColumn), value, Me.dt760_178.S505TotSpesaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S505TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_178.S505TotSpesaColumn), Me.dt760_178.S505TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S505SpesaMan() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_178.S505SpesaManColumn), Me.dt760_178.S505SpesaManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt760_178.S505SpesaManColumn), value, Me.dt760_178.S505SpesaManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S505SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_178.S505SpesaManColumn), Me.dt760_178.S505SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S505Detraz() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_178.S505DetrazColumn), Me.dt760_178.S505DetrazColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt760_178.S505DetrazColumn), value, Me.dt760_178.S505DetrazColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S505Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_178.S505DetrazColumn), Me.dt760_178.S505DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S505RateAnn() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_178.S505RateAnnColumn), Me.dt760_178.S505RateAnnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me.Item(Me.dt760_178.S505RateAnnColumn), value, Me.dt760_178.S505RateAnnColumn.ColumnName)
            End Set
        End Property
        
        Public Property S505RataN() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_178.S505RataNColumn), Me.dt760_178.S505RataNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me.Item(Me.dt760_178.S505RataNColumn), value, Me.dt760_178.S505RataNColumn.ColumnName)
            End Set
        End Property
        
        Public Property S505ImpRata() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_178.S505ImpRataColumn), Me.dt760_178.S505ImpRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt760_178.S505ImpRataColumn), value, Me.dt760_178.S505ImpRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S505ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_178.S505ImpRataColumn), Me.dt760_178.S505ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S506Anno() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_178.S506AnnoColumn), Me.dt760_178.S506AnnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt760_178.S506AnnoColumn), value, Me.dt760_178.S506AnnoColumn.ColumnName)
            End Set
        End Property
        
        Public Property S506Periodo() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_178.S506PeriodoColumn), Me.dt760_178.S506PeriodoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me.Item(Me.dt760_178.S506PeriodoColumn), value, Me.dt760_178.S506PeriodoColumn.ColumnName)
            End Set
        End Property
        
        Public Property S506TotSpesa() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_178.S506TotSpesaColumn), Me.dt760_178.S506TotSpesaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt760_178.S506TotSpesaColumn), value, Me.dt760_178.S506TotSpesaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S506TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_178.S506TotSpesaColumn), Me.dt760_178.S506TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S506SpesaMan() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_178.S506SpesaManColumn), Me.dt760_178.S506SpesaManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt760_178.S506SpesaManColumn), value, Me.dt760_178.S506SpesaManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S506SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_178.S506SpesaManColumn), Me.dt760_178.S506SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S506Detraz() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_178.S506DetrazColumn), Me.dt760_178.S506DetrazColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt760_178.S506DetrazColumn), value, Me.dt760_178.S506DetrazColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S506Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_178.S506DetrazColumn), Me.dt760_178.S506DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S506RateAnn() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_178.S506RateAnnColumn), Me.dt760_178.S506RateAnnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me.Item(Me.dt760_178.S506RateAnnColumn), value, Me.dt760_178.S506RateAnnColumn.ColumnName)
            End Set
        End Property
        
        Public Property S506RataN() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_178.S506RataNColumn), Me.dt760_178.S506RataNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me.Item(Me.dt760_178.S506RataNColumn), value, Me.dt760_178.S506RataNColumn.ColumnName)
            End Set
        End Property
        
        Public Property S506ImpRata() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_178.S506ImpRataColumn), Me.dt760_178.S506ImpRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt760_178.S506ImpRataColumn), value, Me.dt760_178.S506ImpRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S506ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_178.S506ImpRataColumn), Me.dt760_178.S506ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S507Anno() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_178.S507AnnoColumn), Me.dt760_178.S507AnnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt760_178.S507AnnoColumn), value, Me.dt760_178.S507AnnoColumn.ColumnName)
            End Set
        End Property
        
        Public Property S507Periodo() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_178.S507PeriodoColumn), Me.dt760_178.S507PeriodoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me.Item(Me.dt760_178.S507PeriodoColumn), value, Me.dt760_178.S507PeriodoColumn.ColumnName)
            End Set
        End Property
        
        Public Property S507TotSpesa() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_178.S507TotSpesaColumn), Me.dt760_178.S507TotSpesaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt760_178.S507TotSpesaColumn), value, Me.dt760_178.S507TotSpesaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S507TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_178.S507TotSpesaColumn), Me.dt760_178.S507TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S507SpesaMan() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_178.S507SpesaManColumn), Me.dt760_178.S507SpesaManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt760_178.S507SpesaManColumn), value, Me.dt760_178.S507SpesaManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S507SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_178.S507SpesaManColumn), Me.dt760_178.S507SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S507Detraz() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_178.S507DetrazColumn), Me.dt760_178.S507DetrazColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt760_178.S507DetrazColumn), value, Me.dt760_178.S507DetrazColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S507Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_178.S507DetrazColumn), Me.dt760_178.S507DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S507RateAnn() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_178.S507RateAnnColumn), Me.dt760_178.S507RateAnnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me.Item(Me.dt760_178.S507RateAnnColumn), value, Me.dt760_178.S507RateAnnColumn.ColumnName)
            End Set
        End Property
        
        Public Property S507RataN() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_178.S507RataNColumn), Me.dt760_178.S507RataNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me.Item(Me.dt760_178.S507RataNColumn), value, Me.dt760_178.S507RataNColumn.ColumnName)
            End Set
        End Property
        
        Public Property S507ImpRata() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_178.S507ImpRataColumn), Me.dt760_178.S507ImpRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt760_178.S507ImpRataColumn), value, Me.dt760_178.S507ImpRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S507ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_178.S507ImpRataColumn), Me.dt760_178.S507ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S508Anno() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_178.S508AnnoColumn), Me.dt760_178.S508AnnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt760_178.S508AnnoColumn), value, Me.dt760_178.S508AnnoColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
