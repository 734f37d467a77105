Option Strict Off
Option Explicit On

Partial Public Class dsAnagrafica760
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_001Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property TitoloInt_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.TitoloInt_IRAPColumn),Me.dt760_001.TitoloInt_IRAPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.TitoloInt_IRAPColumn), value, Me.dt760_001.TitoloInt_IRAPColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_OldTR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldTRColumn),Me.dt760_001.E_OldTRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.E_OldTRColumn), value, Me.dt760_001.E_OldTRColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_OldAcconti() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldAccontiColumn),Me.dt760_001.E_OldAccontiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.E_OldAccontiColumn), value, Me.dt760_001.E_OldAccontiColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_OldTR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldTRColumn),Me.dt760_001.S_OldTRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.S_OldTRColumn), value, Me.dt760_001.S_OldTRColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_OldAcconti() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldAccontiColumn),Me.dt760_001.S_OldAccontiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.S_OldAccontiColumn), value, Me.dt760_001.S_OldAccontiColumn.ColumnName)
            End Set
        End Property
        
        Public Property ModVersEP() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.ModVersEPColumn),Me.dt760_001.ModVersEPColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ModVersEP della tabella 760_001",value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_001.ModVersEPColumn), value, Me.dt760_001.ModVersEPColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property VarLeg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.VarLegColumn),Me.dt760_001.VarLegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.VarLegColumn), value, Me.dt760_001.VarLegColumn.ColumnName)
            End Set
        End Property
        
        Public Property VarFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.VarFisColumn),Me.dt760_001.VarFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.VarFisColumn), value, Me.dt760_001.VarFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_OldI_2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldI_2Column),Me.dt760_001.S_OldI_2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.S_OldI_2Column), value, Me.dt760_001.S_OldI_2Column.ColumnName)
            End Set
        End Property
        
        Public Property S_OldO_2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldO_2Column),Me.dt760_001.S_OldO_2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.S_OldO_2Column), value, Me.dt760_001.S_OldO_2Column.ColumnName)
            End Set
        End Property
        
        Public Property S_OldV_2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldV_2Column),Me.dt760_001.S_OldV_2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.S_OldV_2Column), value, Me.dt760_001.S_OldV_2Column.ColumnName)
            End Set
        End Property
        
        Public Property S_OldOP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldOPColumn),Me.dt760_001.S_OldOPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.S_OldOPColumn), value, Me.dt760_001.S_OldOPColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_OldH() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldHColumn),Me.dt760_001.S_OldHColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.S_OldHColumn), value, Me.dt760_001.S_OldHColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_OldL() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldLColumn),Me.dt760_001.S_OldLColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.S_OldLColumn), value, Me.dt760_001.S_OldLColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_OldT() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldTColumn),Me.dt760_001.S_OldTColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.S_OldTColumn), value, Me.dt760_001.S_OldTColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_OldRS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldRSColumn),Me.dt760_001.S_OldRSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.S_OldRSColumn), value, Me.dt760_001.S_OldRSColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_OldVO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldVOColumn),Me.dt760_001.S_OldVOColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.S_OldVOColumn), value, Me.dt760_001.S_OldVOColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_OldDI() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldDIColumn),Me.dt760_001.S_OldDIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.S_OldDIColumn), value, Me.dt760_001.S_OldDIColumn.ColumnName)
            End Set
        End Property
        
        Public Property AddIRES() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.AddIRESColumn),Me.dt760_001.AddIRESColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.AddIRESColumn), value, Me.dt760_001.AddIRESColumn.ColumnName)
            End Set
        End Property
        
        Public Property ImpresaSociale() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ImpresaSocialeColumn),Me.dt760_001.ImpresaSocialeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.ImpresaSocialeColumn), value, Me.dt760_001.ImpresaSocialeColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_OldDirCam() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldDirCamColumn),Me.dt760_001.S_OldDirCamColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.S_OldDirCamColumn), value, Me.dt760_001.S_OldDirCamColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_OldDirCam() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldDirCamColumn),Me.dt760_001.E_OldDirCamColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.E_OldDirCamColumn), value, Me.dt760_001.E_OldDirCamColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_OldOP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldOPColumn),Me.dt760_001.E_OldOPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.E_OldOPColumn), value, Me.dt760_001.E_OldOPColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_OldDI() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldDIColumn),Me.dt760_001.E_OldDIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.E_OldDIColumn), value, Me.dt760_001.E_OldDIColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_OldVO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldVOColumn),Me.dt760_001.E_OldVOColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.E_OldVOColumn), value, Me.dt760_001.E_OldVOColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodCafCassFisc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodCafCassFiscColumn),Me.dt760_001.CodCafCassFiscColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.CodCafCassFiscColumn), value, Me.dt760_001.CodCafCassFiscColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoOTPImpTelRedd() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.StatoOTPImpTelReddColumn),Me.dt760_001.StatoOTPImpTelReddColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.StatoOTPImpTelReddColumn), value, Me.dt760_001.StatoOTPImpTelReddColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoOTPImpTelIrap() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.StatoOTPImpTelIrapColumn),Me.dt760_001.StatoOTPImpTelIrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.StatoOTPImpTelIrapColumn), value, Me.dt760_001.StatoOTPImpTelIrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoOTPImpTelCNM() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.StatoOTPImpTelCNMColumn),Me.dt760_001.StatoOTPImpTelCNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.StatoOTPImpTelCNMColumn), value, Me.dt760_001.StatoOTPImpTelCNMColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
