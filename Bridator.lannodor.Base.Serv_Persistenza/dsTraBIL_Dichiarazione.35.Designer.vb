Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _BIL_301DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property CodComResAmmColumn() As DataColumn
            Get
                Return Me.dcCodComResAmm
            End Get
        End Property
        
        Public ReadOnly Property ComResAmmColumn() As DataColumn
            Get
                Return Me.dcComResAmm
            End Get
        End Property
        
        Public ReadOnly Property PrResAmmColumn() As DataColumn
            Get
                Return Me.dcPrResAmm
            End Get
        End Property
        
        Public ReadOnly Property CapResAmmColumn() As DataColumn
            Get
                Return Me.dcCapResAmm
            End Get
        End Property
        
        Public ReadOnly Property IndResAmmColumn() As DataColumn
            Get
                Return Me.dcIndResAmm
            End Get
        End Property
        
        Public ReadOnly Property TelefonoAmmColumn() As DataColumn
            Get
                Return Me.dcTelefonoAmm
            End Get
        End Property
        
        Public ReadOnly Property EMailAmmColumn() As DataColumn
            Get
                Return Me.dcEMailAmm
            End Get
        End Property
        
        Public ReadOnly Property CodFisLiqColumn() As DataColumn
            Get
                Return Me.dcCodFisLiq
            End Get
        End Property
        
        Public ReadOnly Property CodComResLiqColumn() As DataColumn
            Get
                Return Me.dcCodComResLiq
            End Get
        End Property
        
        Public ReadOnly Property ComResLiqColumn() As DataColumn
            Get
                Return Me.dcComResLiq
            End Get
        End Property
        
        Public ReadOnly Property PrResLiqColumn() As DataColumn
            Get
                Return Me.dcPrResLiq
            End Get
        End Property
        
        Public ReadOnly Property CapResLiqColumn() As DataColumn
            Get
                Return Me.dcCapResLiq
            End Get
        End Property
        
        Public ReadOnly Property IndResLiqColumn() As DataColumn
            Get
                Return Me.dcIndResLiq
            End Get
        End Property
        
        Public ReadOnly Property TelefonoLiqColumn() As DataColumn
            Get
                Return Me.dcTelefonoLiq
            End Get
        End Property
        
        Public ReadOnly Property EMailLiqColumn() As DataColumn
            Get
                Return Me.dcEMailLiq
            End Get
        End Property
        
        Public ReadOnly Property CodFisColleLiqui1Column() As DataColumn
            Get
                Return Me.dcCodFisColleLiqui1
            End Get
        End Property
        
        Public ReadOnly Property CodComResColleLiqui1Column() As DataColumn
            Get
                Return Me.dcCodComResColleLiqui1
            End Get
        End Property
        
        Public ReadOnly Property ComResColleLiqui1Column() As DataColumn
            Get
                Return Me.dcComResColleLiqui1
            End Get
        End Property
        
        Public ReadOnly Property PrResColleLiqui1Column() As DataColumn
            Get
                Return Me.dcPrResColleLiqui1
            End Get
        End Property
        
        Public ReadOnly Property CapResColleLiqui1Column() As DataColumn
            Get
                Return Me.dcCapResColleLiqui1
            End Get
        End Property
        
        Public ReadOnly Property IndResColleLiqui1Column() As DataColumn
            Get
                Return Me.dcIndResColleLiqui1
            End Get
        End Property
        
        Public ReadOnly Property TelefonoColleLiqui1Column() As DataColumn
            Get
                Return Me.dcTelefonoColleLiqui1
            End Get
        End Property
        
        Public ReadOnly Property EMailColleLiqui1Column() As DataColumn
            Get
                Return Me.dcEMailColleLiqui1
            End Get
        End Property
        
        Public ReadOnly Property CodFisColleLiqui2Column() As DataColumn
            Get
                Return Me.dcCodFisColleLiqui2
            End Get
        End Property
        
        Public ReadOnly Property CodComResColleLiqui2Column() As DataColumn
            Get
                Return Me.dcCodComResColleLiqui2
            End Get
        End Property
        
        Public ReadOnly Property ComResColleLiqui2Column() As DataColumn
            Get
                Return Me.dcComResColleLiqui2
            End Get
        End Property
        
        Public ReadOnly Property PrResColleLiqui2Column() As DataColumn
            Get
                Return Me.dcPrResColleLiqui2
            End Get
        End Property
        
        Public ReadOnly Property CapResColleLiqui2Column() As DataColumn
            Get
                Return Me.dcCapResColleLiqui2
            End Get
        End Property
        
        Public ReadOnly Property IndResColleLiqui2Column() As DataColumn
            Get
                Return Me.dcIndResColleLiqui2
            End Get
        End Property
        
        Public ReadOnly Property TelefonoColleLiqui2Column() As DataColumn
            Get
                Return Me.dcTelefonoColleLiqui2
            End Get
        End Property
        
        Public ReadOnly Property EMailColleLiqui2Column() As DataColumn
            Get
                Return Me.dcEMailColleLiqui2
            End Get
        End Property
        
        Public ReadOnly Property CodFisColleLiqui3Column() As DataColumn
            Get
                Return Me.dcCodFisColleLiqui3
            End Get
        End Property
        
        Public ReadOnly Property CodComResColleLiqui3Column() As DataColumn
            Get
                Return Me.dcCodComResColleLiqui3
            End Get
        End Property
        
        Public ReadOnly Property ComResColleLiqui3Column() As DataColumn
            Get
                Return Me.dcComResColleLiqui3
            End Get
        End Property
        
        Public ReadOnly Property PrResColleLiqui3Column() As DataColumn
            Get
                Return Me.dcPrResColleLiqui3
            End Get
        End Property
        
        Public ReadOnly Property CapResColleLiqui3Column() As DataColumn
            Get
                Return Me.dcCapResColleLiqui3
            End Get
        End Property
        
        Public ReadOnly Property IndResColleLiqui3Column() As DataColumn
            Get
                Return Me.dcIndResColleLiqui3
            End Get
        End Property
        
        Public ReadOnly Property TelefonoColleLiqui3Column() As DataColumn
            Get
                Return Me.dcTelefonoColleLiqui3
            End Get
        End Property
        
        Public ReadOnly Property EMailColleLiqui3Column() As DataColumn
            Get
                Return Me.dcEMailColleLiqui3
            End Get
        End Property
        
        Public ReadOnly Property CodFisColleLiqui4Column() As DataColumn
            Get
                Return Me.dcCodFisColleLiqui4
            End Get
        End Property
        
        Public ReadOnly Property CodComResColleLiqui4Column() As DataColumn
            Get
                Return Me.dcCodComResColleLiqui4
            End Get
        End Property
        
        Public ReadOnly Property ComResColleLiqui4Column() As DataColumn
            Get
                Return Me.dcComResColleLiqui4
            End Get
        End Property
        
        Public ReadOnly Property PrResColleLiqui4Column() As DataColumn
            Get
                Return Me.dcPrResColleLiqui4
            End Get
        End Property
        
        Public ReadOnly Property CapResColleLiqui4Column() As DataColumn
            Get
                Return Me.dcCapResColleLiqui4
            End Get
        End Property
        
        Public ReadOnly Property IndResColleLiqui4Column() As DataColumn
            Get
                Return Me.dcIndResColleLiqui4
            End Get
        End Property
        
        Public ReadOnly Property TelefonoColleLiqui4Column() As DataColumn
            Get
                Return Me.dcTelefonoColleLiqui4
            End Get
        End Property
        
        Public ReadOnly Property EMailColleLiqui4Column() As DataColumn
            Get
                Return Me.dcEMailColleLiqui4
            End Get
        End Property
        
        Public ReadOnly Property CodFisColleLiqui5Column() As DataColumn
            Get
                Return Me.dcCodFisColleLiqui5
            End Get
        End Property
        
        Public ReadOnly Property CodComResColleLiqui5Column() As DataColumn
            Get
                Return Me.dcCodComResColleLiqui5
            End Get
        End Property
        
        Public ReadOnly Property ComResColleLiqui5Column() As DataColumn
            Get
                Return Me.dcComResColleLiqui5
            End Get
        End Property
        
        Public ReadOnly Property PrResColleLiqui5Column() As DataColumn
            Get
                Return Me.dcPrResColleLiqui5
            End Get
        End Property
        
        Public ReadOnly Property CapResColleLiqui5Column() As DataColumn
            Get
                Return Me.dcCapResColleLiqui5
            End Get
        End Property
        
        Public ReadOnly Property IndResColleLiqui5Column() As DataColumn
            Get
                Return Me.dcIndResColleLiqui5
            End Get
        End Property
        
        Public ReadOnly Property TelefonoColleLiqui5Column() As DataColumn
            Get
                Return Me.dcTelefonoColleLiqui5
            End Get
        End Property
        
        Public ReadOnly Property EMailColleLiqui5Column() As DataColumn
            Get
                Return Me.dcEMailColleLiqui5
            End Get
        End Property
        
        Public ReadOnly Property CodFisPresColumn() As DataColumn
            Get
                Return Me.dcCodFisPres
            End Get
        End Property
        
        Public ReadOnly Property CodComResPresColumn() As DataColumn
            Get
                Return Me.dcCodComResPres
            End Get
        End Property
        
        Public ReadOnly Property ComResPresColumn() As DataColumn
            Get
                Return Me.dcComResPres
            End Get
        End Property
        
        Public ReadOnly Property PrResPresColumn() As DataColumn
            Get
                Return Me.dcPrResPres
            End Get
        End Property
        
        Public ReadOnly Property CapResPresColumn() As DataColumn
            Get
                Return Me.dcCapResPres
            End Get
        End Property
        
        Public ReadOnly Property IndResPresColumn() As DataColumn
            Get
                Return Me.dcIndResPres
            End Get
        End Property
        
        Public ReadOnly Property TelefonoPresColumn() As DataColumn
            Get
                Return Me.dcTelefonoPres
            End Get
        End Property
        
        Public ReadOnly Property EMailPresColumn() As DataColumn
            Get
                Return Me.dcEMailPres
            End Get
        End Property
        
        Public ReadOnly Property CodFisAmmiDelColumn() As DataColumn
            Get
                Return Me.dcCodFisAmmiDel
            End Get
        End Property
        
        Public ReadOnly Property CodComResAmmiDelColumn() As DataColumn
            Get
                Return Me.dcCodComResAmmiDel
            End Get
        End Property
        
        Public ReadOnly Property ComResAmmiDelColumn() As DataColumn
            Get
                Return Me.dcComResAmmiDel
            End Get
        End Property
        
        Public ReadOnly Property PrResAmmiDelColumn() As DataColumn
            Get
                Return Me.dcPrResAmmiDel
            End Get
        End Property
        
        Public ReadOnly Property CapResAmmiDelColumn() As DataColumn
            Get
                Return Me.dcCapResAmmiDel
            End Get
        End Property
        
        Public ReadOnly Property IndResAmmiDelColumn() As DataColumn
            Get
                Return Me.dcIndResAmmiDel
            End Get
        End Property
        
        Public ReadOnly Property TelefonoAmmiDelColumn() As DataColumn
            Get
                Return Me.dcTelefonoAmmiDel
            End Get
        End Property
        
        Public ReadOnly Property EMailAmmiDelColumn() As DataColumn
            Get
                Return Me.dcEMailAmmiDel
            End Get
        End Property
        
        Public ReadOnly Property CodFisAmmiDisColumn() As DataColumn
            Get
                Return Me.dcCodFisAmmiDis
            End Get
        End Property
        
        Public ReadOnly Property CodComResAmmiDisColumn() As DataColumn
            Get
                Return Me.dcCodComResAmmiDis
            End Get
        End Property
        
        Public ReadOnly Property ComResAmmiDisColumn() As DataColumn
            Get
                Return Me.dcComResAmmiDis
            End Get
        End Property
        
        Public ReadOnly Property PrResAmmiDisColumn() As DataColumn
            Get
                Return Me.dcPrResAmmiDis
            End Get
        End Property
        
        Public ReadOnly Property CapResAmmiDisColumn() As DataColumn
            Get
                Return Me.dcCapResAmmiDis
            End Get
        End Property
        
        Public ReadOnly Property IndResAmmiDisColumn() As DataColumn
            Get
                Return Me.dcIndResAmmiDis
            End Get
        End Property
        
        Public ReadOnly Property TelefonoAmmiDisColumn() As DataColumn
            Get
                Return Me.dcTelefonoAmmiDis
            End Get
        End Property
        
        Public ReadOnly Property EMailAmmiDisColumn() As DataColumn
            Get
                Return Me.dcEMailAmmiDis
            End Get
        End Property
        
        Public ReadOnly Property CodFisAmmiCon1Column() As DataColumn
            Get
                Return Me.dcCodFisAmmiCon1
            End Get
        End Property
        
        Public ReadOnly Property CodComResAmmiCon1Column() As DataColumn
            Get
                Return Me.dcCodComResAmmiCon1
            End Get
        End Property
        
        Public ReadOnly Property ComResAmmiCon1Column() As DataColumn
            Get
                Return Me.dcComResAmmiCon1
            End Get
        End Property
        
        Public ReadOnly Property PrResAmmiCon1Column() As DataColumn
            Get
                Return Me.dcPrResAmmiCon1
            End Get
        End Property
        
        Public ReadOnly Property CapResAmmiCon1Column() As DataColumn
            Get
                Return Me.dcCapResAmmiCon1
            End Get
        End Property
        
        Public ReadOnly Property IndResAmmiCon1Column() As DataColumn
            Get
                Return Me.dcIndResAmmiCon1
            End Get
        End Property
        
        Public ReadOnly Property TelefonoAmmiCon1Column() As DataColumn
            Get
                Return Me.dcTelefonoAmmiCon1
            End Get
        End Property
        
        Public ReadOnly Property EMailAmmiCon1Column() As DataColumn
            Get
                Return Me.dcEMailAmmiCon1
            End Get
        End Property
        
        Public ReadOnly Property CodFisAmmiCon2Column() As DataColumn
            Get
                Return Me.dcCodFisAmmiCon2
            End Get
        End Property
        
        Public ReadOnly Property CodComResAmmiCon2Column() As DataColumn
            Get
                Return Me.dcCodComResAmmiCon2
            End Get
        End Property
        
        Public ReadOnly Property ComResAmmiCon2Column() As DataColumn
            Get
                Return Me.dcComResAmmiCon2
            End Get
        End Property
        
        Public ReadOnly Property PrResAmmiCon2Column() As DataColumn
            Get
                Return Me.dcPrResAmmiCon2
            End Get
        End Property
        
        Public ReadOnly Property CapResAmmiCon2Column() As DataColumn
            Get
                Return Me.dcCapResAmmiCon2
            End Get
        End Property
        
        Public ReadOnly Property IndResAmmiCon2Column() As DataColumn
            Get
                Return Me.dcIndResAmmiCon2
            End Get
        End Property
        
        Public ReadOnly Property TelefonoAmmiCon2Column() As DataColumn
            Get
                Return Me.dcTelefonoAmmiCon2
            End Get
        End Property
        
        Public ReadOnly Property EMailAmmiCon2Column() As DataColumn
            Get
                Return Me.dcEMailAmmiCon2
            End Get
        End Property
        
        Public ReadOnly Property CodFisAmmiCon3Column() As DataColumn
            Get
                Return Me.dcCodFisAmmiCon3
            End Get
        End Property
        
        Public ReadOnly Property CodComResAmmiCon3Column() As DataColumn
            Get
                Return Me.dcCodComResAmmiCon3
            End Get
        End Property
        
        Public ReadOnly Property ComResAmmiCon3Column() As DataColumn
            Get
                Return Me.dcComResAmmiCon3
            End Get
        End Property
        
        Public ReadOnly Property PrResAmmiCon3Column() As DataColumn
            Get
                Return Me.dcPrResAmmiCon3
            End Get
        End Property
        
        Public ReadOnly Property CapResAmmiCon3Column() As DataColumn
            Get
                Return Me.dcCapResAmmiCon3
            End Get
        End Property
        
        Public ReadOnly Property IndResAmmiCon3Column() As DataColumn
            Get
                Return Me.dcIndResAmmiCon3
            End Get
        End Property
        
        Public ReadOnly Property TelefonoAmmiCon3Column() As DataColumn
            Get
                Return Me.dcTelefonoAmmiCon3
            End Get
        End Property
        
        Public ReadOnly Property EMailAmmiCon3Column() As DataColumn
            Get
                Return Me.dcEMailAmmiCon3
            End Get
        End Property
        
        Public ReadOnly Property CodFisAmmiCon4Column() As DataColumn
            Get
                Return Me.dcCodFisAmmiCon4
            End Get
        End Property
        
        Public ReadOnly Property CodComResAmmiCon4Column() As DataColumn
            Get
                Return Me.dcCodComResAmmiCon4
            End Get
        End Property
        
        Public ReadOnly Property ComResAmmiCon4Column() As DataColumn
            Get
                Return Me.dcComResAmmiCon4
            End Get
        End Property
        
        Public ReadOnly Property PrResAmmiCon4Column() As DataColumn
            Get
                Return Me.dcPrResAmmiCon4
            End Get
        End Property
        
        Public ReadOnly Property CapResAmmiCon4Column() As DataColumn
            Get
                Return Me.dcCapResAmmiCon4
            End Get
        End Property
        
        Public ReadOnly Property IndResAmmiCon4Column() As DataColumn
            Get
                Return Me.dcIndResAmmiCon4
            End Get
        End Property
        
        Public ReadOnly Property TelefonoAmmiCon4Column() As DataColumn
            Get
                Return Me.dcTelefonoAmmiCon4
            End Get
        End Property
        
        Public ReadOnly Property EMailAmmiCon4Column() As DataColumn
            Get
                Return Me.dcEMailAmmiCon4
            End Get
        End Property
        
        Public ReadOnly Property CodFisAmmiCon5Column() As DataColumn
            Get
                Return Me.dcCodFisAmmiCon5
            End Get
        End Property
        
        Public ReadOnly Property CodComResAmmiCon5Column() As DataColumn
            Get
                Return Me.dcCodComResAmmiCon5
            End Get
        End Property
        
        Public ReadOnly Property ComResAmmiCon5Column() As DataColumn
            Get
                Return Me.dcComResAmmiCon5
            End Get
        End Property
        
        Public ReadOnly Property PrResAmmiCon5Column() As DataColumn
            Get
                Return Me.dcPrResAmmiCon5
            End Get
        End Property
        
        Public ReadOnly Property CapResAmmiCon5Column() As DataColumn
            Get
                Return Me.dcCapResAmmiCon5
            End Get
        End Property
        
        Public ReadOnly Property IndResAmmiCon5Column() As DataColumn
            Get
                Return Me.dcIndResAmmiCon5
            End Get
        End Property
        
        Public ReadOnly Property TelefonoAmmiCon5Column() As DataColumn
            Get
                Return Me.dcTelefonoAmmiCon5
            End Get
        End Property
        
        Public ReadOnly Property EMailAmmiCon5Column() As DataColumn
            Get
                Return Me.dcEMailAmmiCon5
            End Get
        End Property
        
        Public ReadOnly Property CodFisPresDirColumn() As DataColumn
            Get
                Return Me.dcCodFisPresDir
            End Get
        End Property
        
        Public ReadOnly Property CodComResPresDirColumn() As DataColumn
            Get
                Return Me.dcCodComResPresDir
            End Get
        End Property
        
        Public ReadOnly Property ComResPresDirColumn() As DataColumn
            Get
                Return Me.dcComResPresDir
            End Get
        End Property
        
        Public ReadOnly Property PrResPresDirColumn() As DataColumn
            Get
                Return Me.dcPrResPresDir
            End Get
        End Property
        
        Public ReadOnly Property CapResPresDirColumn() As DataColumn
            Get
                Return Me.dcCapResPresDir
            End Get
        End Property
        
        Public ReadOnly Property IndResPresDirColumn() As DataColumn
            Get
                Return Me.dcIndResPresDir
            End Get
        End Property
        
        Public ReadOnly Property TelefonoPresDirColumn() As DataColumn
            Get
                Return Me.dcTelefonoPresDir
            End Get
        End Property
        
        Public ReadOnly Property EMailPresDirColumn() As DataColumn
            Get
                Return Me.dcEMailPresDir
            End Get
        End Property
        
        Public ReadOnly Property CodFisPresDelColumn() As DataColumn
            Get
                Return Me.dcCodFisPresDel
            End Get
        End Property
        
        Public ReadOnly Property CodComResPresDelColumn() As DataColumn
            Get
                Return Me.dcCodComResPresDel
            End Get
        End Property
        
        Public ReadOnly Property ComResPresDelColumn() As DataColumn
            Get
                Return Me.dcComResPresDel
            End Get
        End Property
        
        Public ReadOnly Property PrResPresDelColumn() As DataColumn
            Get
                Return Me.dcPrResPresDel
            End Get
        End Property
        
        Public ReadOnly Property CapResPresDelColumn() As DataColumn
            Get
                Return Me.dcCapResPresDel
            End Get
        End Property
        
        Public ReadOnly Property IndResPresDelColumn() As DataColumn
            Get
                Return Me.dcIndResPresDel
            End Get
        End Property
        
        Public ReadOnly Property TelefonoPresDelColumn() As DataColumn
            Get
                Return Me.dcTelefonoPresDel
            End Get
        End Property
        
        Public ReadOnly Property EMailPresDelColumn() As DataColumn
            Get
                Return Me.dcEMailPresDel
            End Get
        End Property
        
        Public ReadOnly Property InsManProfColumn() As DataColumn
            Get
                Return Me.dcInsManProf
            End Get
        End Property
        
        Public ReadOnly Property DataUltimoPeriodoColumn() As DataColumn
            Get
                Return Me.dcDataUltimoPeriodo
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _BIL_301Row
            Get
                Return CType(Me.Rows(index),_BIL_301Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _BIL_301DataTable = CType(MyBase.Clone, _BIL_301DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_BIL_301Row() As _BIL_301Row
            Return CType(Me.NewRow, _BIL_301Row)
        End Function
        
        Public Sub Remove_BIL_301Row(ByVal row As _BIL_301Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_BIL_301Row(ByVal row As _BIL_301Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _BIL_301Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_BIL_301Row)
        End Function
        
        Public Function FindByKey(ByVal KeyDic As String, ByVal Sys_NumArc As String) As _BIL_301Row
            Return CType(Me.Rows.Find(New Object() {KeyDic, Sys_NumArc}),_BIL_301Row)
        End Function
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _BIL_301Row
        Inherits DataRowBase
        
        Private dtBIL_301 As _BIL_301DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dtBIL_301 = CType(Me.Table,_BIL_301DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.FLAGColumn), dtBIL_301.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.FLAGColumn), value, dtBIL_301.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.DatVarColumn), dtBIL_301.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.DatVarColumn), value, dtBIL_301.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.OraVarColumn), dtBIL_301.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.OraVarColumn), value, dtBIL_301.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.FlagEditColumn), dtBIL_301.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.FlagEditColumn), value, dtBIL_301.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property KeyDic() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.KeyDicColumn), dtBIL_301.KeyDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.KeyDicColumn), value, dtBIL_301.KeyDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property KeyRagSoc() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.KeyRagSocColumn), dtBIL_301.KeyRagSocColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.KeyRagSocColumn), value, dtBIL_301.KeyRagSocColumn.ColumnName)
            End Set
        End Property
        
        Public Property KeyCodFis() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.KeyCodFisColumn), dtBIL_301.KeyCodFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.KeyCodFisColumn), value, dtBIL_301.KeyCodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property TipoSoc() As Short
            Get
                Return Me.GetFieldShort(Me(dtBIL_301.TipoSocColumn), dtBIL_301.TipoSocColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.TipoSocColumn), value, dtBIL_301.TipoSocColumn.ColumnName)
            End Set
        End Property
        
        Public Property ParIva() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.ParIvaColumn), dtBIL_301.ParIvaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.ParIvaColumn), value, dtBIL_301.ParIvaColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodFis() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.CodFisColumn), dtBIL_301.CodFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.CodFisColumn), value, dtBIL_301.CodFisColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
