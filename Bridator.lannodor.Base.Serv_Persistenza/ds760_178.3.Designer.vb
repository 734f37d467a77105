Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_178
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_178Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property S508Periodo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S508PeriodoColumn), Me.dt760_178.S508PeriodoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_178.S508PeriodoColumn), Value, Me.dt760_178.S508PeriodoColumn.ColumnName)
            End Set
        End Property
        
        Public Property S508_2A() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S508_2AColumn), Me.dt760_178.S508_2AColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_178.S508_2AColumn), Value, Me.dt760_178.S508_2AColumn.ColumnName)
            End Set
        End Property
        
        Public Property S508TotSpesa() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S508TotSpesaColumn), Me.dt760_178.S508TotSpesaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_178.S508TotSpesaColumn), Value, Me.dt760_178.S508TotSpesaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S508TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S508TotSpesaColumn), Me.dt760_178.S508TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S508SpesaMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S508SpesaManColumn), Me.dt760_178.S508SpesaManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_178.S508SpesaManColumn), Value, Me.dt760_178.S508SpesaManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S508SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S508SpesaManColumn), Me.dt760_178.S508SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S508Detraz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S508DetrazColumn), Me.dt760_178.S508DetrazColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_178.S508DetrazColumn), Value, Me.dt760_178.S508DetrazColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S508Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S508DetrazColumn), Me.dt760_178.S508DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S508RateAnn() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S508RateAnnColumn), Me.dt760_178.S508RateAnnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_178.S508RateAnnColumn), Value, Me.dt760_178.S508RateAnnColumn.ColumnName)
            End Set
        End Property
        
        Public Property S508RataN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S508RataNColumn), Me.dt760_178.S508RataNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_178.S508RataNColumn), Value, Me.dt760_178.S508RataNColumn.ColumnName)
            End Set
        End Property
        
        Public Property S508ImpRata() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S508ImpRataColumn), Me.dt760_178.S508ImpRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_178.S508ImpRataColumn), Value, Me.dt760_178.S508ImpRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S508ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S508ImpRataColumn), Me.dt760_178.S508ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S509Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S509AnnoColumn), Me.dt760_178.S509AnnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_178.S509AnnoColumn), Value, Me.dt760_178.S509AnnoColumn.ColumnName)
            End Set
        End Property
        
        Public Property S509Periodo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S509PeriodoColumn), Me.dt760_178.S509PeriodoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_178.S509PeriodoColumn), Value, Me.dt760_178.S509PeriodoColumn.ColumnName)
            End Set
        End Property
        
        Public Property S509TotSpesa() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S509TotSpesaColumn), Me.dt760_178.S509TotSpesaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_178.S509TotSpesaColumn), Value, Me.dt760_178.S509TotSpesaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S509TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S509TotSpesaColumn), Me.dt760_178.S509TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S509SpesaMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S509SpesaManColumn), Me.dt760_178.S509SpesaManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_178.S509SpesaManColumn), Value, Me.dt760_178.S509SpesaManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S509SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S509SpesaManColumn), Me.dt760_178.S509SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S509Detraz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S509DetrazColumn), Me.dt760_178.S509DetrazColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_178.S509DetrazColumn), Value, Me.dt760_178.S509DetrazColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S509Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S509DetrazColumn), Me.dt760_178.S509DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S509RateAnn() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S509RateAnnColumn), Me.dt760_178.S509RateAnnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_178.S509RateAnnColumn), Value, Me.dt760_178.S509RateAnnColumn.ColumnName)
            End Set
        End Property
        
        Public Property S509RataN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S509RataNColumn), Me.dt760_178.S509RataNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_178.S509RataNColumn), Value, Me.dt760_178.S509RataNColumn.ColumnName)
            End Set
        End Property
        
        Public Property S509ImpRata() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S509ImpRataColumn), Me.dt760_178.S509ImpRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_178.S509ImpRataColumn), Value, Me.dt760_178.S509ImpRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S509ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S509ImpRataColumn), Me.dt760_178.S509ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S510Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S510AnnoColumn), Me.dt760_178.S510AnnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_178.S510AnnoColumn), Value, Me.dt760_178.S510AnnoColumn.ColumnName)
            End Set
        End Property
        
        Public Property S510Periodo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S510PeriodoColumn), Me.dt760_178.S510PeriodoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_178.S510PeriodoColumn), Value, Me.dt760_178.S510PeriodoColumn.ColumnName)
            End Set
        End Property
        
        Public Property S510TotSpesa() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S510TotSpesaColumn), Me.dt760_178.S510TotSpesaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_178.S510TotSpesaColumn), Value, Me.dt760_178.S510TotSpesaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S510TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S510TotSpesaColumn), Me.dt760_178.S510TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S510SpesaMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S510SpesaManColumn), Me.dt760_178.S510SpesaManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_178.S510SpesaManColumn), Value, Me.dt760_178.S510SpesaManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S510SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S510SpesaManColumn), Me.dt760_178.S510SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S510Detraz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S510DetrazColumn), Me.dt760_178.S510DetrazColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_178.S510DetrazColumn), Value, Me.dt760_178.S510DetrazColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S510Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S510DetrazColumn), Me.dt760_178.S510DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S510RateAnn() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S510RateAnnColumn), Me.dt760_178.S510RateAnnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_178.S510RateAnnColumn), Value, Me.dt760_178.S510RateAnnColumn.ColumnName)
            End Set
        End Property
        
        Public Property S510RataN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S510RataNColumn), Me.dt760_178.S510RataNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_178.S510RataNColumn), Value, Me.dt760_178.S510RataNColumn.ColumnName)
            End Set
        End Property
        
        Public Property S510ImpRata() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S510ImpRataColumn), Me.dt760_178.S510ImpRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_178.S510ImpRataColumn), Value, Me.dt760_178.S510ImpRataColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
