Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraSC
    Inherits DataSetBase

    Partial Public Class X833ErogSocRow
        Inherits DataRow

        Private dtX833ErogSoc As X833ErogSocDataTable

        Public Property X833_CodFiscale() As String
            Get
                Try
                    Return CType(Me(Me.dtX833ErogSoc.X833_CodFiscaleColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX833ErogSoc.X833_CodFiscaleColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX833ErogSoc.X833_CodFiscaleColumn) = Left(Value, 11)
                End If
            End Set
        End Property
        Public Property X833_Erogazioni() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX833ErogSoc.X833_ErogazioniColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If Value = 0 Then
                    Me(Me.dtX833ErogSoc.X833_ErogazioniColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX833ErogSoc.X833_ErogazioniColumn) = (Value)
                End If
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class X834RXQuaDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcX834_DB7602023TCO As System.Data.DataColumn
        Private dcX834_FLAG As System.Data.DataColumn
        Private dcX834_Chiave As System.Data.DataColumn
        Private dcX834_CodFis As System.Data.DataColumn
        Private dcX834_SubIns As System.Data.DataColumn
        Private dcX834_IniPer As System.Data.DataColumn
        Private dcX834_FinPer As System.Data.DataColumn
        Private dcX834_Simulazione As System.Data.DataColumn
        Private dcX834_TipoDich As System.Data.DataColumn
        Private dcX834_CompVO As System.Data.DataColumn

        Friend Sub New()
            MyBase.New("X834RXQua")

            Me.InitClass()
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)

            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub

        Friend Sub InitVars()
            Me.dcX834_DB7602023TCO = Me.Columns("X834_DB7602023TCO")
            Me.dcX834_FLAG = Me.Columns("X834_FLAG")
            Me.dcX834_Chiave = Me.Columns("X834_Chiave")
            Me.dcX834_CodFis = Me.Columns("X834_CodFis")
            Me.dcX834_SubIns = Me.Columns("X834_SubIns")
            Me.dcX834_IniPer = Me.Columns("X834_IniPer")
            Me.dcX834_FinPer = Me.Columns("X834_FinPer")
            Me.dcX834_Simulazione = Me.Columns("X834_Simulazione")
            Me.dcX834_TipoDich = Me.Columns("X834_TipoDich")
            Me.dcX834_CompVO = Me.Columns("X834_CompVO")
        End Sub

        Private Sub InitClass()
            Me.dcX834_DB7602023TCO = New DataColumn("X834_DB7602023TCO", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcX834_DB7602023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            Me.dcX834_DB7602023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            Me.dcX834_DB7602023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX834_DB7602023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX834_DB7602023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "QUADRO RX (Contabilita')")
            Me.Columns.Add(Me.dcX834_DB7602023TCO)
            Me.dcX834_FLAG = New DataColumn("X834_FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcX834_FLAG.MaxLength = 1
            Me.dcX834_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)
            Me.dcX834_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX834_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX834_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX834_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "Identificatore Record")
            Me.Columns.Add(Me.dcX834_FLAG)
            Me.dcX834_Chiave = New DataColumn("X834_Chiave", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcX834_Chiave.MaxLength = 2
            Me.dcX834_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX834_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            Me.dcX834_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX834_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX834_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            Me.Columns.Add(Me.dcX834_Chiave)
            Me.dcX834_CodFis = New DataColumn("X834_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcX834_CodFis.MaxLength = 11
            Me.dcX834_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX834_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 11)
            Me.dcX834_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX834_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX834_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")
            Me.Columns.Add(Me.dcX834_CodFis)
            Me.dcX834_SubIns = New DataColumn("X834_SubIns", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcX834_SubIns.MaxLength = 1
            Me.dcX834_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX834_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX834_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX834_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX834_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")
            Me.Columns.Add(Me.dcX834_SubIns)
            Me.dcX834_IniPer = New DataColumn("X834_IniPer", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.dcX834_IniPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX834_IniPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            Me.dcX834_IniPer.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX834_IniPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX834_IniPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")
            Me.Columns.Add(Me.dcX834_IniPer)
            Me.dcX834_FinPer = New DataColumn("X834_FinPer", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.dcX834_FinPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX834_FinPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            Me.dcX834_FinPer.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX834_FinPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX834_FinPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")
            Me.Columns.Add(Me.dcX834_FinPer)
            Me.dcX834_Simulazione = New DataColumn("X834_Simulazione", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.dcX834_Simulazione.DefaultValue = False
            Me.dcX834_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX834_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX834_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX834_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX834_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            Me.Columns.Add(Me.dcX834_Simulazione)
            Me.dcX834_TipoDich = New DataColumn("X834_TipoDich", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcX834_TipoDich.MaxLength = 1
            Me.dcX834_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX834_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX834_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX834_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX834_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")
            Me.Columns.Add(Me.dcX834_TipoDich)
            Me.dcX834_CompVO = New DataColumn("X834_CompVO", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcX834_CompVO.MaxLength = 1
            Me.dcX834_CompVO.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX834_CompVO.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX834_CompVO.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX834_CompVO.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX834_CompVO.ExtendedProperties.Add("ExtDescrizioneOrg", "IVA solo VO")
            Me.Columns.Add(Me.dcX834_CompVO)
        End Sub

        Public ReadOnly Property X834_DB7602023TCOColumn() As DataColumn
            Get
                Return Me.dcX834_DB7602023TCO
            End Get
        End Property

        Public ReadOnly Property X834_FLAGColumn() As DataColumn
            Get
                Return Me.dcX834_FLAG
            End Get
        End Property

        Public ReadOnly Property X834_ChiaveColumn() As DataColumn
            Get
                Return Me.dcX834_Chiave
            End Get
        End Property

        Public ReadOnly Property X834_CodFisColumn() As DataColumn
            Get
                Return Me.dcX834_CodFis
            End Get
        End Property

        Public ReadOnly Property X834_SubInsColumn() As DataColumn
            Get
                Return Me.dcX834_SubIns
            End Get
        End Property

        Public ReadOnly Property X834_IniPerColumn() As DataColumn
            Get
                Return Me.dcX834_IniPer
            End Get
        End Property

        Public ReadOnly Property X834_FinPerColumn() As DataColumn
            Get
                Return Me.dcX834_FinPer
            End Get
        End Property

        Public ReadOnly Property X834_SimulazioneColumn() As DataColumn
            Get
                Return Me.dcX834_Simulazione
            End Get
        End Property

        Public ReadOnly Property X834_TipoDichColumn() As DataColumn
            Get
                Return Me.dcX834_TipoDich
            End Get
        End Property

        Public ReadOnly Property X834_CompVOColumn() As DataColumn
            Get
                Return Me.dcX834_CompVO
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As X834RXQuaRow
            Get
                Return CType(Me.Rows(index), X834RXQuaRow)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As X834RXQuaDataTable = CType(MyBase.Clone, X834RXQuaDataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function NewX834RXQuaRow() As X834RXQuaRow
            Return CType(Me.NewRow, X834RXQuaRow)
        End Function

        Public Sub RemoveX834RXQuaRow(ByVal row As X834RXQuaRow)
            Me.Rows.Remove(row)
        End Sub

        Public Sub AddX834RXQuaRow(ByVal row As X834RXQuaRow)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New X834RXQuaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(X834RXQuaRow)
        End Function

        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As System.Data.DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtTipoCampoOrg"), Integer)
            End Get
        End Property

        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As System.Data.DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtLenCampoOrg"), Integer)
            End Get
        End Property

        Public ReadOnly Property ExtLenDec(ByVal dc As System.Data.DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtLenDec"), Integer)
            End Get
        End Property

        Public ReadOnly Property ExtTipoValidita(ByVal dc As System.Data.DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtTipoValidita"), Integer)
            End Get
        End Property

        Public ReadOnly Property RetLenTab() As Integer
            Get
                Return 34
            End Get
        End Property

        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As System.Data.DataColumn) As String
            Get
                Return CType(dc.ExtendedProperties("ExtDescrizioneOrg"), String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class X834RXQuaRow
        Inherits DataRow

        Private dtX834RXQua As X834RXQuaDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            Me.dtX834RXQua = CType(Me.Table, X834RXQuaDataTable)
        End Sub

        Public Property X834_DB7602023TCO() As String
            Get
                Try
                    Return CType(Me(Me.dtX834RXQua.X834_DB7602023TCOColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX834RXQua.X834_DB7602023TCOColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX834RXQua.X834_DB7602023TCOColumn) = Left(Value, 0)
                End If
            End Set
        End Property
        Public Property X834_FLAG() As String
            Get
                Try
                    Return CType(Me(Me.dtX834RXQua.X834_FLAGColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX834RXQua.X834_FLAGColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX834RXQua.X834_FLAGColumn) = Left(Value, 1)
                End If
            End Set
        End Property
        Public Property X834_Chiave() As String
            Get
                Try
                    Return CType(Me(Me.dtX834RXQua.X834_ChiaveColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX834RXQua.X834_ChiaveColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX834RXQua.X834_ChiaveColumn) = Left(Value, 2)
                End If
            End Set
        End Property
        Public Property X834_CodFis() As String
            Get
                Try
                    Return CType(Me(Me.dtX834RXQua.X834_CodFisColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX834RXQua.X834_CodFisColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX834RXQua.X834_CodFisColumn) = Left(Value, 11)
                End If
            End Set
        End Property
        Public Property X834_SubIns() As String
            Get
                Try
                    Return CType(Me(Me.dtX834RXQua.X834_SubInsColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX834RXQua.X834_SubInsColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX834RXQua.X834_SubInsColumn) = Left(Value, 1)
                End If
            End Set
        End Property
        Public Property X834_IniPer() As System.DateTime
            Get
                Try
                    Return CType(Me(Me.dtX834RXQua.X834_IniPerColumn), System.DateTime)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If Value = Nothing Then
                    Me(Me.dtX834RXQua.X834_IniPerColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX834RXQua.X834_IniPerColumn) = (Value)
                End If
            End Set
        End Property
        Public Property X834_FinPer() As System.DateTime
            Get
                Try
                    Return CType(Me(Me.dtX834RXQua.X834_FinPerColumn), System.DateTime)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If Value = Nothing Then
                    Me(Me.dtX834RXQua.X834_FinPerColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX834RXQua.X834_FinPerColumn) = (Value)
                End If
            End Set
        End Property
        Public Property X834_Simulazione() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX834RXQua.X834_SimulazioneColumn), Boolean)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If Value = Nothing Then
                    Me(Me.dtX834RXQua.X834_SimulazioneColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX834RXQua.X834_SimulazioneColumn) = (Value)
                End If
            End Set
        End Property
        Public Property X834_TipoDich() As String
            Get
                Try
                    Return CType(Me(Me.dtX834RXQua.X834_TipoDichColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX834RXQua.X834_TipoDichColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX834RXQua.X834_TipoDichColumn) = Left(Value, 1)
                End If
            End Set
        End Property
        Public Property X834_CompVO() As String
            Get
                Try
                    Return CType(Me(Me.dtX834RXQua.X834_CompVOColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX834RXQua.X834_CompVOColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX834RXQua.X834_CompVOColumn) = Left(Value, 1)
                End If
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X835ISExpDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcX835_DB7602023TCO As System.Data.DataColumn
        Private dcX835_FLAG As System.Data.DataColumn
        Private dcX835_Chiave As System.Data.DataColumn
        Private dcX835_CodFis As System.Data.DataColumn
        Private dcX835_SubIns As System.Data.DataColumn
        Private dcX835_IniPer As System.Data.DataColumn
        Private dcX835_FinPer As System.Data.DataColumn
        Private dcX835_Simulazione As System.Data.DataColumn
        Private dcX835_TipoDich As System.Data.DataColumn
        Private dcX835_Filler02 As System.Data.DataColumn
        Private dcX835_IS1c2 As System.Data.DataColumn
        Private dcX835_Filler03 As System.Data.DataColumn
        Private dcX835_Filler01 As System.Data.DataColumn
        Private dcX835_Filler04 As System.Data.DataColumn
        Private dcX835_Filler05 As System.Data.DataColumn
        Private dcX835_IS4DiCui As System.Data.DataColumn
        Private dcX835_Filler06 As System.Data.DataColumn
        Private dcX835_IS4DiCuiAdd As System.Data.DataColumn
        Private dcX835_IS4c3 As System.Data.DataColumn
        Private dcX835_IS5c2 As System.Data.DataColumn
        Private dcX835_Filler07 As System.Data.DataColumn
        Private dcX835_Filler08 As System.Data.DataColumn
        Private dcX835_Filler09 As System.Data.DataColumn
        Private dcX835_LavStag As System.Data.DataColumn
        Private dcX835_DedCosRes As System.Data.DataColumn
        Private dcX835_IS9 As System.Data.DataColumn
        Private dcX835_IS11c2 As System.Data.DataColumn

        Friend Sub New()
            MyBase.New("X835ISExp")

            Me.InitClass()
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)

            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub

        Friend Sub InitVars()
            Me.dcX835_DB7602023TCO = Me.Columns("X835_DB7602023TCO")
            Me.dcX835_FLAG = Me.Columns("X835_FLAG")
            Me.dcX835_Chiave = Me.Columns("X835_Chiave")
            Me.dcX835_CodFis = Me.Columns("X835_CodFis")
            Me.dcX835_SubIns = Me.Columns("X835_SubIns")
            Me.dcX835_IniPer = Me.Columns("X835_IniPer")
            Me.dcX835_FinPer = Me.Columns("X835_FinPer")
            Me.dcX835_Simulazione = Me.Columns("X835_Simulazione")
            Me.dcX835_TipoDich = Me.Columns("X835_TipoDich")
            Me.dcX835_Filler02 = Me.Columns("X835_Filler02")
            Me.dcX835_IS1c2 = Me.Columns("X835_IS1c2")
            Me.dcX835_Filler03 = Me.Columns("X835_Filler03")
            Me.dcX835_Filler01 = Me.Columns("X835_Filler01")
            Me.dcX835_Filler04 = Me.Columns("X835_Filler04")
            Me.dcX835_Filler05 = Me.Columns("X835_Filler05")
            Me.dcX835_IS4DiCui = Me.Columns("X835_IS4DiCui")
            Me.dcX835_Filler06 = Me.Columns("X835_Filler06")
            Me.dcX835_IS4DiCuiAdd = Me.Columns("X835_IS4DiCuiAdd")
            Me.dcX835_IS4c3 = Me.Columns("X835_IS4c3")
            Me.dcX835_IS5c2 = Me.Columns("X835_IS5c2")
            Me.dcX835_Filler07 = Me.Columns("X835_Filler07")
            Me.dcX835_Filler08 = Me.Columns("X835_Filler08")
            Me.dcX835_Filler09 = Me.Columns("X835_Filler09")
            Me.dcX835_LavStag = Me.Columns("X835_LavStag")
            Me.dcX835_DedCosRes = Me.Columns("X835_DedCosRes")
            Me.dcX835_IS9 = Me.Columns("X835_IS9")
            Me.dcX835_IS11c2 = Me.Columns("X835_IS11c2")
        End Sub
    End Class

End Class
