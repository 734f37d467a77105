Option Strict Off
Option Explicit On

Imports System

Partial Public Class dsTmpTraSC
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X812ECSocRow
        Inherits System.Data.DataRow
        
        Public Property X812_EC15_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC15_ValFisColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX812ECSoc.X812_EC15_ValFisColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC15_ValFisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC16_Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC16_ManColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX812ECSoc.X812_EC16_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC16_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC16_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC16_ValFisColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX812ECSoc.X812_EC16_ValFisColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC16_ValFisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC17_Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC17_ManColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX812ECSoc.X812_EC17_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC17_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC17_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC17_ValFisColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX812ECSoc.X812_EC17_ValFisColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC17_ValFisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC18_Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC18_ManColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX812ECSoc.X812_EC18_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC18_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC18_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC18_ValFisColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX812ECSoc.X812_EC18_ValFisColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC18_ValFisColumn) = value
                End If
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class X813ECEntiDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcX813_DB7602023TCO As System.Data.DataColumn
        
        Private dcX813_FLAG As System.Data.DataColumn
        
        Private dcX813_Chiave As System.Data.DataColumn
        
        Private dcX813_CodFis As System.Data.DataColumn
        
        Private dcX813_SubIns As System.Data.DataColumn
        
        Private dcX813_IniPer As System.Data.DataColumn
        
        Private dcX813_FinPer As System.Data.DataColumn
        
        Private dcX813_Simulazione As System.Data.DataColumn
        
        Private dcX813_TipoDich As System.Data.DataColumn
        
        Private dcX813_EC1_Bar As System.Data.DataColumn
        
        Private dcX813_EC2_Bar As System.Data.DataColumn
        
        Private dcX813_EC3_Bar As System.Data.DataColumn
        
        Private dcX813_EC4_Bar As System.Data.DataColumn
        
        Private dcX813_EC5_Bar As System.Data.DataColumn
        
        Private dcX813_EC6_Bar As System.Data.DataColumn
        
        Private dcX813_EC1_EccPreg As System.Data.DataColumn
        
        Private dcX813_EC1_Dec As System.Data.DataColumn
        
        Private dcX813_EC2_EccPreg As System.Data.DataColumn
        
        Private dcX813_EC2_Dec As System.Data.DataColumn
        
        Private dcX813_EC3_EccPreg As System.Data.DataColumn
        
        Private dcX813_EC3_Dec As System.Data.DataColumn
        
        Private dcX813_EC4_EccPreg As System.Data.DataColumn
        
        Private dcX813_EC4_Dec As System.Data.DataColumn
        
        Private dcX813_EC5_EccPreg As System.Data.DataColumn
        
        Private dcX813_EC5_Dec As System.Data.DataColumn
        
        Private dcX813_EC6_EccPreg As System.Data.DataColumn
        
        Private dcX813_EC6_Dec As System.Data.DataColumn
        
        Private dcX813_Marchi_EccRes As System.Data.DataColumn
        
        Private dcX813_Avviam_EccRes As System.Data.DataColumn
        
        Private dcX813_EC8_Bar As System.Data.DataColumn
        
        Private dcX813_EC9_Bar As System.Data.DataColumn
        
        Private dcX813_EC10_Bar As System.Data.DataColumn
        
        Private dcX813_EC11_Bar As System.Data.DataColumn
        
        Private dcX813_EC8_EccPreg As System.Data.DataColumn
        
        Private dcX813_EC8_Dec As System.Data.DataColumn
        
        Private dcX813_EC9_EccPreg As System.Data.DataColumn
        
        Private dcX813_EC9_Dec As System.Data.DataColumn
        
        Private dcX813_EC10_EccPreg As System.Data.DataColumn
        
        Private dcX813_EC10_Dec As System.Data.DataColumn
        
        Private dcX813_EC11_EccPreg As System.Data.DataColumn
        
        Private dcX813_EC11_Dec As System.Data.DataColumn
        
        Private dcX813_EC13_Bar As System.Data.DataColumn
        
        Private dcX813_EC14_Bar As System.Data.DataColumn
        
        Private dcX813_EC15_Bar As System.Data.DataColumn
        
        Private dcX813_EC16_Bar As System.Data.DataColumn
        
        Private dcX813_EC17_Bar As System.Data.DataColumn
        
        Private dcX813_EC18_Bar As System.Data.DataColumn
        
        Private dcX813_EC13_EccPreg As System.Data.DataColumn
        
        Private dcX813_EC13_Dec As System.Data.DataColumn
        
        Private dcX813_EC14_EccPreg As System.Data.DataColumn
        
        Private dcX813_EC14_Dec As System.Data.DataColumn
        
        Private dcX813_EC15_EccPreg As System.Data.DataColumn
        
        Private dcX813_EC15_Dec As System.Data.DataColumn
        
        Private dcX813_EC16_EccPreg As System.Data.DataColumn
        
        Private dcX813_EC16_Dec As System.Data.DataColumn
        
        Private dcX813_EC17_EccPreg As System.Data.DataColumn
        
        Private dcX813_EC17_Dec As System.Data.DataColumn
        
        Private dcX813_EC18_EccPreg As System.Data.DataColumn
        
        Private dcX813_EC18_Dec As System.Data.DataColumn
        
        Private dcX813_EC1_ValCiv As System.Data.DataColumn
        
        Private dcX813_EC1_ValFis As System.Data.DataColumn
        
        Private dcX813_EC2_ValCiv As System.Data.DataColumn
        
        Private dcX813_EC2_ValFis As System.Data.DataColumn
        
        Private dcX813_EC3_ValCiv As System.Data.DataColumn
        
        Private dcX813_EC3_ValFis As System.Data.DataColumn
        
        Private dcX813_EC4_ValCiv As System.Data.DataColumn
        
        Private dcX813_EC4_ValFis As System.Data.DataColumn
        
        Private dcX813_EC5_ValCiv As System.Data.DataColumn
        
        Private dcX813_EC5_ValFis As System.Data.DataColumn
        
        Private dcX813_EC6_ValCiv As System.Data.DataColumn
        
        Private dcX813_EC6_ValFis As System.Data.DataColumn
        
        Private dcX813_EC8_Man As System.Data.DataColumn
        
        Private dcX813_EC8_ValFis As System.Data.DataColumn
        
        Private dcX813_EC9_Man As System.Data.DataColumn
        
        Private dcX813_EC9_ValFis As System.Data.DataColumn
        
        Private dcX813_EC10_Man As System.Data.DataColumn
        
        Private dcX813_EC10_ValFis As System.Data.DataColumn
        
        Private dcX813_EC11_Man As System.Data.DataColumn
        
        Private dcX813_EC11_ValFis As System.Data.DataColumn
        
        Private dcX813_EC13_Man As System.Data.DataColumn
        
        Private dcX813_EC13_ValFis As System.Data.DataColumn
        
        Private dcX813_EC14_Man As System.Data.DataColumn
        
        Private dcX813_EC14_ValFis As System.Data.DataColumn
        
        Private dcX813_EC15_Man As System.Data.DataColumn
        
        Private dcX813_EC15_ValFis As System.Data.DataColumn
        
        Private dcX813_EC16_Man As System.Data.DataColumn
        
        Private dcX813_EC16_ValFis As System.Data.DataColumn
        
        Private dcX813_EC17_Man As System.Data.DataColumn
        
        Private dcX813_EC17_ValFis As System.Data.DataColumn
        
        Private dcX813_EC18_Man As System.Data.DataColumn
        
        Private dcX813_EC18_ValFis As System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("X813ECEnti")
            Me.InitClass
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub
        
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub
        
        Friend Sub InitVars()
            Me.dcX813_DB7602023TCO = MyBase.Columns("X813_DB7602023TCO")
            Me.dcX813_FLAG = MyBase.Columns("X813_FLAG")
            Me.dcX813_Chiave = MyBase.Columns("X813_Chiave")
            Me.dcX813_CodFis = MyBase.Columns("X813_CodFis")
            Me.dcX813_SubIns = MyBase.Columns("X813_SubIns")
            Me.dcX813_IniPer = MyBase.Columns("X813_IniPer")
            Me.dcX813_FinPer = MyBase.Columns("X813_FinPer")
            Me.dcX813_Simulazione = MyBase.Columns("X813_Simulazione")
            Me.dcX813_TipoDich = MyBase.Columns("X813_TipoDich")
            Me.dcX813_EC1_Bar = MyBase.Columns("X813_EC1_Bar")
            Me.dcX813_EC2_Bar = MyBase.Columns("X813_EC2_Bar")
            Me.dcX813_EC3_Bar = MyBase.Columns("X813_EC3_Bar")
            Me.dcX813_EC4_Bar = MyBase.Columns("X813_EC4_Bar")
            Me.dcX813_EC5_Bar = MyBase.Columns("X813_EC5_Bar")
            Me.dcX813_EC6_Bar = MyBase.Columns("X813_EC6_Bar")
            Me.dcX813_EC1_EccPreg = MyBase.Columns("X813_EC1_EccPreg")
            Me.dcX813_EC1_Dec = MyBase.Columns("X813_EC1_Dec")
            Me.dcX813_EC2_EccPreg = MyBase.Columns("X813_EC2_EccPreg")
            Me.dcX813_EC2_Dec = MyBase.Columns("X813_EC2_Dec")
            Me.dcX813_EC3_EccPreg = MyBase.Columns("X813_EC3_EccPreg")
            Me.dcX813_EC3_Dec = MyBase.Columns("X813_EC3_Dec")
            Me.dcX813_EC4_EccPreg = MyBase.Columns("X813_EC4_EccPreg")
            Me.dcX813_EC4_Dec = MyBase.Columns("X813_EC4_Dec")
            Me.dcX813_EC5_EccPreg = MyBase.Columns("X813_EC5_EccPreg")
            Me.dcX813_EC5_Dec = MyBase.Columns("X813_EC5_Dec")
            Me.dcX813_EC6_EccPreg = MyBase.Columns("X813_EC6_EccPreg")
            Me.dcX813_EC6_Dec = MyBase.Columns("X813_EC6_Dec")
            Me.dcX813_Marchi_EccRes = MyBase.Columns("X813_Marchi_EccRes")
            Me.dcX813_Avviam_EccRes = MyBase.Columns("X813_Avviam_EccRes")
            Me.dcX813_EC8_Bar = MyBase.Columns("X813_EC8_Bar")
            Me.dcX813_EC9_Bar = MyBase.Columns("X813_EC9_Bar")
            Me.dcX813_EC10_Bar = MyBase.Columns("X813_EC10_Bar")
            Me.dcX813_EC11_Bar = MyBase.Columns("X813_EC11_Bar")
            Me.dcX813_EC8_EccPreg = MyBase.Columns("X813_EC8_EccPreg")
            Me.dcX813_EC8_Dec = MyBase.Columns("X813_EC8_Dec")
            Me.dcX813_EC9_EccPreg = MyBase.Columns("X813_EC9_EccPreg")
            Me.dcX813_EC9_Dec = MyBase.Columns("X813_EC9_Dec")
            Me.dcX813_EC10_EccPreg = MyBase.Columns("X813_EC10_EccPreg")
            Me.dcX813_EC10_Dec = MyBase.Columns("X813_EC10_Dec")
            Me.dcX813_EC11_EccPreg = MyBase.Columns("X813_EC11_EccPreg")
            Me.dcX813_EC11_Dec = MyBase.Columns("X813_EC11_Dec")
            Me.dcX813_EC13_Bar = MyBase.Columns("X813_EC13_Bar")
            Me.dcX813_EC14_Bar = MyBase.Columns("X813_EC14_Bar")
            Me.dcX813_EC15_Bar = MyBase.Columns("X813_EC15_Bar")
            Me.dcX813_EC16_Bar = MyBase.Columns("X813_EC16_Bar")
            Me.dcX813_EC17_Bar = MyBase.Columns("X813_EC17_Bar")
            Me.dcX813_EC18_Bar = MyBase.Columns("X813_EC18_Bar")
            Me.dcX813_EC13_EccPreg = MyBase.Columns("X813_EC13_EccPreg")
            Me.dcX813_EC13_Dec = MyBase.Columns("X813_EC13_Dec")
            Me.dcX813_EC14_EccPreg = MyBase.Columns("X813_EC14_EccPreg")
            Me.dcX813_EC14_Dec = MyBase.Columns("X813_EC14_Dec")
            Me.dcX813_EC15_EccPreg = MyBase.Columns("X813_EC15_EccPreg")
            Me.dcX813_EC15_Dec = MyBase.Columns("X813_EC15_Dec")
            Me.dcX813_EC16_EccPreg = MyBase.Columns("X813_EC16_EccPreg")
            Me.dcX813_EC16_Dec = MyBase.Columns("X813_EC16_Dec")
            Me.dcX813_EC17_EccPreg = MyBase.Columns("X813_EC17_EccPreg")
            Me.dcX813_EC17_Dec = MyBase.Columns("X813_EC17_Dec")
            Me.dcX813_EC18_EccPreg = MyBase.Columns("X813_EC18_EccPreg")
            Me.dcX813_EC18_Dec = MyBase.Columns("X813_EC18_Dec")
            Me.dcX813_EC1_ValCiv = MyBase.Columns("X813_EC1_ValCiv")
            Me.dcX813_EC1_ValFis = MyBase.Columns("X813_EC1_ValFis")
            Me.dcX813_EC2_ValCiv = MyBase.Columns("X813_EC2_ValCiv")
            Me.dcX813_EC2_ValFis = MyBase.Columns("X813_EC2_ValFis")
            Me.dcX813_EC3_ValCiv = MyBase.Columns("X813_EC3_ValCiv")
            Me.dcX813_EC3_ValFis = MyBase.Columns("X813_EC3_ValFis")
            Me.dcX813_EC4_ValCiv = MyBase.Columns("X813_EC4_ValCiv")
            Me.dcX813_EC4_ValFis = MyBase.Columns("X813_EC4_ValFis")
            Me.dcX813_EC5_ValCiv = MyBase.Columns("X813_EC5_ValCiv")
            Me.dcX813_EC5_ValFis = MyBase.Columns("X813_EC5_ValFis")
            Me.dcX813_EC6_ValCiv = MyBase.Columns("X813_EC6_ValCiv")
            Me.dcX813_EC6_ValFis = MyBase.Columns("X813_EC6_ValFis")
            Me.dcX813_EC8_Man = MyBase.Columns("X813_EC8_Man")
            Me.dcX813_EC8_ValFis = MyBase.Columns("X813_EC8_ValFis")
            Me.dcX813_EC9_Man = MyBase.Columns("X813_EC9_Man")
            Me.dcX813_EC9_ValFis = MyBase.Columns("X813_EC9_ValFis")
            Me.dcX813_EC10_Man = MyBase.Columns("X813_EC10_Man")
            Me.dcX813_EC10_ValFis = MyBase.Columns("X813_EC10_ValFis")
            Me.dcX813_EC11_Man = MyBase.Columns("X813_EC11_Man")
            Me.dcX813_EC11_ValFis = MyBase.Columns("X813_EC11_ValFis")
            Me.dcX813_EC13_Man = MyBase.Columns("X813_EC13_Man")
            Me.dcX813_EC13_ValFis = MyBase.Columns("X813_EC13_ValFis")
            Me.dcX813_EC14_Man = MyBase.Columns("X813_EC14_Man")
            Me.dcX813_EC14_ValFis = MyBase.Columns("X813_EC14_ValFis")
            Me.dcX813_EC15_Man = MyBase.Columns("X813_EC15_Man")
            Me.dcX813_EC15_ValFis = MyBase.Columns("X813_EC15_ValFis")
            Me.dcX813_EC16_Man = MyBase.Columns("X813_EC16_Man")
            Me.dcX813_EC16_ValFis = MyBase.Columns("X813_EC16_ValFis")
            Me.dcX813_EC17_Man = MyBase.Columns("X813_EC17_Man")
            Me.dcX813_EC17_ValFis = MyBase.Columns("X813_EC17_ValFis")
            Me.dcX813_EC18_Man = MyBase.Columns("X813_EC18_Man")
            Me.dcX813_EC18_ValFis = MyBase.Columns("X813_EC18_ValFis")
        End Sub
        
    End Class
    
End Class
