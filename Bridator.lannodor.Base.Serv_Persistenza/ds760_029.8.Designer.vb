Option Strict Off
Option Explicit On

Partial Public Class ds760_029
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_029Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property CredImpRU_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.CredImpRU_PColumn), Me.dt760_029.CredImpRU_PColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.CredImpRU_PColumn), Value, Me.dt760_029.CredImpRU_PColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CredImpRU_P(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.CredImpRU_PColumn), Me.dt760_029.CredImpRU_PColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EccPrecDic_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.EccPrecDic_PColumn), Me.dt760_029.EccPrecDic_PColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.EccPrecDic_PColumn), Value, Me.dt760_029.EccPrecDic_PColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EccPrecDic_P(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.EccPrecDic_PColumn), Me.dt760_029.EccPrecDic_PColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EccCompF24_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.EccCompF24_PColumn), Me.dt760_029.EccCompF24_PColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.EccCompF24_PColumn), Value, Me.dt760_029.EccCompF24_PColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EccCompF24_P(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.EccCompF24_PColumn), Me.dt760_029.EccCompF24_PColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AccEcc_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.AccEcc_PColumn), Me.dt760_029.AccEcc_PColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.AccEcc_PColumn), Value, Me.dt760_029.AccEcc_PColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AccEcc_P(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.AccEcc_PColumn), Me.dt760_029.AccEcc_PColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IresDeb_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.IresDeb_PColumn), Me.dt760_029.IresDeb_PColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.IresDeb_PColumn), Value, Me.dt760_029.IresDeb_PColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IresDeb_P(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.IresDeb_PColumn), Me.dt760_029.IresDeb_PColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IresCre_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.IresCre_PColumn), Me.dt760_029.IresCre_PColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.IresCre_PColumn), Value, Me.dt760_029.IresCre_PColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IresCre_P(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.IresCre_PColumn), Me.dt760_029.IresCre_PColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N6DaRH9_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRH9_IresColumn), Me.dt760_029.N6DaRH9_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N6DaRH9_IresColumn), Value, Me.dt760_029.N6DaRH9_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N6DaRH9_Ires(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRH9_IresColumn), Me.dt760_029.N6DaRH9_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S430Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_029.S430FlagColumn), Me.dt760_029.S430FlagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.S430FlagColumn), Value, Me.dt760_029.S430FlagColumn.ColumnName)
            End Set
        End Property
        
        Public Property S430() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_029.S430Column), Me.dt760_029.S430Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.S430Column), Value, Me.dt760_029.S430Column.ColumnName)
            End Set
        End Property
        
        Public Property Q43c17Man() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c17ManColumn), Me.dt760_029.Q43c17ManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q43c17ManColumn), Value, Me.dt760_029.Q43c17ManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43c17Man(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c17ManColumn), Me.dt760_029.Q43c17ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q43c17EccRV() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c17EccRVColumn), Me.dt760_029.Q43c17EccRVColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q43c17EccRVColumn), Value, Me.dt760_029.Q43c17EccRVColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43c17EccRV(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c17EccRVColumn), Me.dt760_029.Q43c17EccRVColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N18DaRU() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N18DaRUColumn), Me.dt760_029.N18DaRUColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N18DaRUColumn), Value, Me.dt760_029.N18DaRUColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N18DaRU(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N18DaRUColumn), Me.dt760_029.N18DaRUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N18DaRS() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N18DaRSColumn), Me.dt760_029.N18DaRSColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N18DaRSColumn), Value, Me.dt760_029.N18DaRSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N18DaRS(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N18DaRSColumn), Me.dt760_029.N18DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumModZES() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_029.NumModZESColumn), Me.dt760_029.NumModZESColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.NumModZESColumn), Value, Me.dt760_029.NumModZESColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_029.Sys_NumArcColumn), Me.dt760_029.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Sys_NumArcColumn), Value, Me.dt760_029.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_029.Sys_IdentityColumn), Me.dt760_029.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Sys_IdentityColumn), Value, Me.dt760_029.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_029.Sys_NumDicColumn), Me.dt760_029.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Sys_NumDicColumn), Value, Me.dt760_029.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
