Option Strict Off
Option Explicit On

Partial Public Class ds760_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property DatVarOmn() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DatVarOmnColumn), Me.dt760_088.DatVarOmnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.DatVarOmnColumn), value, Me.dt760_088.DatVarOmnColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarOmn() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.OraVarOmnColumn), Me.dt760_088.OraVarOmnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.OraVarOmnColumn), value, Me.dt760_088.OraVarOmnColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarPerd() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DatVarPerdColumn), Me.dt760_088.DatVarPerdColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.DatVarPerdColumn), value, Me.dt760_088.DatVarPerdColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarPerd() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.OraVarPerdColumn), Me.dt760_088.OraVarPerdColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.OraVarPerdColumn), value, Me.dt760_088.OraVarPerdColumn.ColumnName)
            End Set
        End Property
        
        Public Property NoTrasfDaF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.NoTrasfDaF24Column), Me.dt760_088.NoTrasfDaF24Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.NoTrasfDaF24Column), value, Me.dt760_088.NoTrasfDaF24Column.ColumnName)
            End Set
        End Property
        
        Public Property Var_DataF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.Var_DataF24Column), Me.dt760_088.Var_DataF24Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.Var_DataF24Column), value, Me.dt760_088.Var_DataF24Column.ColumnName)
            End Set
        End Property
        
        Public Property Var_OraF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.Var_OraF24Column), Me.dt760_088.Var_OraF24Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.Var_OraF24Column), value, Me.dt760_088.Var_OraF24Column.ColumnName)
            End Set
        End Property
        
        Public Property DatVarTraIva() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DatVarTraIvaColumn), Me.dt760_088.DatVarTraIvaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.DatVarTraIvaColumn), value, Me.dt760_088.DatVarTraIvaColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarTraIva() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.OraVarTraIvaColumn), Me.dt760_088.OraVarTraIvaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.OraVarTraIvaColumn), value, Me.dt760_088.OraVarTraIvaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_DataImp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.Var_DataImpColumn), Me.dt760_088.Var_DataImpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.Var_DataImpColumn), value, Me.dt760_088.Var_DataImpColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_OraImp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.Var_OraImpColumn), Me.dt760_088.Var_OraImpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.Var_OraImpColumn), value, Me.dt760_088.Var_OraImpColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_DataBil() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.Var_DataBilColumn), Me.dt760_088.Var_DataBilColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.Var_DataBilColumn), value, Me.dt760_088.Var_DataBilColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_OraBil() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.Var_OraBilColumn), Me.dt760_088.Var_OraBilColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.Var_OraBilColumn), value, Me.dt760_088.Var_OraBilColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_DataContab() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.Var_DataContabColumn), Me.dt760_088.Var_DataContabColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.Var_DataContabColumn), value, Me.dt760_088.Var_DataContabColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_OraContab() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.Var_OraContabColumn), Me.dt760_088.Var_OraContabColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.Var_OraContabColumn), value, Me.dt760_088.Var_OraContabColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarPaghe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DatVarPagheColumn), Me.dt760_088.DatVarPagheColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.DatVarPagheColumn), value, Me.dt760_088.DatVarPagheColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarPaghe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.OraVarPagheColumn), Me.dt760_088.OraVarPagheColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.OraVarPagheColumn), value, Me.dt760_088.OraVarPagheColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarFornTmp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DatVarFornTmpColumn), Me.dt760_088.DatVarFornTmpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.DatVarFornTmpColumn), value, Me.dt760_088.DatVarFornTmpColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarFornTmp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.OraVarFornTmpColumn), Me.dt760_088.OraVarFornTmpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.OraVarFornTmpColumn), value, Me.dt760_088.OraVarFornTmpColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarFTmp_IRP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DatVarFTmp_IRPColumn), Me.dt760_088.DatVarFTmp_IRPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.DatVarFTmp_IRPColumn), value, Me.dt760_088.DatVarFTmp_IRPColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarFTmp_IRP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.OraVarFTmp_IRPColumn), Me.dt760_088.OraVarFTmp_IRPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.OraVarFTmp_IRPColumn), value, Me.dt760_088.OraVarFTmp_IRPColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarFTmp_CNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DatVarFTmp_CNMColumn), Me.dt760_088.DatVarFTmp_CNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.DatVarFTmp_CNMColumn), value, Me.dt760_088.DatVarFTmp_CNMColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarFTmp_CNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.OraVarFTmp_CNMColumn), Me.dt760_088.OraVarFTmp_CNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.OraVarFTmp_CNMColumn), value, Me.dt760_088.OraVarFTmp_CNMColumn.ColumnName)
            End Set
        End Property
        
        Public Property Provenienza() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.ProvenienzaColumn), Me.dt760_088.ProvenienzaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_088.ProvenienzaColumn), value, Me.dt760_088.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraSocYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_TraSocYesColumn), Me.dt760_088.ChkLst_TraSocYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_TraSocYesColumn), value, Me.dt760_088.ChkLst_TraSocYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraSocNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_TraSocNoColumn), Me.dt760_088.ChkLst_TraSocNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_TraSocNoColumn), value, Me.dt760_088.ChkLst_TraSocNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraSocUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_TraSocUnNecColumn), Me.dt760_088.ChkLst_TraSocUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_TraSocUnNecColumn), value, Me.dt760_088.ChkLst_TraSocUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarSoci() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DatVarSociColumn), Me.dt760_088.DatVarSociColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.DatVarSociColumn), value, Me.dt760_088.DatVarSociColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarSoci() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.OraVarSociColumn), Me.dt760_088.OraVarSociColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.OraVarSociColumn), value, Me.dt760_088.OraVarSociColumn.ColumnName)
            End Set
        End Property
        
        Public Property PeriodoUtDal() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.PeriodoUtDalColumn), Me.dt760_088.PeriodoUtDalColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.PeriodoUtDalColumn), value, Me.dt760_088.PeriodoUtDalColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
