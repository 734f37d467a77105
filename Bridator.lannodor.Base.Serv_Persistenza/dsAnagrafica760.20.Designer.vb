Partial Public Class dsAnagrafica760
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Var_DataImp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.Var_DataImpColumn), dt760_088.Var_DataImpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.Var_DataImpColumn), value, dt760_088.Var_DataImpColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Var_OraImp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.Var_OraImpColumn), dt760_088.Var_OraImpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.Var_OraImpColumn), value, dt760_088.Var_OraImpColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Var_DataBil() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.Var_DataBilColumn), dt760_088.Var_DataBilColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.Var_DataBilColumn), value, dt760_088.Var_DataBilColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Var_OraBil() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.Var_OraBilColumn), dt760_088.Var_OraBilColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.Var_OraBilColumn), value, dt760_088.Var_OraBilColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Var_DataContab() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.Var_DataContabColumn), dt760_088.Var_DataContabColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.Var_DataContabColumn), value, dt760_088.Var_DataContabColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Var_OraContab() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.Var_OraContabColumn), dt760_088.Var_OraContabColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.Var_OraContabColumn), value, dt760_088.Var_OraContabColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatVarPaghe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DatVarPagheColumn), dt760_088.DatVarPagheColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.DatVarPagheColumn), value, dt760_088.DatVarPagheColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OraVarPaghe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.OraVarPagheColumn), dt760_088.OraVarPagheColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.OraVarPagheColumn), value, dt760_088.OraVarPagheColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatVarFornTmp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DatVarFornTmpColumn), dt760_088.DatVarFornTmpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.DatVarFornTmpColumn), value, dt760_088.DatVarFornTmpColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OraVarFornTmp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.OraVarFornTmpColumn), dt760_088.OraVarFornTmpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.OraVarFornTmpColumn), value, dt760_088.OraVarFornTmpColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatVarFTmp_IRP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DatVarFTmp_IRPColumn), dt760_088.DatVarFTmp_IRPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.DatVarFTmp_IRPColumn), value, dt760_088.DatVarFTmp_IRPColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OraVarFTmp_IRP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.OraVarFTmp_IRPColumn), dt760_088.OraVarFTmp_IRPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.OraVarFTmp_IRPColumn), value, dt760_088.OraVarFTmp_IRPColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatVarFTmp_CNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DatVarFTmp_CNMColumn), dt760_088.DatVarFTmp_CNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.DatVarFTmp_CNMColumn), value, dt760_088.DatVarFTmp_CNMColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OraVarFTmp_CNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.OraVarFTmp_CNMColumn), dt760_088.OraVarFTmp_CNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.OraVarFTmp_CNMColumn), value, dt760_088.OraVarFTmp_CNMColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provenienza() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.ProvenienzaColumn), dt760_088.ProvenienzaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ProvenienzaColumn), value, dt760_088.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChkLst_TraSocYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_TraSocYesColumn), dt760_088.ChkLst_TraSocYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_TraSocYesColumn), value, dt760_088.ChkLst_TraSocYesColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChkLst_TraSocNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_TraSocNoColumn), dt760_088.ChkLst_TraSocNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_TraSocNoColumn), value, dt760_088.ChkLst_TraSocNoColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChkLst_TraSocUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_TraSocUnNecColumn), dt760_088.ChkLst_TraSocUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_TraSocUnNecColumn), value, dt760_088.ChkLst_TraSocUnNecColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatVarSoci() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DatVarSociColumn), dt760_088.DatVarSociColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.DatVarSociColumn), value, dt760_088.DatVarSociColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OraVarSoci() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.OraVarSociColumn), dt760_088.OraVarSociColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.OraVarSociColumn), value, dt760_088.OraVarSociColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PeriodoUtDal() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.PeriodoUtDalColumn), dt760_088.PeriodoUtDalColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.PeriodoUtDalColumn), value, dt760_088.PeriodoUtDalColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PeriodoUtAl() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.PeriodoUtAlColumn), dt760_088.PeriodoUtAlColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.PeriodoUtAlColumn), value, dt760_088.PeriodoUtAlColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChkLst_TraImpCalc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.ChkLst_TraImpCalcColumn), dt760_088.ChkLst_TraImpCalcColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ChkLst_TraImpCalc della tabella 760_088", value.ToString()))
                Else
                    Me.SetField(Me(Me.dt760_088.ChkLst_TraImpCalcColumn), value, dt760_088.ChkLst_TraImpCalcColumn.ColumnName)
                End If
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumE_TSezT50() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.NumE_TSezT50Column), dt760_088.NumE_TSezT50Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.NumE_TSezT50Column), value, dt760_088.NumE_TSezT50Column.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num_TerRF() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.Num_TerRFColumn), dt760_088.Num_TerRFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.Num_TerRFColumn), value, dt760_088.Num_TerRFColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num_FabRF() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.Num_FabRFColumn), dt760_088.Num_FabRFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.Num_FabRFColumn), value, dt760_088.Num_FabRFColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StabOrg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.StabOrgColumn), dt760_088.StabOrgColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StabOrgColumn), value, dt760_088.StabOrgColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SocNoRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.SocNoResColumn), dt760_088.SocNoResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.SocNoResColumn), value, dt760_088.SocNoResColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
