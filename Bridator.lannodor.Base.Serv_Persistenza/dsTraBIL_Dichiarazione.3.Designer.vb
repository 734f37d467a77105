Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dtBIL_001 As _BIL_001DataTable
        
        Public Property NumRea1() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.NumRea1Column), Me.dtBIL_001.NumRea1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.NumRea1Column), value, Me.dtBIL_001.NumRea1Column.ColumnName)
            End Set
        End Property
        
        Public Property CapSocEuro() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dtBIL_001.CapSocEuroColumn), Me.dtBIL_001.CapSocEuroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtBIL_001.CapSocEuroColumn), value, Me.dtBIL_001.CapSocEuroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CapSocEuro(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dtBIL_001.CapSocEuroColumn), Me.dtBIL_001.CapSocEuroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumAzioni() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dtBIL_001.NumAzioniColumn), Me.dtBIL_001.NumAzioniColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtBIL_001.NumAzioniColumn), value, Me.dtBIL_001.NumAzioniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumAzioni(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dtBIL_001.NumAzioniColumn), Me.dtBIL_001.NumAzioniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SotCapitale() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.SotCapitaleColumn), Me.dtBIL_001.SotCapitaleColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.SotCapitaleColumn), value, Me.dtBIL_001.SotCapitaleColumn.ColumnName)
            End Set
        End Property
        
        Public Property CapVersEuro() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dtBIL_001.CapVersEuroColumn), Me.dtBIL_001.CapVersEuroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtBIL_001.CapVersEuroColumn), value, Me.dtBIL_001.CapVersEuroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CapVersEuro(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dtBIL_001.CapVersEuroColumn), Me.dtBIL_001.CapVersEuroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ComCamCom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.ComCamComColumn), Me.dtBIL_001.ComCamComColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.ComCamComColumn), value, Me.dtBIL_001.ComCamComColumn.ColumnName)
            End Set
        End Property
        
        Public Property NomeTrib() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.NomeTribColumn), Me.dtBIL_001.NomeTribColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.NomeTribColumn), value, Me.dtBIL_001.NomeTribColumn.ColumnName)
            End Set
        End Property
        
        Public Property QuotaBorsa() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.QuotaBorsaColumn), Me.dtBIL_001.QuotaBorsaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.QuotaBorsaColumn), value, Me.dtBIL_001.QuotaBorsaColumn.ColumnName)
            End Set
        End Property
        
        Public Property AlboCooperativo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.AlboCooperativoColumn), Me.dtBIL_001.AlboCooperativoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.AlboCooperativoColumn), value, Me.dtBIL_001.AlboCooperativoColumn.ColumnName)
            End Set
        End Property
        
        Public Property SocDir() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.SocDirColumn), Me.dtBIL_001.SocDirColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.SocDirColumn), value, Me.dtBIL_001.SocDirColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodiceAtti() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.CodiceAttiColumn), Me.dtBIL_001.CodiceAttiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.CodiceAttiColumn), value, Me.dtBIL_001.CodiceAttiColumn.ColumnName)
            End Set
        End Property
        
        Public Property DescrAtt() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.DescrAttColumn), Me.dtBIL_001.DescrAttColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.DescrAttColumn), value, Me.dtBIL_001.DescrAttColumn.ColumnName)
            End Set
        End Property
        
        Public Property DenomCapo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.DenomCapoColumn), Me.dtBIL_001.DenomCapoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.DenomCapoColumn), value, Me.dtBIL_001.DenomCapoColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodEst() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.CodEstColumn), Me.dtBIL_001.CodEstColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.CodEstColumn), value, Me.dtBIL_001.CodEstColumn.ColumnName)
            End Set
        End Property
        
        Public Property Estero() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.EsteroColumn), Me.dtBIL_001.EsteroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.EsteroColumn), value, Me.dtBIL_001.EsteroColumn.ColumnName)
            End Set
        End Property
        
        Public Property IndicazioneXBRL() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtBIL_001.IndicazioneXBRLColumn), Me.dtBIL_001.IndicazioneXBRLColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(Me.dtBIL_001.IndicazioneXBRLColumn), value, Me.dtBIL_001.IndicazioneXBRLColumn.ColumnName)
            End Set
        End Property
        
        Public Property SocLiquida() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.SocLiquidaColumn), Me.dtBIL_001.SocLiquidaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.SocLiquidaColumn), value, Me.dtBIL_001.SocLiquidaColumn.ColumnName)
            End Set
        End Property
        
        Public Property SocUnico() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.SocUnicoColumn), Me.dtBIL_001.SocUnicoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.SocUnicoColumn), value, Me.dtBIL_001.SocUnicoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Filler02() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.Filler02Column), Me.dtBIL_001.Filler02Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.Filler02Column), value, Me.dtBIL_001.Filler02Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler03() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.Filler03Column), Me.dtBIL_001.Filler03Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.Filler03Column), value, Me.dtBIL_001.Filler03Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler04() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.Filler04Column), Me.dtBIL_001.Filler04Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.Filler04Column), value, Me.dtBIL_001.Filler04Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler05() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.Filler05Column), Me.dtBIL_001.Filler05Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.Filler05Column), value, Me.dtBIL_001.Filler05Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler06() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.Filler06Column), Me.dtBIL_001.Filler06Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.Filler06Column), value, Me.dtBIL_001.Filler06Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler07() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.Filler07Column), Me.dtBIL_001.Filler07Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.Filler07Column), value, Me.dtBIL_001.Filler07Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler08() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.Filler08Column), Me.dtBIL_001.Filler08Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.Filler08Column), value, Me.dtBIL_001.Filler08Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
