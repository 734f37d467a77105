Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraSC
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X830IRPubbRow
        Inherits Global.System.Data.DataRow
        
        Private dtX830IRPubb As X830IRPubbDataTable
        
        Public Property X830_Simulazione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX830IRPubb.X830_SimulazioneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX830IRPubb.X830_SimulazioneColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX830IRPubb.X830_SimulazioneColumn) = value
                End If
            End Set
        End Property
        
        Public Property X830_TipoDich() As String
            Get
                Try 
                    Return CType(Me(Me.dtX830IRPubb.X830_TipoDichColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX830IRPubb.X830_TipoDichColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX830IRPubb.X830_TipoDichColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X830_TipoEnte() As String
            Get
                Try 
                    Return CType(Me(Me.dtX830IRPubb.X830_TipoEnteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX830IRPubb.X830_TipoEnteColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX830IRPubb.X830_TipoEnteColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X830_CodFisFunz() As String
            Get
                Try 
                    Return CType(Me(Me.dtX830IRPubb.X830_CodFisFunzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX830IRPubb.X830_CodFisFunzColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX830IRPubb.X830_CodFisFunzColumn) = Left(value, 16)
                End If
            End Set
        End Property
        
        Public Property X830_CodReg() As String
            Get
                Try 
                    Return CType(Me(Me.dtX830IRPubb.X830_CodRegColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX830IRPubb.X830_CodRegColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX830IRPubb.X830_CodRegColumn) = Left(value, 2)
                End If
            End Set
        End Property
        
        Public Property X830_AgevTerr() As String
            Get
                Try 
                    Return CType(Me(Me.dtX830IRPubb.X830_AgevTerrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX830IRPubb.X830_AgevTerrColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX830IRPubb.X830_AgevTerrColumn) = Left(value, 6)
                End If
            End Set
        End Property
        
        Public Property X830_Aliquota() As String
            Get
                Try 
                    Return CType(Me(Me.dtX830IRPubb.X830_AliquotaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX830IRPubb.X830_AliquotaColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX830IRPubb.X830_AliquotaColumn) = Left(value, 4)
                End If
            End Set
        End Property
        
        Public Property X830_CredImposta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX830IRPubb.X830_CredImpostaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX830IRPubb.X830_CredImpostaColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX830IRPubb.X830_CredImpostaColumn) = value
                End If
            End Set
        End Property
        
        Public Property X830_Eccedenza() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX830IRPubb.X830_EccedenzaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX830IRPubb.X830_EccedenzaColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX830IRPubb.X830_EccedenzaColumn) = value
                End If
            End Set
        End Property
        
        Public Property X830_EcceDiCui() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX830IRPubb.X830_EcceDiCuiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX830IRPubb.X830_EcceDiCuiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX830IRPubb.X830_EcceDiCuiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X830_TotAccDovuti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX830IRPubb.X830_TotAccDovutiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX830IRPubb.X830_TotAccDovutiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX830IRPubb.X830_TotAccDovutiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X830_TotAcc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX830IRPubb.X830_TotAccColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX830IRPubb.X830_TotAccColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX830IRPubb.X830_TotAccColumn) = value
                End If
            End Set
        End Property
        
        Public Property X830_TotAccDiCui() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX830IRPubb.X830_TotAccDiCuiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX830IRPubb.X830_TotAccDiCuiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX830IRPubb.X830_TotAccDiCuiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X830_VersF24() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX830IRPubb.X830_VersF24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX830IRPubb.X830_VersF24Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX830IRPubb.X830_VersF24Column) = value
                End If
            End Set
        End Property
        
        Public Property X830_VersInTeso() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX830IRPubb.X830_VersInTesoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX830IRPubb.X830_VersInTesoColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX830IRPubb.X830_VersInTesoColumn) = value
                End If
            End Set
        End Property
        
        Public Property X830_EcceVerSaldo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX830IRPubb.X830_EcceVerSaldoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX830IRPubb.X830_EcceVerSaldoColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX830IRPubb.X830_EcceVerSaldoColumn) = value
                End If
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class X831RFAltADataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcX831_DB7602023TCO As Global.System.Data.DataColumn
        
        Private dcX831_FLAG As Global.System.Data.DataColumn
        
        Private dcX831_Chiave As Global.System.Data.DataColumn
        
        Private dcX831_CodFis As Global.System.Data.DataColumn
        
        Private dcX831_SubIns As Global.System.Data.DataColumn
        
        Private dcX831_IniPer As Global.System.Data.DataColumn
        
        Private dcX831_FinPer As Global.System.Data.DataColumn
        
        Private dcX831_Simulazione As Global.System.Data.DataColumn
        
        Private dcX831_TipoDich As Global.System.Data.DataColumn
        
        Private dcX831_ConDatVer As Global.System.Data.DataColumn
        
        Private dcX831_ConMan As Global.System.Data.DataColumn
        
        Private dcX831_IncDatVer As Global.System.Data.DataColumn
        
        Private dcX831_IncMan As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("X831RFAltA")
            Me.InitClass
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub
        
        Friend Sub InitVars()
            Me.dcX831_DB7602023TCO = MyBase.Columns("X831_DB7602023TCO")
            Me.dcX831_FLAG = MyBase.Columns("X831_FLAG")
            Me.dcX831_Chiave = MyBase.Columns("X831_Chiave")
            Me.dcX831_CodFis = MyBase.Columns("X831_CodFis")
            Me.dcX831_SubIns = MyBase.Columns("X831_SubIns")
            Me.dcX831_IniPer = MyBase.Columns("X831_IniPer")
            Me.dcX831_FinPer = MyBase.Columns("X831_FinPer")
            Me.dcX831_Simulazione = MyBase.Columns("X831_Simulazione")
            Me.dcX831_TipoDich = MyBase.Columns("X831_TipoDich")
            Me.dcX831_ConDatVer = MyBase.Columns("X831_ConDatVer")
            Me.dcX831_ConMan = MyBase.Columns("X831_ConMan")
            Me.dcX831_IncDatVer = MyBase.Columns("X831_IncDatVer")
            Me.dcX831_IncMan = MyBase.Columns("X831_IncMan")
        End Sub
        
        Private Sub InitClass()
            Me.dcX831_DB7602023TCO = New Global.System.Data.DataColumn("X831_DB7602023TCO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX831_DB7602023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            Me.dcX831_DB7602023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            Me.dcX831_DB7602023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX831_DB7602023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX831_DB7602023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "DETT. CONFERIMENTI/RINUNZIE FINANZ.")
            MyBase.Columns.Add(Me.dcX831_DB7602023TCO)
            Me.dcX831_FLAG = New Global.System.Data.DataColumn("X831_FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX831_FLAG.MaxLength = 1
            Me.dcX831_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)
            Me.dcX831_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX831_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX831_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX831_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "IDENTIFICATORE RECORD")
            MyBase.Columns.Add(Me.dcX831_FLAG)
            Me.dcX831_Chiave = New Global.System.Data.DataColumn("X831_Chiave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX831_Chiave.MaxLength = 2
            Me.dcX831_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX831_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            Me.dcX831_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX831_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX831_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            MyBase.Columns.Add(Me.dcX831_Chiave)
            Me.dcX831_CodFis = New Global.System.Data.DataColumn("X831_CodFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX831_CodFis.MaxLength = 11
            Me.dcX831_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX831_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 11)
            Me.dcX831_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX831_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX831_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")
            MyBase.Columns.Add(Me.dcX831_CodFis)
            Me.dcX831_SubIns = New Global.System.Data.DataColumn("X831_SubIns", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX831_SubIns.MaxLength = 1
            Me.dcX831_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX831_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX831_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX831_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX831_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")
            MyBase.Columns.Add(Me.dcX831_SubIns)
            Me.dcX831_IniPer = New Global.System.Data.DataColumn("X831_IniPer", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX831_IniPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX831_IniPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            Me.dcX831_IniPer.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX831_IniPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX831_IniPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")
            MyBase.Columns.Add(Me.dcX831_IniPer)
            Me.dcX831_FinPer = New Global.System.Data.DataColumn("X831_FinPer", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX831_FinPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX831_FinPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            Me.dcX831_FinPer.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX831_FinPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX831_FinPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")
            MyBase.Columns.Add(Me.dcX831_FinPer)
            Me.dcX831_Simulazione = New Global.System.Data.DataColumn("X831_Simulazione", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX831_Simulazione.DefaultValue = false
            Me.dcX831_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX831_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX831_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX831_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX831_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            MyBase.Columns.Add(Me.dcX831_Simulazione)
            Me.dcX831_TipoDich = New Global.System.Data.DataColumn("X831_TipoDich", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX831_TipoDich.MaxLength = 1
            Me.dcX831_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX831_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX831_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX831_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX831_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")
            MyBase.Columns.Add(Me.dcX831_TipoDich)
            Me.dcX831_ConDatVer = New Global.System.Data.DataColumn("X831_ConDatVer", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX831_ConDatVer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX831_ConDatVer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            Me.dcX831_ConDatVer.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX831_ConDatVer.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX831_ConDatVer.ExtendedProperties.Add("ExtDescrizioneOrg", "Data di versamento (GGMMAAAA)")
            MyBase.Columns.Add(Me.dcX831_ConDatVer)
            Me.dcX831_ConMan = New Global.System.Data.DataColumn("X831_ConMan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX831_ConMan.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX831_ConMan.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX831_ConMan.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX831_ConMan.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX831_ConMan.ExtendedProperties.Add("ExtDescrizioneOrg", "Conferimenti in denaro")
            MyBase.Columns.Add(Me.dcX831_ConMan)
            Me.dcX831_IncDatVer = New Global.System.Data.DataColumn("X831_IncDatVer", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX831_IncDatVer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX831_IncDatVer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            Me.dcX831_IncDatVer.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX831_IncDatVer.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX831_IncDatVer.ExtendedProperties.Add("ExtDescrizioneOrg", "Data atto di rinunzia (GGMMAAAA)")
            MyBase.Columns.Add(Me.dcX831_IncDatVer)
            Me.dcX831_IncMan = New Global.System.Data.DataColumn("X831_IncMan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX831_IncMan.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX831_IncMan.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX831_IncMan.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX831_IncMan.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX831_IncMan.ExtendedProperties.Add("ExtDescrizioneOrg", "Incr. per rinunzia ai finanziamenti")
            MyBase.Columns.Add(Me.dcX831_IncMan)
        End Sub
        
        Public ReadOnly Property X831_DB7602023TCOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX831_DB7602023TCO
            End Get
        End Property
        
        Public ReadOnly Property X831_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX831_FLAG
            End Get
        End Property
        
        Public ReadOnly Property X831_ChiaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX831_Chiave
            End Get
        End Property
        
        Public ReadOnly Property X831_CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX831_CodFis
            End Get
        End Property
        
        Public ReadOnly Property X831_SubInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX831_SubIns
            End Get
        End Property
        
        Public ReadOnly Property X831_IniPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX831_IniPer
            End Get
        End Property
        
        Public ReadOnly Property X831_FinPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX831_FinPer
            End Get
        End Property
        
        Public ReadOnly Property X831_SimulazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX831_Simulazione
            End Get
        End Property
        
        Public ReadOnly Property X831_TipoDichColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX831_TipoDich
            End Get
        End Property
        
        Public ReadOnly Property X831_ConDatVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX831_ConDatVer
            End Get
        End Property
        
        Public ReadOnly Property X831_ConManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX831_ConMan
            End Get
        End Property
        
        Public ReadOnly Property X831_IncDatVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX831_IncDatVer
            End Get
        End Property
        
        Public ReadOnly Property X831_IncManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX831_IncMan
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As X831RFAltARow
            Get
                Return CType(Me.Rows(index),X831RFAltARow)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As X831RFAltADataTable = CType(MyBase.Clone,X831RFAltADataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function NewX831RFAltARow() As X831RFAltARow
            Return CType(Me.NewRow,X831RFAltARow)
        End Function
        
        Public Sub RemoveX831RFAltARow(ByVal row As X831RFAltARow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub AddX831RFAltARow(ByVal row As X831RFAltARow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New X831RFAltARow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(X831RFAltARow)
        End Function
        
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As Global.System.Data.DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtTipoCampoOrg"),Integer)
            End Get
        End Property
        
        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As Global.System.Data.DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtLenCampoOrg"),Integer)
            End Get
        End Property
        
        Public ReadOnly Property ExtLenDec(ByVal dc As Global.System.Data.DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtLenDec"),Integer)
            End Get
        End Property
        
    End Class
    
End Class
