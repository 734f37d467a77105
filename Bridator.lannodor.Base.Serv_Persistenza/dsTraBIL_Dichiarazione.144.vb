Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

#Region "Classe dtBIL_088Row"

    Partial Public Class _BIL_088Row
        Inherits DataRowBase

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property VerbApprWGenCon() As String
            Get
                ' The indexer passes on the raw stored value, which is DBNull.Value for an empty
                ' field rather than Nothing or an empty string, and any conversion of it is left
                ' to GetFieldString. The column name travels separately because the value alone no
                ' longer says which field it came from. Every String getter in this class follows
                ' the same pattern.
                Return GetFieldString(Me(dtBIL_088.VerbApprWGenConColumn), dtBIL_088.VerbApprWGenConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Me(column) is evaluated as a read before SetField runs, so assigning this
                ' property on a row marked Deleted throws DeletedRowInaccessibleException even
                ' though only a write was asked for. Every setter in this class follows the same
                ' pattern.
                SetField(Me(dtBIL_088.VerbApprWGenConColumn), Value, dtBIL_088.VerbApprWGenConColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property CreazioneNotaAlCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.CreazioneNotaAlConColumn), dtBIL_088.CreazioneNotaAlConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.CreazioneNotaAlConColumn), Value, dtBIL_088.CreazioneNotaAlConColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property CreazioneRelaGeCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.CreazioneRelaGeConColumn), dtBIL_088.CreazioneRelaGeConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.CreazioneRelaGeConColumn), Value, dtBIL_088.CreazioneRelaGeConColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property CreazioneRelaCoCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.CreazioneRelaCoConColumn), dtBIL_088.CreazioneRelaCoConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.CreazioneRelaCoConColumn), Value, dtBIL_088.CreazioneRelaCoConColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property CreazioneRelaReCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.CreazioneRelaReConColumn), dtBIL_088.CreazioneRelaReConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.CreazioneRelaReConColumn), Value, dtBIL_088.CreazioneRelaReConColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property CreazioneVerbalCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.CreazioneVerbalConColumn), dtBIL_088.CreazioneVerbalConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.CreazioneVerbalConColumn), Value, dtBIL_088.CreazioneVerbalConColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property CreazioneXbrlCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.CreazioneXbrlConColumn), dtBIL_088.CreazioneXbrlConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.CreazioneXbrlConColumn), Value, dtBIL_088.CreazioneXbrlConColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property MailBilancioCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.MailBilancioConColumn), dtBIL_088.MailBilancioConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.MailBilancioConColumn), Value, dtBIL_088.MailBilancioConColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property MailNotaInteCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.MailNotaInteConColumn), dtBIL_088.MailNotaInteConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.MailNotaInteConColumn), Value, dtBIL_088.MailNotaInteConColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property MailRelaGestCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.MailRelaGestConColumn), dtBIL_088.MailRelaGestConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.MailRelaGestConColumn), Value, dtBIL_088.MailRelaGestConColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property MailRelaCollCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.MailRelaCollConColumn), dtBIL_088.MailRelaCollConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.MailRelaCollConColumn), Value, dtBIL_088.MailRelaCollConColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property MailRevisoreCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.MailRevisoreConColumn), dtBIL_088.MailRevisoreConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.MailRevisoreConColumn), Value, dtBIL_088.MailRevisoreConColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property MailVerbaleCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.MailVerbaleConColumn), dtBIL_088.MailVerbaleConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.MailVerbaleConColumn), Value, dtBIL_088.MailVerbaleConColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property MailIstanzaXBRLCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.MailIstanzaXBRLConColumn), dtBIL_088.MailIstanzaXBRLConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.MailIstanzaXBRLConColumn), Value, dtBIL_088.MailIstanzaXBRLConColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property CodicePratica() As String
            Get
                Return GetFieldString(Me(dtBIL_088.CodicePraticaColumn), dtBIL_088.CodicePraticaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' CodicePratica and CodicePraticaCon map to two separate columns, and setting one
                ' never changes the other, so keeping them equal, where that matters, takes two
                ' assignments.
                SetField(Me(dtBIL_088.CodicePraticaColumn), Value, dtBIL_088.CodicePraticaColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property CodicePraticaCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.CodicePraticaConColumn), dtBIL_088.CodicePraticaConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.CodicePraticaConColumn), Value, dtBIL_088.CodicePraticaConColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property TipoNota_Cons() As Int16
            Get
                ' GetFieldShort is called instead of GetFieldString because this column is exposed
                ' as Int16; the same holds for the other Int16 properties in this class.
                Return GetFieldShort(Me(dtBIL_088.TipoNota_ConsColumn), dtBIL_088.TipoNota_ConsColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The Int16 parameter limits this field to the range -32768 to 32767. Converting
                ' an Integer such as 40000 to this type throws OverflowException before the setter
                ' is entered, so the row keeps bridator previous value. The same limit applies to every
                ' Int16 property in this class.
                SetField(Me(dtBIL_088.TipoNota_ConsColumn), Value, dtBIL_088.TipoNota_ConsColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property CoopMutuaPrev_Cons() As String
            Get
                Return GetFieldString(Me(dtBIL_088.CoopMutuaPrev_ConsColumn), dtBIL_088.CoopMutuaPrev_ConsColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.CoopMutuaPrev_ConsColumn), Value, dtBIL_088.CoopMutuaPrev_ConsColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property Filler05() As Int16
            Get
                Return GetFieldShort(Me(dtBIL_088.Filler05Column), dtBIL_088.Filler05Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dtBIL_088.Filler05Column), Value, dtBIL_088.Filler05Column.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property Filler06() As Int16
            Get
                Return GetFieldShort(Me(dtBIL_088.Filler06Column), dtBIL_088.Filler06Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dtBIL_088.Filler06Column), Value, dtBIL_088.Filler06Column.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property InseRendiFin_Cons() As Int16
            Get
                Return GetFieldShort(Me(dtBIL_088.InseRendiFin_ConsColumn), dtBIL_088.InseRendiFin_ConsColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dtBIL_088.InseRendiFin_ConsColumn), Value, dtBIL_088.InseRendiFin_ConsColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property InseAnaReddi_Cons() As Int16
            Get
                Return GetFieldShort(Me(dtBIL_088.InseAnaReddi_ConsColumn), dtBIL_088.InseAnaReddi_ConsColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dtBIL_088.InseAnaReddi_ConsColumn), Value, dtBIL_088.InseAnaReddi_ConsColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property AggNotaIntCons() As String
            Get
                Return GetFieldString(Me(dtBIL_088.AggNotaIntConsColumn), dtBIL_088.AggNotaIntConsColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.AggNotaIntConsColumn), Value, dtBIL_088.AggNotaIntConsColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property AllegatiWGenCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.AllegatiWGenConColumn), dtBIL_088.AllegatiWGenConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.AllegatiWGenConColumn), Value, dtBIL_088.AllegatiWGenConColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property CreazioneAllegaCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.CreazioneAllegaConColumn), dtBIL_088.CreazioneAllegaConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.CreazioneAllegaConColumn), Value, dtBIL_088.CreazioneAllegaConColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Sostituisce la firma autogenerata e si comporta come il generatore </summary>
        Public Property MailAllegatiCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.MailAllegatiConColumn), dtBIL_088.MailAllegatiConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.MailAllegatiConColumn), Value, dtBIL_088.MailAllegatiConColumn.ColumnName)
            End Set
        End Property

    End Class


#End Region

End Class
