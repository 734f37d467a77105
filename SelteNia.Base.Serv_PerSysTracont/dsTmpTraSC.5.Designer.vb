Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802RFSocDataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As Global.System.Data.DataColumn) As String
            Get
                Return CType(dc.ExtendedProperties("ExtDescrizioneOrg"),String)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class X802RFSocRow
        Inherits Global.System.Data.DataRow
        
        Private dtX802RFSoc As X802RFSocDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dtX802RFSoc = CType(Me.Table,X802RFSocDataTable)
        End Sub
        
        Public Property X802_DB7602023TCO() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_DB7602023TCOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RFSoc.X802_DB7602023TCOColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_DB7602023TCOColumn) = Left(value, 0)
                End If
            End Set
        End Property
        
        Public Property X802_FLAG() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_FLAGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RFSoc.X802_FLAGColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_FLAGColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_Chiave() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_ChiaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RFSoc.X802_ChiaveColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_ChiaveColumn) = Left(value, 2)
                End If
            End Set
        End Property
        
        Public Property X802_CodFis() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CodFisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RFSoc.X802_CodFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CodFisColumn) = Left(value, 11)
                End If
            End Set
        End Property
        
        Public Property X802_SubIns() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_SubInsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RFSoc.X802_SubInsColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_SubInsColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_IniPer() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_IniPerColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(CType(0,Long))
                End Try
            End Get
            Set
                If (value = New Date(CType(0,Long))) Then
                    Me(Me.dtX802RFSoc.X802_IniPerColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_IniPerColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_FinPer() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_FinPerColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(CType(0,Long))
                End Try
            End Get
            Set
                If (value = New Date(CType(0,Long))) Then
                    Me(Me.dtX802RFSoc.X802_FinPerColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_FinPerColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Simulazione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_SimulazioneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX802RFSoc.X802_SimulazioneColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_SimulazioneColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_TipoDich() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_TipoDichColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RFSoc.X802_TipoDichColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_TipoDichColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_SocEnte() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_SocEnteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_SocEnteColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_SocEnteColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_RipCodif() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RipCodifColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX802RFSoc.X802_RipCodifColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RipCodifColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F1DesAt() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_F1DesAtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RFSoc.X802_F1DesAtColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F1DesAtColumn) = Left(value, 46)
                End If
            End Set
        End Property
        
        Public Property X802_F1Codif() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_F1CodifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RFSoc.X802_F1CodifColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F1CodifColumn) = Left(value, 6)
                End If
            End Set
        End Property
        
        Public Property X802_TraStudi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_TraStudiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX802RFSoc.X802_TraStudiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_TraStudiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_CausaEsclStudi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CausaEsclStudiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_CausaEsclStudiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CausaEsclStudiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarAtt() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAttColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX802RFSoc.X802_VarAttColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAttColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_CodCom() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CodComColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RFSoc.X802_CodComColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CodComColumn) = Left(value, 4)
                End If
            End Set
        End Property
        
        Public Property X802_ComAt() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_ComAtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RFSoc.X802_ComAtColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_ComAtColumn) = Left(value, 28)
                End If
            End Set
        End Property
        
        Public Property X802_ProAt() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_ProAtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RFSoc.X802_ProAtColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_ProAtColumn) = Left(value, 2)
                End If
            End Set
        End Property
        
        Public Property X802_IndAt() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_IndAtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RFSoc.X802_IndAtColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_IndAtColumn) = Left(value, 30)
                End If
            End Set
        End Property
        
        Public Property X802_CapAt() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CapAtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RFSoc.X802_CapAtColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CapAtColumn) = Left(value, 5)
                End If
            End Set
        End Property
        
        Public Property X802_PatrimonioNetto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_PatrimonioNettoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_PatrimonioNettoColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_PatrimonioNettoColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_UtileLordo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_UtileLordoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_UtileLordoColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_UtileLordoColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_UtileEserc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_UtileEsercColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_UtileEsercColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_UtileEsercColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_PerditaLordo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_PerditaLordoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_PerditaLordoColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_PerditaLordoColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_PerditaEserc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_PerditaEsercColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_PerditaEsercColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_PerditaEsercColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_S01_c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S01_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S01_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S01_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S01_c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S01_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S01_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S01_c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S02_c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S02_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S02_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S02_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S02_c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S02_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S02_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S02_c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S03_c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S03_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S03_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S03_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S03_c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S03_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S03_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S03_c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S04_c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S04_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S04_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S04_c1Column) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
