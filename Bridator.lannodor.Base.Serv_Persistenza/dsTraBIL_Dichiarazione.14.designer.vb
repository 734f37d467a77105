Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property CommentoCIV() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.CommentoCIVColumn), Me.dtBIL_005.CommentoCIVColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_005.CommentoCIVColumn), value, Me.dtBIL_005.CommentoCIVColumn.ColumnName)
            End Set
        End Property
        
        Public Property CommentoC() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.CommentoCColumn), Me.dtBIL_005.CommentoCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_005.CommentoCColumn), value, Me.dtBIL_005.CommentoCColumn.ColumnName)
            End Set
        End Property
        
        Public Property IntroD() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.IntroDColumn), Me.dtBIL_005.IntroDColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_005.IntroDColumn), value, Me.dtBIL_005.IntroDColumn.ColumnName)
            End Set
        End Property
        
        Public Property D() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.DColumn), Me.dtBIL_005.DColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.DColumn), value, Me.dtBIL_005.DColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.DColumn), Me.dtBIL_005.DColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarD() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.VarDColumn), Me.dtBIL_005.VarDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.VarDColumn), value, Me.dtBIL_005.VarDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarD(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.VarDColumn), Me.dtBIL_005.VarDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RateiAttivi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.RateiAttiviColumn), Me.dtBIL_005.RateiAttiviColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.RateiAttiviColumn), value, Me.dtBIL_005.RateiAttiviColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RateiAttivi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.RateiAttiviColumn), Me.dtBIL_005.RateiAttiviColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarRateiAttivi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.VarRateiAttiviColumn), Me.dtBIL_005.VarRateiAttiviColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.VarRateiAttiviColumn), value, Me.dtBIL_005.VarRateiAttiviColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarRateiAttivi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.VarRateiAttiviColumn), Me.dtBIL_005.VarRateiAttiviColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RiscontiAttivi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.RiscontiAttiviColumn), Me.dtBIL_005.RiscontiAttiviColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.RiscontiAttiviColumn), value, Me.dtBIL_005.RiscontiAttiviColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RiscontiAttivi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.RiscontiAttiviColumn), Me.dtBIL_005.RiscontiAttiviColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarRiscontiAttivi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.VarRiscontiAttiviColumn), Me.dtBIL_005.VarRiscontiAttiviColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.VarRiscontiAttiviColumn), value, Me.dtBIL_005.VarRiscontiAttiviColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarRiscontiAttivi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.VarRiscontiAttiviColumn), Me.dtBIL_005.VarRiscontiAttiviColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q_D() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_DColumn), Me.dtBIL_005.Q_DColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.Q_DColumn), value, Me.dtBIL_005.Q_DColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_D(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_DColumn), Me.dtBIL_005.Q_DColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IncludiDettD() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.IncludiDettDColumn), Me.dtBIL_005.IncludiDettDColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_005.IncludiDettDColumn), value, Me.dtBIL_005.IncludiDettDColumn.ColumnName)
            End Set
        End Property
        
        Public Property TotDettD() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.TotDettDColumn), Me.dtBIL_005.TotDettDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.TotDettDColumn), value, Me.dtBIL_005.TotDettDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotDettD(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.TotDettDColumn), Me.dtBIL_005.TotDettDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q_TotDettD() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_TotDettDColumn), Me.dtBIL_005.Q_TotDettDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.Q_TotDettDColumn), value, Me.dtBIL_005.Q_TotDettDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_TotDettD(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_TotDettDColumn), Me.dtBIL_005.Q_TotDettDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CommentoD() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.CommentoDColumn), Me.dtBIL_005.CommentoDColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_005.CommentoDColumn), value, Me.dtBIL_005.CommentoDColumn.ColumnName)
            End Set
        End Property
        
        Public Property IntroOneri() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.IntroOneriColumn), Me.dtBIL_005.IntroOneriColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_005.IntroOneriColumn), value, Me.dtBIL_005.IntroOneriColumn.ColumnName)
            End Set
        End Property
        
        Public Property BI1Oneri() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI1OneriColumn), Me.dtBIL_005.BI1OneriColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.BI1OneriColumn), value, Me.dtBIL_005.BI1OneriColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI1Oneri(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI1OneriColumn), Me.dtBIL_005.BI1OneriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI2Oneri() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI2OneriColumn), Me.dtBIL_005.BI2OneriColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.BI2OneriColumn), value, Me.dtBIL_005.BI2OneriColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI2Oneri(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI2OneriColumn), Me.dtBIL_005.BI2OneriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI3Oneri() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI3OneriColumn), Me.dtBIL_005.BI3OneriColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.BI3OneriColumn), value, Me.dtBIL_005.BI3OneriColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI3Oneri(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI3OneriColumn), Me.dtBIL_005.BI3OneriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI4Oneri() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI4OneriColumn), Me.dtBIL_005.BI4OneriColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.BI4OneriColumn), value, Me.dtBIL_005.BI4OneriColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI4Oneri(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI4OneriColumn), Me.dtBIL_005.BI4OneriColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
