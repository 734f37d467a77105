Option Strict Off
Option Explicit On

Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ChkLst_FornCNMYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_FornCNMYesColumn), Me.dt760_088.ChkLst_FornCNMYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_FornCNMYesColumn), value, Me.dt760_088.ChkLst_FornCNMYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_FornCNMNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_FornCNMNoColumn), Me.dt760_088.ChkLst_FornCNMNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_FornCNMNoColumn), value, Me.dt760_088.ChkLst_FornCNMNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_FornCNMUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_FornCNMUnNecColumn), Me.dt760_088.ChkLst_FornCNMUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_FornCNMUnNecColumn), value, Me.dt760_088.ChkLst_FornCNMUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro01Cod() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro01CodColumn), Me.dt760_088.ChkLst_Altro01CodColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro01CodColumn), value, Me.dt760_088.ChkLst_Altro01CodColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro01Dex() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro01DexColumn), Me.dt760_088.ChkLst_Altro01DexColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro01DexColumn), value, Me.dt760_088.ChkLst_Altro01DexColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro01Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro01YesColumn), Me.dt760_088.ChkLst_Altro01YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro01YesColumn), value, Me.dt760_088.ChkLst_Altro01YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro01No() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro01NoColumn), Me.dt760_088.ChkLst_Altro01NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro01NoColumn), value, Me.dt760_088.ChkLst_Altro01NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro02Cod() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro02CodColumn), Me.dt760_088.ChkLst_Altro02CodColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro02CodColumn), value, Me.dt760_088.ChkLst_Altro02CodColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro02Dex() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro02DexColumn), Me.dt760_088.ChkLst_Altro02DexColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro02DexColumn), value, Me.dt760_088.ChkLst_Altro02DexColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro02Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro02YesColumn), Me.dt760_088.ChkLst_Altro02YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro02YesColumn), value, Me.dt760_088.ChkLst_Altro02YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro02No() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro02NoColumn), Me.dt760_088.ChkLst_Altro02NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro02NoColumn), value, Me.dt760_088.ChkLst_Altro02NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro03Cod() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro03CodColumn), Me.dt760_088.ChkLst_Altro03CodColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro03CodColumn), value, Me.dt760_088.ChkLst_Altro03CodColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro03Dex() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro03DexColumn), Me.dt760_088.ChkLst_Altro03DexColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro03DexColumn), value, Me.dt760_088.ChkLst_Altro03DexColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro03Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro03YesColumn), Me.dt760_088.ChkLst_Altro03YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro03YesColumn), value, Me.dt760_088.ChkLst_Altro03YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro03No() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro03NoColumn), Me.dt760_088.ChkLst_Altro03NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro03NoColumn), value, Me.dt760_088.ChkLst_Altro03NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro04Cod() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro04CodColumn), Me.dt760_088.ChkLst_Altro04CodColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro04CodColumn), value, Me.dt760_088.ChkLst_Altro04CodColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro04Dex() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro04DexColumn), Me.dt760_088.ChkLst_Altro04DexColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro04DexColumn), value, Me.dt760_088.ChkLst_Altro04DexColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro04Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro04YesColumn), Me.dt760_088.ChkLst_Altro04YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro04YesColumn), value, Me.dt760_088.ChkLst_Altro04YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro04No() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro04NoColumn), Me.dt760_088.ChkLst_Altro04NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro04NoColumn), value, Me.dt760_088.ChkLst_Altro04NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro05Cod() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro05CodColumn), Me.dt760_088.ChkLst_Altro05CodColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro05CodColumn), value, Me.dt760_088.ChkLst_Altro05CodColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro05Dex() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro05DexColumn), Me.dt760_088.ChkLst_Altro05DexColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro05DexColumn), value, Me.dt760_088.ChkLst_Altro05DexColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro05Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro05YesColumn), Me.dt760_088.ChkLst_Altro05YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro05YesColumn), value, Me.dt760_088.ChkLst_Altro05YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro05No() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro05NoColumn), Me.dt760_088.ChkLst_Altro05NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro05NoColumn), value, Me.dt760_088.ChkLst_Altro05NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro06Cod() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro06CodColumn), Me.dt760_088.ChkLst_Altro06CodColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro06CodColumn), value, Me.dt760_088.ChkLst_Altro06CodColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro06Dex() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro06DexColumn), Me.dt760_088.ChkLst_Altro06DexColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro06DexColumn), value, Me.dt760_088.ChkLst_Altro06DexColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro06Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro06YesColumn), Me.dt760_088.ChkLst_Altro06YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro06YesColumn), value, Me.dt760_088.ChkLst_Altro06YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro06No() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_Altro06NoColumn), Me.dt760_088.ChkLst_Altro06NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_Altro06NoColumn), value, Me.dt760_088.ChkLst_Altro06NoColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
