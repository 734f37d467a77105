Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _BIL_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        '''<summary>
        '''Gets or sets the value of the 'CreazioneBil' column.
        '''</summary>
        Public Property CreazioneBil() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.CreazioneBilColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.CreazioneBilColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'CreazioneConsorzi' column.
        '''</summary>
        Public Property CreazioneConsorzi() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.CreazioneConsorziColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.CreazioneConsorziColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'CreazioneRelaGest' column.
        '''</summary>
        Public Property CreazioneRelaGest() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.CreazioneRelaGestColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.CreazioneRelaGestColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'CreazioneRelaColl' column.
        '''</summary>
        Public Property CreazioneRelaColl() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.CreazioneRelaCollColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.CreazioneRelaCollColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'CreazioneRelaRevi' column.
        '''</summary>
        Public Property CreazioneRelaRevi() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.CreazioneRelaReviColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.CreazioneRelaReviColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'CreazioneVerbale' column.
        '''</summary>
        Public Property CreazioneVerbale() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.CreazioneVerbaleColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.CreazioneVerbaleColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'CreazioneVerbAppr' column.
        '''</summary>
        Public Property CreazioneVerbAppr() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.CreazioneVerbApprColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.CreazioneVerbApprColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'CreazioneVerbDese' column.
        '''</summary>
        Public Property CreazioneVerbDese() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.CreazioneVerbDeseColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.CreazioneVerbDeseColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'CreazioneNotaDepo' column.
        '''</summary>
        Public Property CreazioneNotaDepo() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.CreazioneNotaDepoColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.CreazioneNotaDepoColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'CreazioneNotaInte' column.
        '''</summary>
        Public Property CreazioneNotaInte() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.CreazioneNotaInteColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.CreazioneNotaInteColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'CreazioneXbrl' column.
        '''</summary>
        Public Property CreazioneXbrl() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.CreazioneXbrlColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.CreazioneXbrlColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'MailBilancio' column.
        '''</summary>
        Public Property MailBilancio() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.MailBilancioColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.MailBilancioColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'MailConsorzi' column.
        '''</summary>
        Public Property MailConsorzi() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.MailConsorziColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.MailConsorziColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'MailRelaGest' column.
        '''</summary>
        Public Property MailRelaGest() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.MailRelaGestColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.MailRelaGestColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'MailRelaColl' column.
        '''</summary>
        Public Property MailRelaColl() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.MailRelaCollColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.MailRelaCollColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'MailRevisore' column.
        '''</summary>
        Public Property MailRevisore() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.MailRevisoreColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.MailRevisoreColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'MailVerbale' column.
        '''</summary>
        Public Property MailVerbale() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.MailVerbaleColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.MailVerbaleColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'MailVerbAppr' column.
        '''</summary>
        Public Property MailVerbAppr() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.MailVerbApprColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.MailVerbApprColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'MailVerbCdA' column.
        '''</summary>
        Public Property MailVerbCdA() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.MailVerbCdAColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.MailVerbCdAColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'MailVerbNomi' column.
        '''</summary>
        Public Property MailVerbNomi() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.MailVerbNomiColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.MailVerbNomiColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'MailVerbDese' column.
        '''</summary>
        Public Property MailVerbDese() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.MailVerbDeseColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.MailVerbDeseColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'MailNotaDepo' column.
        '''</summary>
        Public Property MailNotaDepo() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.MailNotaDepoColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.MailNotaDepoColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'MailIstanzaXBRL' column.
        '''</summary>
        Public Property MailIstanzaXBRL() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.MailIstanzaXBRLColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.MailIstanzaXBRLColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'MailInviataAnaBil' column.
        '''</summary>
        Public Property MailInviataAnaBil() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.MailInviataAnaBilColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.MailInviataAnaBilColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'TrasTracont' column.
        '''</summary>
        Public Property TrasTracont() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.TrasTracontColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.TrasTracontColumn, value)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value of the 'CoopMutuaPrev' column.
        '''</summary>
        Public Property CoopMutuaPrev() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_088.CoopMutuaPrevColumn)
            End Get
            Set
                Me.SetField(Me.dtBIL_088.CoopMutuaPrevColumn, value)
            End Set
        End Property
        
    End Class
    
End Class
