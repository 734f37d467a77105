Partial Public Class ds760_004
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_004DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


        Public ReadOnly Property VarAumFlag01Column() As DataColumn
            Get
                Return Me.dcVarAumFlag01
            End Get
        End Property

        Public ReadOnly Property VarAumCod01Column() As DataColumn
            Get
                Return Me.dcVarAumCod01
            End Get
        End Property

        Public ReadOnly Property VarAumVal01Column() As DataColumn
            Get
                Return Me.dcVarAumVal01
            End Get
        End Property

        Public ReadOnly Property VarAumCod02Column() As DataColumn
            Get
                Return Me.dcVarAumCod02
            End Get
        End Property

        Public ReadOnly Property VarAumVal02Column() As DataColumn
            Get
                Return Me.dcVarAumVal02
            End Get
        End Property

        Public ReadOnly Property VarAumCod03Column() As DataColumn
            Get
                Return Me.dcVarAumCod03
            End Get
        End Property

        Public ReadOnly Property VarAumCod04Column() As DataColumn
            Get
                Return Me.dcVarAumCod04
            End Get
        End Property

        Public ReadOnly Property VarAumVal04Column() As DataColumn
            Get
                Return Me.dcVarAumVal04
            End Get
        End Property

        Public ReadOnly Property VarAumCod06Column() As DataColumn
            Get
                Return Me.dcVarAumCod06
            End Get
        End Property

        Public ReadOnly Property VarAumVal06Column() As DataColumn
            Get
                Return Me.dcVarAumVal06
            End Get
        End Property

        Public ReadOnly Property VarAumCod08Column() As DataColumn
            Get
                Return Me.dcVarAumCod08
            End Get
        End Property

        Public ReadOnly Property VarAumCod09Column() As DataColumn
            Get
                Return Me.dcVarAumCod09
            End Get
        End Property

        Public ReadOnly Property VarAumCod10Column() As DataColumn
            Get
                Return Me.dcVarAumCod10
            End Get
        End Property

        Public ReadOnly Property VarAumCod11Column() As DataColumn
            Get
                Return Me.dcVarAumCod11
            End Get
        End Property

        Public ReadOnly Property VarAumCod12Column() As DataColumn
            Get
                Return Me.dcVarAumCod12
            End Get
        End Property

        Public ReadOnly Property VarAumVal12Column() As DataColumn
            Get
                Return Me.dcVarAumVal12
            End Get
        End Property

        Public ReadOnly Property VarAumCod13Column() As DataColumn
            Get
                Return Me.dcVarAumCod13
            End Get
        End Property

        Public ReadOnly Property VarAumVal13Column() As DataColumn
            Get
                Return Me.dcVarAumVal13
            End Get
        End Property

        Public ReadOnly Property VarAumCod15Column() As DataColumn
            Get
                Return Me.dcVarAumCod15
            End Get
        End Property

        Public ReadOnly Property VarAumVal15Column() As DataColumn
            Get
                Return Me.dcVarAumVal15
            End Get
        End Property

        Public ReadOnly Property VarAumCod99Column() As DataColumn
            Get
                Return Me.dcVarAumCod99
            End Get
        End Property

        Public ReadOnly Property VarDimCod21Column() As DataColumn
            Get
                Return Me.dcVarDimCod21
            End Get
        End Property

        Public ReadOnly Property VarDimVal21Column() As DataColumn
            Get
                Return Me.dcVarDimVal21
            End Get
        End Property

        Public ReadOnly Property VarDimCod24Column() As DataColumn
            Get
                Return Me.dcVarDimCod24
            End Get
        End Property

        Public ReadOnly Property VarDimVal24Column() As DataColumn
            Get
                Return Me.dcVarDimVal24
            End Get
        End Property

        Public ReadOnly Property VarDimCod25Column() As DataColumn
            Get
                Return Me.dcVarDimCod25
            End Get
        End Property

        Public ReadOnly Property AV_ImpEstereC2Column() As DataColumn
            Get
                Return Me.dcAV_ImpEstereC2
            End Get
        End Property

        Public ReadOnly Property AltreSpPiuEsDedColumn() As DataColumn
            Get
                Return Me.dcAltreSpPiuEsDed
            End Get
        End Property

        Public ReadOnly Property AltreSpDedRicaviColumn() As DataColumn
            Get
                Return Me.dcAltreSpDedRicavi
            End Get
        End Property

        Public ReadOnly Property VarDimCod27Column() As DataColumn
            Get
                Return Me.dcVarDimCod27
            End Get
        End Property

        Public ReadOnly Property VarDimVal27Column() As DataColumn
            Get
                Return Me.dcVarDimVal27
            End Get
        End Property

        Public ReadOnly Property VarAumCod17Column() As DataColumn
            Get
                Return Me.dcVarAumCod17
            End Get
        End Property

        Public ReadOnly Property VarAumVal17Column() As DataColumn
            Get
                Return Me.dcVarAumVal17
            End Get
        End Property

        Public ReadOnly Property VarDimCod28Column() As DataColumn
            Get
                Return Me.dcVarDimCod28
            End Get
        End Property

        Public ReadOnly Property VarDimVal28Column() As DataColumn
            Get
                Return Me.dcVarDimVal28
            End Get
        End Property

        Public ReadOnly Property VarDimCod29Column() As DataColumn
            Get
                Return Me.dcVarDimCod29
            End Get
        End Property

        Public ReadOnly Property VarDimVal29Column() As DataColumn
            Get
                Return Me.dcVarDimVal29
            End Get
        End Property

        Public ReadOnly Property DeduzioneCarburantiColumn() As DataColumn
            Get
                Return Me.dcDeduzioneCarburanti
            End Get
        End Property

        Public ReadOnly Property G41_Art167Column() As DataColumn
            Get
                Return Me.dcG41_Art167
            End Get
        End Property

        Public ReadOnly Property G41_NumProgrColumn() As DataColumn
            Get
                Return Me.dcG41_NumProgr
            End Get
        End Property

        Public ReadOnly Property G41_CodIdEstColumn() As DataColumn
            Get
                Return Me.dcG41_CodIdEst
            End Get
        End Property

        Public ReadOnly Property G41_CodEstColumn() As DataColumn
            Get
                Return Me.dcG41_CodEst
            End Get
        End Property

        Public ReadOnly Property G41_Periodo5Column() As DataColumn
            Get
                Return Me.dcG41_Periodo5
            End Get
        End Property

        Public ReadOnly Property G41_Periodo4Column() As DataColumn
            Get
                Return Me.dcG41_Periodo4
            End Get
        End Property

        Public ReadOnly Property G41_Periodo3Column() As DataColumn
            Get
                Return Me.dcG41_Periodo3
            End Get
        End Property

        Public ReadOnly Property G41_Periodo2Column() As DataColumn
            Get
                Return Me.dcG41_Periodo2
            End Get
        End Property

        Public ReadOnly Property G41_Periodo1Column() As DataColumn
            Get
                Return Me.dcG41_Periodo1
            End Get
        End Property

        Public ReadOnly Property G41_PerdNettaColumn() As DataColumn
            Get
                Return Me.dcG41_PerdNetta
            End Get
        End Property

        Public ReadOnly Property G41_ReddImpColumn() As DataColumn
            Get
                Return Me.dcG41_ReddImp
            End Get
        End Property

        Public ReadOnly Property G41_PerdNettaResColumn() As DataColumn
            Get
                Return Me.dcG41_PerdNettaRes
            End Get
        End Property

        Public ReadOnly Property G41_PerdNettaResTrColumn() As DataColumn
            Get
                Return Me.dcG41_PerdNettaResTr
            End Get
        End Property

        Public ReadOnly Property G41_CodFisColumn() As DataColumn
            Get
                Return Me.dcG41_CodFis
            End Get
        End Property

        Public ReadOnly Property SpManutCompColumn() As DataColumn
            Get
                Return Me.dcSpManutComp
            End Get
        End Property

        Public ReadOnly Property SpManutDedEsColumn() As DataColumn
            Get
                Return Me.dcSpManutDedEs
            End Get
        End Property

        Public ReadOnly Property PatentBox_c2Column() As DataColumn
            Get
                Return Me.dcPatentBox_c2
            End Get
        End Property

        Public ReadOnly Property Documentazione_c3Column() As DataColumn
            Get
                Return Me.dcDocumentazione_c3
            End Get
        End Property

        Public ReadOnly Property VarDimVal28_29_IresColumn() As DataColumn
            Get
                Return Me.dcVarDimVal28_29_Ires
            End Get
        End Property

        Public ReadOnly Property RicAttSin_ForfColumn() As DataColumn
            Get
                Return Me.dcRicAttSin_Forf
            End Get
        End Property

        Public ReadOnly Property RicAltreAtt_ForfColumn() As DataColumn
            Get
                Return Me.dcRicAltreAtt_Forf
            End Get
        End Property

        Public ReadOnly Property RicFontiRinno_ForfColumn() As DataColumn
            Get
                Return Me.dcRicFontiRinno_Forf
            End Get
        End Property

        Public ReadOnly Property RicEno_OleoColumn() As DataColumn
            Get
                Return Me.dcRicEno_Oleo
            End Get
        End Property

        Public ReadOnly Property VarAumCod20Column() As DataColumn
            Get
                Return Me.dcVarAumCod20
            End Get
        End Property

        Public ReadOnly Property VarAumVal20Column() As DataColumn
            Get
                Return Me.dcVarAumVal20
            End Get
        End Property

        Public ReadOnly Property VarAumCod21Column() As DataColumn
            Get
                Return Me.dcVarAumCod21
            End Get
        End Property

        Public ReadOnly Property VarAumVal21Column() As DataColumn
            Get
                Return Me.dcVarAumVal21
            End Get
        End Property

        Public ReadOnly Property EsistInizialiArt94Column() As DataColumn
            Get
                Return Me.dcEsistInizialiArt94
            End Get
        End Property

        Public ReadOnly Property TotEsistInizialiColumn() As DataColumn
            Get
                Return Me.dcTotEsistIniziali
            End Get
        End Property

        Public ReadOnly Property DedForfRicaviG2Column() As DataColumn
            Get
                Return Me.dcDedForfRicaviG2
            End Get
        End Property

        Public ReadOnly Property DedForfRicaviG4Column() As DataColumn
            Get
                Return Me.dcDedForfRicaviG4
            End Get
        End Property

        Public ReadOnly Property TotDedForfRicaviColumn() As DataColumn
            Get
                Return Me.dcTotDedForfRicavi
            End Get
        End Property

        Public ReadOnly Property VarDimCod34Column() As DataColumn
            Get
                Return Me.dcVarDimCod34
            End Get
        End Property

        Public ReadOnly Property VarDimVal34Column() As DataColumn
            Get
                Return Me.dcVarDimVal34
            End Get
        End Property

        Public ReadOnly Property VarDimCod35Column() As DataColumn
            Get
                Return Me.dcVarDimCod35
            End Get
        End Property

        Public ReadOnly Property VarDimVal35Column() As DataColumn
            Get
                Return Me.dcVarDimVal35
            End Get
        End Property

        Public ReadOnly Property VarDimCod36Column() As DataColumn
            Get
                Return Me.dcVarDimCod36
            End Get
        End Property

        Public ReadOnly Property VarDimVal36Column() As DataColumn
            Get
                Return Me.dcVarDimVal36
            End Get
        End Property

        Public ReadOnly Property VarDimCod37Column() As DataColumn
            Get
                Return Me.dcVarDimCod37
            End Get
        End Property

        Public ReadOnly Property VarDimVal37Column() As DataColumn
            Get
                Return Me.dcVarDimVal37
            End Get
        End Property

        Public ReadOnly Property VarDimCod38Column() As DataColumn
            Get
                Return Me.dcVarDimCod38
            End Get
        End Property

        Public ReadOnly Property VarDimVal38Column() As DataColumn
            Get
                Return Me.dcVarDimVal38
            End Get
        End Property

        Public ReadOnly Property MaggAmmCod36Column() As DataColumn
            Get
                Return Me.dcMaggAmmCod36
            End Get
        End Property

        Public ReadOnly Property MaggCanoniCod36Column() As DataColumn
            Get
                Return Me.dcMaggCanoniCod36
            End Get
        End Property

        Public ReadOnly Property MaggAmmCod37Column() As DataColumn
            Get
                Return Me.dcMaggAmmCod37
            End Get
        End Property

        Public ReadOnly Property MaggCanoniCod37Column() As DataColumn
            Get
                Return Me.dcMaggCanoniCod37
            End Get
        End Property

        Public ReadOnly Property MaggAmmCod38Column() As DataColumn
            Get
                Return Me.dcMaggAmmCod38
            End Get
        End Property

        Public ReadOnly Property MaggCanoniCod38Column() As DataColumn
            Get
                Return Me.dcMaggCanoniCod38
            End Get
        End Property

        Public ReadOnly Property EsenteImpSocC3Column() As DataColumn
            Get
                Return Me.dcEsenteImpSocC3
            End Get
        End Property

        Public ReadOnly Property EsenteImpSocC4Column() As DataColumn
            Get
                Return Me.dcEsenteImpSocC4
            End Get
        End Property

        Public ReadOnly Property VarDimCod40Column() As DataColumn
            Get
                Return Me.dcVarDimCod40
            End Get
        End Property

        Public ReadOnly Property VarDimVal40Column() As DataColumn
            Get
                Return Me.dcVarDimVal40
            End Get
        End Property

        Public ReadOnly Property G41_PerdNettaRicColumn() As DataColumn
            Get
                Return Me.dcG41_PerdNettaRic
            End Get
        End Property

        Public ReadOnly Property VarAumCod22Column() As DataColumn
            Get
                Return Me.dcVarAumCod22
            End Get
        End Property

        Public ReadOnly Property VarAumVal22Column() As DataColumn
            Get
                Return Me.dcVarAumVal22
            End Get
        End Property

        Public ReadOnly Property VarAumCod23Column() As DataColumn
            Get
                Return Me.dcVarAumCod23
            End Get
        End Property

        Public ReadOnly Property VarAumVal23Column() As DataColumn
            Get
                Return Me.dcVarAumVal23
            End Get
        End Property

        Public ReadOnly Property VarAumCod25Column() As DataColumn
            Get
                Return Me.dcVarAumCod25
            End Get
        End Property

        Public ReadOnly Property VarAumVal25Column() As DataColumn
            Get
                Return Me.dcVarAumVal25
            End Get
        End Property

        Public ReadOnly Property VarAumCod26Column() As DataColumn
            Get
                Return Me.dcVarAumCod26
            End Get
        End Property

        Public ReadOnly Property VarAumVal26Column() As DataColumn
            Get
                Return Me.dcVarAumVal26
            End Get
        End Property

        Public ReadOnly Property VarDimCod41Column() As DataColumn
            Get
                Return Me.dcVarDimCod41
            End Get
        End Property

        Public ReadOnly Property VarDimVal41Column() As DataColumn
            Get
                Return Me.dcVarDimVal41
            End Get
        End Property

        Public ReadOnly Property VarDimCod42Column() As DataColumn
            Get
                Return Me.dcVarDimCod42
            End Get
        End Property

        Public ReadOnly Property VarDimVal42Column() As DataColumn
            Get
                Return Me.dcVarDimVal42
            End Get
        End Property

        Public ReadOnly Property VarDimCod43Column() As DataColumn
            Get
                Return Me.dcVarDimCod43
            End Get
        End Property

        Public ReadOnly Property VarDimVal43Column() As DataColumn
            Get
                Return Me.dcVarDimVal43
            End Get
        End Property

        Public ReadOnly Property VarDimCod44Column() As DataColumn
            Get
                Return Me.dcVarDimCod44
            End Get
        End Property

        Public ReadOnly Property VarDimVal44Column() As DataColumn
            Get
                Return Me.dcVarDimVal44
            End Get
        End Property

        Public ReadOnly Property VarDimCod45Column() As DataColumn
            Get
                Return Me.dcVarDimCod45
            End Get
        End Property

        Public ReadOnly Property VarDimVal45Column() As DataColumn
            Get
                Return Me.dcVarDimVal45
            End Get
        End Property

        Public ReadOnly Property VarDimCod46Column() As DataColumn
            Get
                Return Me.dcVarDimCod46
            End Get
        End Property

        Public ReadOnly Property VarDimVal46Column() As DataColumn
            Get
                Return Me.dcVarDimVal46
            End Get
        End Property

        Public ReadOnly Property VarDimCod47Column() As DataColumn
            Get
                Return Me.dcVarDimCod47
            End Get
        End Property

        Public ReadOnly Property VarDimVal47Column() As DataColumn
            Get
                Return Me.dcVarDimVal47
            End Get
        End Property

        Public ReadOnly Property VarDimCod48Column() As DataColumn
            Get
                Return Me.dcVarDimCod48
            End Get
        End Property

        Public ReadOnly Property VarDimVal48Column() As DataColumn
            Get
                Return Me.dcVarDimVal48
            End Get
        End Property

        Public ReadOnly Property VarDimCod49Column() As DataColumn
            Get
                Return Me.dcVarDimCod49
            End Get
        End Property

        Public ReadOnly Property VarDimVal49Column() As DataColumn
            Get
                Return Me.dcVarDimVal49
            End Get
        End Property

        Public ReadOnly Property VarDimCod50Column() As DataColumn
            Get
                Return Me.dcVarDimCod50
            End Get
        End Property

        Public ReadOnly Property VarDimVal50Column() As DataColumn
            Get
                Return Me.dcVarDimVal50
            End Get
        End Property

        Public ReadOnly Property ErogLib_c2_FlagColumn() As DataColumn
            Get
                Return Me.dcErogLib_c2_Flag
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_004Row
            Get
                Return CType(Me.Rows(index), _760_004Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _760_004DataTable = CType(MyBase.Clone, _760_004DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_004Row() As _760_004Row
            Return CType(Me.NewRow, _760_004Row)
        End Function

        Public Sub Remove_760_004Row(ByVal row As _760_004Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_004Row(ByVal row As _760_004Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_004Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_004Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_004Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_004Row)
        End Function

    End Class
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_004Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        Private dt760_004 As _760_004DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_004 = CType(Me.Table, _760_004DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.FLAGColumn), Me.dt760_004.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.FLAGColumn), value, Me.dt760_004.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.DatVarColumn), Me.dt760_004.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.DatVarColumn), value, Me.dt760_004.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.OraVarColumn), Me.dt760_004.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.OraVarColumn), value, Me.dt760_004.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.FlagEditColumn), Me.dt760_004.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.FlagEditColumn), value, Me.dt760_004.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.ChiavePadreColumn), Me.dt760_004.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.ChiavePadreColumn), value, Me.dt760_004.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.ChiaveCustomColumn), Me.dt760_004.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.ChiaveCustomColumn), value, Me.dt760_004.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.ChiaveMovColumn), Me.dt760_004.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.ChiaveMovColumn), value, Me.dt760_004.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Provenienza() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_004.ProvenienzaColumn), Me.dt760_004.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dt760_004.ProvenienzaColumn), value, Me.dt760_004.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property UnicoStp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.UnicoStpColumn), Me.dt760_004.UnicoStpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.UnicoStpColumn), value, Me.dt760_004.UnicoStpColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_G() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_004.Calc_GColumn), Me.dt760_004.Calc_GColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If Not ("0|1").Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_G della tabella 760_004", Value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_004.Calc_GColumn), value, Me.dt760_004.Calc_GColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property CodifOld() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.CodifOldColumn), Me.dt760_004.CodifOldColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.CodifOldColumn), value, Me.dt760_004.CodifOldColumn.ColumnName)
            End Set
        End Property

        Public Property CausaEsclPar() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_004.CausaEsclParColumn), Me.dt760_004.CausaEsclParColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dt760_004.CausaEsclParColumn), value, Me.dt760_004.CausaEsclParColumn.ColumnName)
            End Set
        End Property

        Public Property DatCessAtt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.DatCessAttColumn), Me.dt760_004.DatCessAttColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.DatCessAttColumn), value, Me.dt760_004.DatCessAttColumn.ColumnName)
            End Set
        End Property

        Public Property BarArt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.BarArtColumn), Me.dt760_004.BarArtColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.BarArtColumn), value, Me.dt760_004.BarArtColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
