Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraSC
   Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
   
   Partial Public Class X812ECSocRow
       Inherits System.Data.DataRow
       
       '''<summary>
       ''' Represents column X812_EC2_EccPreg
       '''</summary>
       Public Property X812_EC2_EccPreg() As Decimal
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC2_EccPregColumn),Decimal)
               Catch e As InvalidCastException
                   Return CType(0, Decimal)
               End Try
           End Get
           Set
               If (value = 0) Then
                   Me(Me.dtX812ECSoc.X812_EC2_EccPregColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC2_EccPregColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC2_Dec
       '''</summary>
       Public Property X812_EC2_Dec() As Decimal
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC2_DecColumn),Decimal)
               Catch e As InvalidCastException
                   Return CType(0, Decimal)
               End Try
           End Get
           Set
               If (value = 0) Then
                   Me(Me.dtX812ECSoc.X812_EC2_DecColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC2_DecColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC3_EccPreg
       '''</summary>
       Public Property X812_EC3_EccPreg() As Decimal
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC3_EccPregColumn),Decimal)
               Catch e As InvalidCastException
                   Return CType(0, Decimal)
               End Try
           End Get
           Set
               If (value = 0) Then
                   Me(Me.dtX812ECSoc.X812_EC3_EccPregColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC3_EccPregColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC3_Dec
       '''</summary>
       Public Property X812_EC3_Dec() As Decimal
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC3_DecColumn),Decimal)
               Catch e As InvalidCastException
                   Return CType(0, Decimal)
               End Try
           End Get
           Set
               If (value = 0) Then
                   Me(Me.dtX812ECSoc.X812_EC3_DecColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC3_DecColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC4_EccPreg
       '''</summary>
       Public Property X812_EC4_EccPreg() As Decimal
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC4_EccPregColumn),Decimal)
               Catch e As InvalidCastException
                   Return CType(0, Decimal)
               End Try
           End Get
           Set
               If (value = 0) Then
                   Me(Me.dtX812ECSoc.X812_EC4_EccPregColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC4_EccPregColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC4_Dec
       '''</summary>
       Public Property X812_EC4_Dec() As Decimal
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC4_DecColumn),Decimal)
               Catch e As InvalidCastException
                   Return CType(0, Decimal)
               End Try
           End Get
           Set
               If (value = 0) Then
                   Me(Me.dtX812ECSoc.X812_EC4_DecColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC4_DecColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC5_EccPreg
       '''</summary>
       Public Property X812_EC5_EccPreg() As Decimal
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC5_EccPregColumn),Decimal)
               Catch e As InvalidCastException
                   Return CType(0, Decimal)
               End Try
           End Get
           Set
               If (value = 0) Then
                   Me(Me.dtX812ECSoc.X812_EC5_EccPregColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC5_EccPregColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC5_Dec
       '''</summary>
       Public Property X812_EC5_Dec() As Decimal
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC5_DecColumn),Decimal)
               Catch e As InvalidCastException
                   Return CType(0, Decimal)
               End Try
           End Get
           Set
               If (value = 0) Then
                   Me(Me.dtX812ECSoc.X812_EC5_DecColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC5_DecColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC6_EccPreg
       '''</summary>
       Public Property X812_EC6_EccPreg() As Decimal
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC6_EccPregColumn),Decimal)
               Catch e As InvalidCastException
                   Return CType(0, Decimal)
               End Try
           End Get
           Set
               If (value = 0) Then
                   Me(Me.dtX812ECSoc.X812_EC6_EccPregColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC6_EccPregColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC6_Dec
       '''</summary>
       Public Property X812_EC6_Dec() As Decimal
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC6_DecColumn),Decimal)
               Catch e As InvalidCastException
                   Return CType(0, Decimal)
               End Try
           End Get
           Set
               If (value = 0) Then
                   Me(Me.dtX812ECSoc.X812_EC6_DecColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC6_DecColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_Marchi_EccRes
       '''</summary>
       Public Property X812_Marchi_EccRes() As Decimal
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_Marchi_EccResColumn),Decimal)
               Catch e As InvalidCastException
                   Return CType(0, Decimal)
               End Try
           End Get
           Set
               If (value = 0) Then
                   Me(Me.dtX812ECSoc.X812_Marchi_EccResColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_Marchi_EccResColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_Avviam_EccRes
       '''</summary>
       Public Property X812_Avviam_EccRes() As Decimal
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_Avviam_EccResColumn),Decimal)
               Catch e As InvalidCastException
                   Return CType(0, Decimal)
               End Try
           End Get
           Set
               If (value = 0) Then
                   Me(Me.dtX812ECSoc.X812_Avviam_EccResColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_Avviam_EccResColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC8_Bar
       '''</summary>
       Public Property X812_EC8_Bar() As Boolean
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC8_BarColumn),Boolean)
               Catch e As InvalidCastException
                   Return False
               End Try
           End Get
           Set
               If (value = False) Then
                   Me(Me.dtX812ECSoc.X812_EC8_BarColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC8_BarColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC9_Bar
       '''</summary>
       Public Property X812_EC9_Bar() As Boolean
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC9_BarColumn),Boolean)
               Catch e As InvalidCastException
                   Return False
               End Try
           End Get
           Set
               If (value = False) Then
                   Me(Me.dtX812ECSoc.X812_EC9_BarColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC9_BarColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC10_Bar
       '''</summary>
       Public Property X812_EC10_Bar() As Boolean
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC10_BarColumn),Boolean)
               Catch e As InvalidCastException
                   Return False
               End Try
           End Get
           Set
               If (value = False) Then
                   Me(Me.dtX812ECSoc.X812_EC10_BarColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC10_BarColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC11_Bar
       '''</summary>
       Public Property X812_EC11_Bar() As Boolean
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC11_BarColumn),Boolean)
               Catch e As InvalidCastException
                   Return False
               End Try
           End Get
           Set
               If (value = False) Then
                   Me(Me.dtX812ECSoc.X812_EC11_BarColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC11_BarColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC8_EccPreg
       '''</summary>
       Public Property X812_EC8_EccPreg() As Decimal
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC8_EccPregColumn),Decimal)
               Catch e As InvalidCastException
                   Return CType(0, Decimal)
               End Try
           End Get
           Set
               If (value = 0) Then
                   Me(Me.dtX812ECSoc.X812_EC8_EccPregColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC8_EccPregColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC8_Dec
       '''</summary>
       Public Property X812_EC8_Dec() As Decimal
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC8_DecColumn),Decimal)
               Catch e As InvalidCastException
                   Return CType(0, Decimal)
               End Try
           End Get
           Set
               If (value = 0) Then
                   Me(Me.dtX812ECSoc.X812_EC8_DecColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC8_DecColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC9_EccPreg
       '''</summary>
       Public Property X812_EC9_EccPreg() As Decimal
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC9_EccPregColumn),Decimal)
               Catch e As InvalidCastException
                   Return CType(0, Decimal)
               End Try
           End Get
           Set
               If (value = 0) Then
                   Me(Me.dtX812ECSoc.X812_EC9_EccPregColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC9_EccPregColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC9_Dec
       '''</summary>
       Public Property X812_EC9_Dec() As Decimal
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC9_DecColumn),Decimal)
               Catch e As InvalidCastException
                   Return CType(0, Decimal)
               End Try
           End Get
           Set
               If (value = 0) Then
                   Me(Me.dtX812ECSoc.X812_EC9_DecColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC9_DecColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC10_EccPreg
       '''</summary>
       Public Property X812_EC10_EccPreg() As Decimal
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC10_EccPregColumn),Decimal)
               Catch e As InvalidCastException
                   Return CType(0, Decimal)
               End Try
           End Get
           Set
               If (value = 0) Then
                   Me(Me.dtX812ECSoc.X812_EC10_EccPregColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC10_EccPregColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC10_Dec
       '''</summary>
       Public Property X812_EC10_Dec() As Decimal
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC10_DecColumn),Decimal)
               Catch e As InvalidCastException
                   Return CType(0, Decimal)
               End Try
           End Get
           Set
               If (value = 0) Then
                   Me(Me.dtX812ECSoc.X812_EC10_DecColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC10_DecColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC11_EccPreg
       '''</summary>
       Public Property X812_EC11_EccPreg() As Decimal
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC11_EccPregColumn),Decimal)
               Catch e As InvalidCastException
                   Return CType(0, Decimal)
               End Try
           End Get
           Set
               If (value = 0) Then
                   Me(Me.dtX812ECSoc.X812_EC11_EccPregColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC11_EccPregColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC11_Dec
       '''</summary>
       Public Property X812_EC11_Dec() As Decimal
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC11_DecColumn),Decimal)
               Catch e As InvalidCastException
                   Return CType(0, Decimal)
               End Try
           End Get
           Set
               If (value = 0) Then
                   Me(Me.dtX812ECSoc.X812_EC11_DecColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC11_DecColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC13_Bar
       '''</summary>
       Public Property X812_EC13_Bar() As Boolean
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC13_BarColumn),Boolean)
               Catch e As InvalidCastException
                   Return False
               End Try
           End Get
           Set
               If (value = False) Then
                   Me(Me.dtX812ECSoc.X812_EC13_BarColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC13_BarColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC14_Bar
       '''</summary>
       Public Property X812_EC14_Bar() As Boolean
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC14_BarColumn),Boolean)
               Catch e As InvalidCastException
                   Return False
               End Try
           End Get
           Set
               If (value = False) Then
                   Me(Me.dtX812ECSoc.X812_EC14_BarColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC14_BarColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC15_Bar
       '''</summary>
       Public Property X812_EC15_Bar() As Boolean
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC15_BarColumn),Boolean)
               Catch e As InvalidCastException
                   Return False
               End Try
           End Get
           Set
               If (value = False) Then
                   Me(Me.dtX812ECSoc.X812_EC15_BarColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC15_BarColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC16_Bar
       '''</summary>
       Public Property X812_EC16_Bar() As Boolean
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC16_BarColumn),Boolean)
               Catch e As InvalidCastException
                   Return False
               End Try
           End Get
           Set
               If (value = False) Then
                   Me(Me.dtX812ECSoc.X812_EC16_BarColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC16_BarColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC17_Bar
       '''</summary>
       Public Property X812_EC17_Bar() As Boolean
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC17_BarColumn),Boolean)
               Catch e As InvalidCastException
                   Return False
               End Try
           End Get
           Set
               If (value = False) Then
                   Me(Me.dtX812ECSoc.X812_EC17_BarColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC17_BarColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC18_Bar
       '''</summary>
       Public Property X812_EC18_Bar() As Boolean
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC18_BarColumn),Boolean)
               Catch e As InvalidCastException
                   Return False
               End Try
           End Get
           Set
               If (value = False) Then
                   Me(Me.dtX812ECSoc.X812_EC18_BarColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC18_BarColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC13_EccPreg
       '''</summary>
       Public Property X812_EC13_EccPreg() As Decimal
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC13_EccPregColumn),Decimal)
               Catch e As InvalidCastException
                   Return CType(0, Decimal)
               End Try
           End Get
           Set
               If (value = 0) Then
                   Me(Me.dtX812ECSoc.X812_EC13_EccPregColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC13_EccPregColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC13_Dec
       '''</summary>
       Public Property X812_EC13_Dec() As Decimal
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC13_DecColumn),Decimal)
               Catch e As InvalidCastException
                   Return CType(0, Decimal)
               End Try
           End Get
           Set
               If (value = 0) Then
                   Me(Me.dtX812ECSoc.X812_EC13_DecColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC13_DecColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC14_EccPreg
       '''</summary>
       Public Property X812_EC14_EccPreg() As Decimal
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC14_EccPregColumn),Decimal)
               Catch e As InvalidCastException
                   Return CType(0, Decimal)
               End Try
           End Get
           Set
               If (value = 0) Then
                   Me(Me.dtX812ECSoc.X812_EC14_EccPregColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC14_EccPregColumn) = value
               End If
           End Set
       End Property
       
       '''<summary>
       ''' Represents column X812_EC14_Dec
       '''</summary>
       Public Property X812_EC14_Dec() As Decimal
           Get
               Try 
                   Return CType(Me(Me.dtX812ECSoc.X812_EC14_DecColumn),Decimal)
               Catch e As InvalidCastException
                   Return CType(0, Decimal)
               End Try
           End Get
           Set
               If (value = 0) Then
                   Me(Me.dtX812ECSoc.X812_EC14_DecColumn) = System.Convert.DBNull
               Else
                   Me(Me.dtX812ECSoc.X812_EC14_DecColumn) = value
               End If
           End Set
       End Property
       
   End Class
   
End Class
