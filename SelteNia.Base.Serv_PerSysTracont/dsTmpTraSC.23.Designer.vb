Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X812ECSocDataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Public ReadOnly Property X812_DB7602023TCOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_DB7602023TCO
            End Get
        End Property
        
        Public ReadOnly Property X812_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_FLAG
            End Get
        End Property
        
        Public ReadOnly Property X812_ChiaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_Chiave
            End Get
        End Property
        
        Public ReadOnly Property X812_CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_CodFis
            End Get
        End Property
        
        Public ReadOnly Property X812_SubInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_SubIns
            End Get
        End Property
        
        Public ReadOnly Property X812_IniPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_IniPer
            End Get
        End Property
        
        Public ReadOnly Property X812_FinPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_FinPer
            End Get
        End Property
        
        Public ReadOnly Property X812_SimulazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_Simulazione
            End Get
        End Property
        
        Public ReadOnly Property X812_TipoDichColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_TipoDich
            End Get
        End Property
        
        Public ReadOnly Property X812_EC1_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC1_Bar
            End Get
        End Property
        
        Public ReadOnly Property X812_EC2_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC2_Bar
            End Get
        End Property
        
        Public ReadOnly Property X812_EC3_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC3_Bar
            End Get
        End Property
        
        Public ReadOnly Property X812_EC4_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC4_Bar
            End Get
        End Property
        
        Public ReadOnly Property X812_EC5_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC5_Bar
            End Get
        End Property
        
        Public ReadOnly Property X812_EC6_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC6_Bar
            End Get
        End Property
        
        Public ReadOnly Property X812_EC1_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC1_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property X812_EC1_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC1_Dec
            End Get
        End Property
        
        Public ReadOnly Property X812_EC2_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC2_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property X812_EC2_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC2_Dec
            End Get
        End Property
        
        Public ReadOnly Property X812_EC3_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC3_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property X812_EC3_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC3_Dec
            End Get
        End Property
        
        Public ReadOnly Property X812_EC4_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC4_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property X812_EC4_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC4_Dec
            End Get
        End Property
        
        Public ReadOnly Property X812_EC5_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC5_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property X812_EC5_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC5_Dec
            End Get
        End Property
        
        Public ReadOnly Property X812_EC6_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC6_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property X812_EC6_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC6_Dec
            End Get
        End Property
        
        Public ReadOnly Property X812_Marchi_EccResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_Marchi_EccRes
            End Get
        End Property
        
        Public ReadOnly Property X812_Avviam_EccResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_Avviam_EccRes
            End Get
        End Property
        
        Public ReadOnly Property X812_EC8_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC8_Bar
            End Get
        End Property
        
        Public ReadOnly Property X812_EC9_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC9_Bar
            End Get
        End Property
        
        Public ReadOnly Property X812_EC10_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC10_Bar
            End Get
        End Property
        
        Public ReadOnly Property X812_EC11_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC11_Bar
            End Get
        End Property
        
        Public ReadOnly Property X812_EC8_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC8_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property X812_EC8_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC8_Dec
            End Get
        End Property
        
        Public ReadOnly Property X812_EC9_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC9_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property X812_EC9_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC9_Dec
            End Get
        End Property
        
        Public ReadOnly Property X812_EC10_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC10_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property X812_EC10_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC10_Dec
            End Get
        End Property
        
        Public ReadOnly Property X812_EC11_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC11_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property X812_EC11_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC11_Dec
            End Get
        End Property
        
        Public ReadOnly Property X812_EC13_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC13_Bar
            End Get
        End Property
        
        Public ReadOnly Property X812_EC14_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC14_Bar
            End Get
        End Property
        
        Public ReadOnly Property X812_EC15_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC15_Bar
            End Get
        End Property
        
        Public ReadOnly Property X812_EC16_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC16_Bar
            End Get
        End Property
        
        Public ReadOnly Property X812_EC17_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC17_Bar
            End Get
        End Property
        
        Public ReadOnly Property X812_EC18_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC18_Bar
            End Get
        End Property
        
        Public ReadOnly Property X812_EC13_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC13_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property X812_EC13_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC13_Dec
            End Get
        End Property
        
        Public ReadOnly Property X812_EC14_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC14_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property X812_EC14_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC14_Dec
            End Get
        End Property
        
        Public ReadOnly Property X812_EC15_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC15_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property X812_EC15_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC15_Dec
            End Get
        End Property
        
        Public ReadOnly Property X812_EC16_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC16_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property X812_EC16_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC16_Dec
            End Get
        End Property
        
        Public ReadOnly Property X812_EC17_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC17_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property X812_EC17_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC17_Dec
            End Get
        End Property
        
        Public ReadOnly Property X812_EC18_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC18_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property X812_EC18_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC18_Dec
            End Get
        End Property
        
        Public ReadOnly Property X812_EC1_ValCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC1_ValCiv
            End Get
        End Property
        
        Public ReadOnly Property X812_EC1_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC1_ValFis
            End Get
        End Property
        
        Public ReadOnly Property X812_EC2_ValCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC2_ValCiv
            End Get
        End Property
        
        Public ReadOnly Property X812_EC2_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC2_ValFis
            End Get
        End Property
        
        Public ReadOnly Property X812_EC3_ValCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC3_ValCiv
            End Get
        End Property
        
        Public ReadOnly Property X812_EC3_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC3_ValFis
            End Get
        End Property
        
        Public ReadOnly Property X812_EC4_ValCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC4_ValCiv
            End Get
        End Property
        
        Public ReadOnly Property X812_EC4_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC4_ValFis
            End Get
        End Property
        
        Public ReadOnly Property X812_EC5_ValCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC5_ValCiv
            End Get
        End Property
        
        Public ReadOnly Property X812_EC5_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC5_ValFis
            End Get
        End Property
        
        Public ReadOnly Property X812_EC6_ValCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC6_ValCiv
            End Get
        End Property
        
        Public ReadOnly Property X812_EC6_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC6_ValFis
            End Get
        End Property
        
        Public ReadOnly Property X812_EC8_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC8_Man
            End Get
        End Property
        
        Public ReadOnly Property X812_EC8_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC8_ValFis
            End Get
        End Property
        
        Public ReadOnly Property X812_EC9_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC9_Man
            End Get
        End Property
        
        Public ReadOnly Property X812_EC9_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC9_ValFis
            End Get
        End Property
        
        Public ReadOnly Property X812_EC10_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC10_Man
            End Get
        End Property
        
        Public ReadOnly Property X812_EC10_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC10_ValFis
            End Get
        End Property
        
        Public ReadOnly Property X812_EC11_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC11_Man
            End Get
        End Property
        
        Public ReadOnly Property X812_EC11_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC11_ValFis
            End Get
        End Property
        
        Public ReadOnly Property X812_EC13_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC13_Man
            End Get
        End Property
        
        Public ReadOnly Property X812_EC13_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC13_ValFis
            End Get
        End Property
        
        Public ReadOnly Property X812_EC14_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC14_Man
            End Get
        End Property
        
        Public ReadOnly Property X812_EC14_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC14_ValFis
            End Get
        End Property
        
        Public ReadOnly Property X812_EC15_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC15_Man
            End Get
        End Property
        
        Public ReadOnly Property X812_EC15_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC15_ValFis
            End Get
        End Property
        
        Public ReadOnly Property X812_EC16_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC16_Man
            End Get
        End Property
        
        Public ReadOnly Property X812_EC16_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC16_ValFis
            End Get
        End Property
        
        Public ReadOnly Property X812_EC17_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC17_Man
            End Get
        End Property
        
        Public ReadOnly Property X812_EC17_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC17_ValFis
            End Get
        End Property
        
        Public ReadOnly Property X812_EC18_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC18_Man
            End Get
        End Property
        
        Public ReadOnly Property X812_EC18_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX812_EC18_ValFis
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As X812ECSocRow
            Get
                Return CType(Me.Rows(index),X812ECSocRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As X812ECSocDataTable = CType(MyBase.Clone,X812ECSocDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function NewX812ECSocRow() As X812ECSocRow
            Return CType(Me.NewRow,X812ECSocRow)
        End Function
        
        Public Sub RemoveX812ECSocRow(ByVal row As X812ECSocRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub AddX812ECSocRow(ByVal row As X812ECSocRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New X812ECSocRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(X812ECSocRow)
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
        
        Public ReadOnly Property ExtTipoValidita(ByVal dc As Global.System.Data.DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtTipoValidita"),Integer)
            End Get
        End Property
        
        Public ReadOnly Property RetLenTab() As Integer
            Get
                Return 841
            End Get
        End Property
        
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As Global.System.Data.DataColumn) As String
            Get
                Return CType(dc.ExtendedProperties("ExtDescrizioneOrg"),String)
            End Get
        End Property
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class X812ECSocRow
        Inherits Global.System.Data.DataRow
        
        Private dtX812ECSoc As X812ECSocDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dtX812ECSoc = CType(Me.Table,X812ECSocDataTable)
        End Sub
        
        Public Property X812_DB7602023TCO() As String
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_DB7602023TCOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX812ECSoc.X812_DB7602023TCOColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_DB7602023TCOColumn) = Left(value, 0)
                End If
            End Set
        End Property
        
        Public Property X812_FLAG() As String
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_FLAGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX812ECSoc.X812_FLAGColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_FLAGColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X812_Chiave() As String
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_ChiaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX812ECSoc.X812_ChiaveColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_ChiaveColumn) = Left(value, 2)
                End If
            End Set
        End Property
        
        Public Property X812_CodFis() As String
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_CodFisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX812ECSoc.X812_CodFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_CodFisColumn) = Left(value, 11)
                End If
            End Set
        End Property
        
        Public Property X812_SubIns() As String
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_SubInsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX812ECSoc.X812_SubInsColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_SubInsColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X812_IniPer() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_IniPerColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set
                If (value = New Date(0)) Then
                    Me(Me.dtX812ECSoc.X812_IniPerColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_IniPerColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_FinPer() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_FinPerColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set
                If (value = New Date(0)) Then
                    Me(Me.dtX812ECSoc.X812_FinPerColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_FinPerColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_Simulazione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_SimulazioneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX812ECSoc.X812_SimulazioneColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_SimulazioneColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_TipoDich() As String
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_TipoDichColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX812ECSoc.X812_TipoDichColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_TipoDichColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X812_EC1_Bar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC1_BarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX812ECSoc.X812_EC1_BarColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC1_BarColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC2_Bar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC2_BarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX812ECSoc.X812_EC2_BarColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC2_BarColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC3_Bar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC3_BarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX812ECSoc.X812_EC3_BarColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC3_BarColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC4_Bar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC4_BarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX812ECSoc.X812_EC4_BarColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC4_BarColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC5_Bar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC5_BarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX812ECSoc.X812_EC5_BarColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC5_BarColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC6_Bar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC6_BarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX812ECSoc.X812_EC6_BarColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC6_BarColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC1_EccPreg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC1_EccPregColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC1_EccPregColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC1_EccPregColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC1_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC1_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC1_DecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC1_DecColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
