Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _IVA_088Row
        Inherits DataRowBase
        
        Public Property ChkLst_RegAgeYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_RegAgeYesColumn), Me.dtIVA_088.ChkLst_RegAgeYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_RegAgeYesColumn), Value, Me.dtIVA_088.ChkLst_RegAgeYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_RegAgeNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_RegAgeNoColumn), Me.dtIVA_088.ChkLst_RegAgeNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_RegAgeNoColumn), Value, Me.dtIVA_088.ChkLst_RegAgeNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_RegAgeUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_RegAgeUnNecColumn), Me.dtIVA_088.ChkLst_RegAgeUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_RegAgeUnNecColumn), Value, Me.dtIVA_088.ChkLst_RegAgeUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AgrConYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_AgrConYesColumn), Me.dtIVA_088.ChkLst_AgrConYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_AgrConYesColumn), Value, Me.dtIVA_088.ChkLst_AgrConYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AgrConNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_AgrConNoColumn), Me.dtIVA_088.ChkLst_AgrConNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_AgrConNoColumn), Value, Me.dtIVA_088.ChkLst_AgrConNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AgrConUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_AgrConUnNecColumn), Me.dtIVA_088.ChkLst_AgrConUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_AgrConUnNecColumn), Value, Me.dtIVA_088.ChkLst_AgrConUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_SpecAgrYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_SpecAgrYesColumn), Me.dtIVA_088.ChkLst_SpecAgrYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_SpecAgrYesColumn), Value, Me.dtIVA_088.ChkLst_SpecAgrYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_SpecAgrNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_SpecAgrNoColumn), Me.dtIVA_088.ChkLst_SpecAgrNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_SpecAgrNoColumn), Value, Me.dtIVA_088.ChkLst_SpecAgrNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_SpecAgrUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_SpecAgrUnNecColumn), Me.dtIVA_088.ChkLst_SpecAgrUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_SpecAgrUnNecColumn), Value, Me.dtIVA_088.ChkLst_SpecAgrUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_OccasYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_OccasYesColumn), Me.dtIVA_088.ChkLst_OccasYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_OccasYesColumn), Value, Me.dtIVA_088.ChkLst_OccasYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_OccasNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_OccasNoColumn), Me.dtIVA_088.ChkLst_OccasNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_OccasNoColumn), Value, Me.dtIVA_088.ChkLst_OccasNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_OccasUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_OccasUnNecColumn), Me.dtIVA_088.ChkLst_OccasUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_OccasUnNecColumn), Value, Me.dtIVA_088.ChkLst_OccasUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_VF54Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_VF54YesColumn), Me.dtIVA_088.ChkLst_VF54YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_VF54YesColumn), Value, Me.dtIVA_088.ChkLst_VF54YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_VF54No() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_VF54NoColumn), Me.dtIVA_088.ChkLst_VF54NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_VF54NoColumn), Value, Me.dtIVA_088.ChkLst_VF54NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_VF54UnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_VF54UnNecColumn), Me.dtIVA_088.ChkLst_VF54UnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_VF54UnNecColumn), Value, Me.dtIVA_088.ChkLst_VF54UnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TrasfYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_TrasfYesColumn), Me.dtIVA_088.ChkLst_TrasfYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_TrasfYesColumn), Value, Me.dtIVA_088.ChkLst_TrasfYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TrasfNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_TrasfNoColumn), Me.dtIVA_088.ChkLst_TrasfNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_TrasfNoColumn), Value, Me.dtIVA_088.ChkLst_TrasfNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TrasfUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_TrasfUnNecColumn), Me.dtIVA_088.ChkLst_TrasfUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_TrasfUnNecColumn), Value, Me.dtIVA_088.ChkLst_TrasfUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_RicTrasfYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_RicTrasfYesColumn), Me.dtIVA_088.ChkLst_RicTrasfYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_RicTrasfYesColumn), Value, Me.dtIVA_088.ChkLst_RicTrasfYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_RicTrasfNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_RicTrasfNoColumn), Me.dtIVA_088.ChkLst_RicTrasfNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_RicTrasfNoColumn), Value, Me.dtIVA_088.ChkLst_RicTrasfNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_RicTrasfUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_RicTrasfUnNecColumn), Me.dtIVA_088.ChkLst_RicTrasfUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_RicTrasfUnNecColumn), Value, Me.dtIVA_088.ChkLst_RicTrasfUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_CompYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_CompYesColumn), Me.dtIVA_088.ChkLst_CompYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_CompYesColumn), Value, Me.dtIVA_088.ChkLst_CompYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_CompNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_CompNoColumn), Me.dtIVA_088.ChkLst_CompNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_CompNoColumn), Value, Me.dtIVA_088.ChkLst_CompNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_CompUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_CompUnNecColumn), Me.dtIVA_088.ChkLst_CompUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_CompUnNecColumn), Value, Me.dtIVA_088.ChkLst_CompUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraInF24Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_TraInF24YesColumn), Me.dtIVA_088.ChkLst_TraInF24YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLst_TraInF24YesColumn), Value, Me.dtIVA_088.ChkLst_TraInF24YesColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
