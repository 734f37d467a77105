Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_088DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property Comp_B26Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_B26
            End Get
        End Property
        
        Public ReadOnly Property CompC_B26Column() As System.Data.DataColumn
            Get
                Return Me.dcCompC_B26
            End Get
        End Property
        
        Public ReadOnly Property VerbSindWGenColumn() As System.Data.DataColumn
            Get
                Return Me.dcVerbSindWGen
            End Get
        End Property
        
        Public ReadOnly Property MailVerbSindColumn() As System.Data.DataColumn
            Get
                Return Me.dcMailVerbSind
            End Get
        End Property
        
        Public ReadOnly Property TipoDoc19Column() As System.Data.DataColumn
            Get
                Return Me.dcTipoDoc19
            End Get
        End Property
        
        Public ReadOnly Property Var_DataAllColumn() As System.Data.DataColumn
            Get
                Return Me.dcVar_DataAll
            End Get
        End Property
        
        Public ReadOnly Property Var_OraAllColumn() As System.Data.DataColumn
            Get
                Return Me.dcVar_OraAll
            End Get
        End Property
        
        Public ReadOnly Property Var_SiglaOpAllColumn() As System.Data.DataColumn
            Get
                Return Me.dcVar_SiglaOpAll
            End Get
        End Property
        
        Public ReadOnly Property Var_DataAll_CColumn() As System.Data.DataColumn
            Get
                Return Me.dcVar_DataAll_C
            End Get
        End Property
        
        Public ReadOnly Property Var_OraAll_CColumn() As System.Data.DataColumn
            Get
                Return Me.dcVar_OraAll_C
            End Get
        End Property
        
        Public ReadOnly Property Var_SiglaOpAll_CColumn() As System.Data.DataColumn
            Get
                Return Me.dcVar_SiglaOpAll_C
            End Get
        End Property
        
        Public ReadOnly Property AssProfEseguitaColumn() As System.Data.DataColumn
            Get
                Return Me.dcAssProfEseguita
            End Get
        End Property
        
        Public ReadOnly Property Rich_NA5Column() As System.Data.DataColumn
            Get
                Return Me.dcRich_NA5
            End Get
        End Property
        
        Public ReadOnly Property Comp_NA5Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_NA5
            End Get
        End Property
        
        Public ReadOnly Property Erro_NA5Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_NA5
            End Get
        End Property
        
        Public ReadOnly Property CreazioneTEBENIColumn() As System.Data.DataColumn
            Get
                Return Me.dcCreazioneTEBENI
            End Get
        End Property
        
        Public ReadOnly Property XBRLUtPerdZeroColumn() As System.Data.DataColumn
            Get
                Return Me.dcXBRLUtPerdZero
            End Get
        End Property
        
        Public ReadOnly Property ExpCrisiImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcExpCrisiImp
            End Get
        End Property
        
        Public ReadOnly Property RichC_B27Column() As System.Data.DataColumn
            Get
                Return Me.dcRichC_B27
            End Get
        End Property
        
        Public ReadOnly Property CompC_B27Column() As System.Data.DataColumn
            Get
                Return Me.dcCompC_B27
            End Get
        End Property
        
        Public ReadOnly Property ErroC_B27Column() As System.Data.DataColumn
            Get
                Return Me.dcErroC_B27
            End Get
        End Property
        
        Public ReadOnly Property Rich_B27Column() As System.Data.DataColumn
            Get
                Return Me.dcRich_B27
            End Get
        End Property
        
        Public ReadOnly Property Comp_B27Column() As System.Data.DataColumn
            Get
                Return Me.dcComp_B27
            End Get
        End Property
        
        Public ReadOnly Property Erro_B27Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_B27
            End Get
        End Property
        
        Public ReadOnly Property RendFinWGenConColumn() As System.Data.DataColumn
            Get
                Return Me.dcRendFinWGenCon
            End Get
        End Property
        
        Public ReadOnly Property BilConsManColumn() As System.Data.DataColumn
            Get
                Return Me.dcBilConsMan
            End Get
        End Property
        
        Public ReadOnly Property Var_DataBilManColumn() As System.Data.DataColumn
            Get
                Return Me.dcVar_DataBilMan
            End Get
        End Property
        
        Public ReadOnly Property Var_OraBilManColumn() As System.Data.DataColumn
            Get
                Return Me.dcVar_OraBilMan
            End Get
        End Property
        
        Public ReadOnly Property Var_SiglaOpBilManColumn() As System.Data.DataColumn
            Get
                Return Me.dcVar_SiglaOpBilMan
            End Get
        End Property
        
        Public ReadOnly Property Erro_C03Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_C03
            End Get
        End Property
        
        Public ReadOnly Property Erro_C14Column() As System.Data.DataColumn
            Get
                Return Me.dcErro_C14
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        Public ReadOnly Property TrasSitContColumn() As System.Data.DataColumn
            Get
                Return Me.dcTrasSitCont
            End Get
        End Property
        
        Public ReadOnly Property RendComp283Column() As System.Data.DataColumn
            Get
                Return Me.dcRendComp283
            End Get
        End Property
        
        Public ReadOnly Property RendComp283ConColumn() As System.Data.DataColumn
            Get
                Return Me.dcRendComp283Con
            End Get
        End Property
        
        Public ReadOnly Property ConfIniAzConsColumn() As System.Data.DataColumn
            Get
                Return Me.dcConfIniAzCons
            End Get
        End Property
        
        Public ReadOnly Property DocIstanzaXBRLColumn() As System.Data.DataColumn
            Get
                Return Me.dcDocIstanzaXBRL
            End Get
        End Property
        
        Public ReadOnly Property DocConsorziColumn() As System.Data.DataColumn
            Get
                Return Me.dcDocConsorzi
            End Get
        End Property
        
        Public ReadOnly Property DocRelaGestColumn() As System.Data.DataColumn
            Get
                Return Me.dcDocRelaGest
            End Get
        End Property
        
        Public ReadOnly Property DocRelaCollColumn() As System.Data.DataColumn
            Get
                Return Me.dcDocRelaColl
            End Get
        End Property
        
        Public ReadOnly Property DocRevisoreColumn() As System.Data.DataColumn
            Get
                Return Me.dcDocRevisore
            End Get
        End Property
        
        Public ReadOnly Property DocVerbaleColumn() As System.Data.DataColumn
            Get
                Return Me.dcDocVerbale
            End Get
        End Property
        
        Public ReadOnly Property DocVerbApprColumn() As System.Data.DataColumn
            Get
                Return Me.dcDocVerbAppr
            End Get
        End Property
        
        Public ReadOnly Property DocVerbNomiColumn() As System.Data.DataColumn
            Get
                Return Me.dcDocVerbNomi
            End Get
        End Property
        
        Public ReadOnly Property DocVerbDeseColumn() As System.Data.DataColumn
            Get
                Return Me.dcDocVerbDese
            End Get
        End Property
        
        Public ReadOnly Property DocVerbCdAColumn() As System.Data.DataColumn
            Get
                Return Me.dcDocVerbCdA
            End Get
        End Property
        
        Public ReadOnly Property DocBilValutaColumn() As System.Data.DataColumn
            Get
                Return Me.dcDocBilValuta
            End Get
        End Property
        
        Public ReadOnly Property DocVerbSindColumn() As System.Data.DataColumn
            Get
                Return Me.dcDocVerbSind
            End Get
        End Property
        
        Public ReadOnly Property DocBilancioColumn() As System.Data.DataColumn
            Get
                Return Me.dcDocBilancio
            End Get
        End Property
        
        Public ReadOnly Property PubblicaColumn() As System.Data.DataColumn
            Get
                Return Me.dcPubblica
            End Get
        End Property
        
        Public ReadOnly Property NotificaColumn() As System.Data.DataColumn
            Get
                Return Me.dcNotifica
            End Get
        End Property
        
        Public ReadOnly Property DatVarArchColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVarArch
            End Get
        End Property
        
        Public ReadOnly Property OraVarArchColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVarArch
            End Get
        End Property
        
        Public ReadOnly Property SiglaOpArchColumn() As System.Data.DataColumn
            Get
                Return Me.dcSiglaOpArch
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _BIL_088Row
            Get
                Return CType(Me.Rows(index),_BIL_088Row)
            End Get
        End Property
        
        '<summary>
        'Clona la struttura della tabella, comprese tutte le impostazioni e i vincoli.
        ' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _BIL_088DataTable = CType(MyBase.Clone,_BIL_088DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_BIL_088Row() As _BIL_088Row
            Return CType(Me.NewRow,_BIL_088Row)
        End Function
        
        Public Sub Remove_BIL_088Row(ByVal row As _BIL_088Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_BIL_088Row(ByVal row As _BIL_088Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _BIL_088Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_BIL_088Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal Sys_NumArc As String) As _BIL_088Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, Sys_NumArc}),_BIL_088Row)
        End Function
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _BIL_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dtBIL_088 As _BIL_088DataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dtBIL_088 = CType(Me.Table,_BIL_088DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.FLAGColumn), Me.dtBIL_088.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.FLAGColumn), value, Me.dtBIL_088.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.DatVarColumn), Me.dtBIL_088.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.DatVarColumn), value, Me.dtBIL_088.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.OraVarColumn), Me.dtBIL_088.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.OraVarColumn), value, Me.dtBIL_088.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.FlagEditColumn), Me.dtBIL_088.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.FlagEditColumn), value, Me.dtBIL_088.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.ChiavePadreColumn), Me.dtBIL_088.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ChiavePadreColumn), value, Me.dtBIL_088.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property PronSta() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.PronStaColumn), Me.dtBIL_088.PronStaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.PronStaColumn), value, Me.dtBIL_088.PronStaColumn.ColumnName)
            End Set
        End Property
        
        Public Property TipoBil() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.TipoBilColumn), Me.dtBIL_088.TipoBilColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.TipoBilColumn), value, Me.dtBIL_088.TipoBilColumn.ColumnName)
            End Set
        End Property
        
        Public Property Simulazione() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.SimulazioneColumn), Me.dtBIL_088.SimulazioneColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.SimulazioneColumn), value, Me.dtBIL_088.SimulazioneColumn.ColumnName)
            End Set
        End Property
        
        Public Property Confronto() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ConfrontoColumn), Me.dtBIL_088.ConfrontoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ConfrontoColumn), value, Me.dtBIL_088.ConfrontoColumn.ColumnName)
            End Set
        End Property
        
        Public Property PeriodoCorrenteIni() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.PeriodoCorrenteIniColumn), Me.dtBIL_088.PeriodoCorrenteIniColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.PeriodoCorrenteIniColumn), value, Me.dtBIL_088.PeriodoCorrenteIniColumn.ColumnName)
            End Set
        End Property
        
        Public Property PeriodoCorrenteFin() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.PeriodoCorrenteFinColumn), Me.dtBIL_088.PeriodoCorrenteFinColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.PeriodoCorrenteFinColumn), value, Me.dtBIL_088.PeriodoCorrenteFinColumn.ColumnName)
            End Set
        End Property
        
        Public Property PeriodoPrecIni1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.PeriodoPrecIni1Column), Me.dtBIL_088.PeriodoPrecIni1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.PeriodoPrecIni1Column), value, Me.dtBIL_088.PeriodoPrecIni1Column.ColumnName)
            End Set
        End Property
        
        Public Property PeriodoPrecFin1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.PeriodoPrecFin1Column), Me.dtBIL_088.PeriodoPrecFin1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.PeriodoPrecFin1Column), value, Me.dtBIL_088.PeriodoPrecFin1Column.ColumnName)
            End Set
        End Property
        
        Public Property Consorzi() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.ConsorziColumn), Me.dtBIL_088.ConsorziColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ConsorziColumn), value, Me.dtBIL_088.ConsorziColumn.ColumnName)
            End Set
        End Property
        
        Public Property ScaricaDettaglio() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ScaricaDettaglioColumn), Me.dtBIL_088.ScaricaDettaglioColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ScaricaDettaglioColumn), value, Me.dtBIL_088.ScaricaDettaglioColumn.ColumnName)
            End Set
        End Property
        
        Public Property Filler01() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Filler01Column), Me.dtBIL_088.Filler01Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Filler01Column), value, Me.dtBIL_088.Filler01Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler02() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Filler02Column), Me.dtBIL_088.Filler02Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Filler02Column), value, Me.dtBIL_088.Filler02Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler03() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Filler03Column), Me.dtBIL_088.Filler03Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Filler03Column), value, Me.dtBIL_088.Filler03Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler04() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Filler04Column), Me.dtBIL_088.Filler04Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Filler04Column), value, Me.dtBIL_088.Filler04Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
