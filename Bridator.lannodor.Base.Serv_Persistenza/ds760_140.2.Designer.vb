Option Strict Off
Option Explicit On

Imports System

Partial Public Class ds760_140
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_140Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Overloads Property PN6c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6c3Column), Me.dt760_140.PN6c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.PN6c3Column), value, Me.dt760_140.PN6c3Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PN6c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6c3Column), Me.dt760_140.PN6c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property PN6c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6c4Column), Me.dt760_140.PN6c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.PN6c4Column), value, Me.dt760_140.PN6c4Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PN6c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6c4Column), Me.dt760_140.PN6c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property PN7TotAltri() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN7TotAltriColumn), Me.dt760_140.PN7TotAltriColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.PN7TotAltriColumn), value, Me.dt760_140.PN7TotAltriColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PN7TotAltri(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN7TotAltriColumn), Me.dt760_140.PN7TotAltriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property PN7QuoAltri() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN7QuoAltriColumn), Me.dt760_140.PN7QuoAltriColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.PN7QuoAltriColumn), value, Me.dt760_140.PN7QuoAltriColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PN7QuoAltri(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN7QuoAltriColumn), Me.dt760_140.PN7QuoAltriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property PN7c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN7c1Column), Me.dt760_140.PN7c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.PN7c1Column), value, Me.dt760_140.PN7c1Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PN7c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN7c1Column), Me.dt760_140.PN7c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property PN7c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN7c2Column), Me.dt760_140.PN7c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.PN7c2Column), value, Me.dt760_140.PN7c2Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PN7c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN7c2Column), Me.dt760_140.PN7c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property PN7_QuotaAbr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN7_QuotaAbrColumn), Me.dt760_140.PN7_QuotaAbrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.PN7_QuotaAbrColumn), value, Me.dt760_140.PN7_QuotaAbrColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PN7_QuotaAbr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN7_QuotaAbrColumn), Me.dt760_140.PN7_QuotaAbrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property PN7_Abruzzo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN7_AbruzzoColumn), Me.dt760_140.PN7_AbruzzoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.PN7_AbruzzoColumn), value, Me.dt760_140.PN7_AbruzzoColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PN7_Abruzzo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN7_AbruzzoColumn), Me.dt760_140.PN7_AbruzzoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property PN8AltreRit() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN8AltreRitColumn), Me.dt760_140.PN8AltreRitColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.PN8AltreRitColumn), value, Me.dt760_140.PN8AltreRitColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PN8AltreRit(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN8AltreRitColumn), Me.dt760_140.PN8AltreRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property PN8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN8Column), Me.dt760_140.PN8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.PN8Column), value, Me.dt760_140.PN8Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PN8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN8Column), Me.dt760_140.PN8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property PN9c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN9c1Column), Me.dt760_140.PN9c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.PN9c1Column), value, Me.dt760_140.PN9c1Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PN9c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN9c1Column), Me.dt760_140.PN9c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property PN9c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN9c2Column), Me.dt760_140.PN9c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.PN9c2Column), value, Me.dt760_140.PN9c2Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PN9c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN9c2Column), Me.dt760_140.PN9c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property PN9c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN9c3Column), Me.dt760_140.PN9c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.PN9c3Column), value, Me.dt760_140.PN9c3Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PN9c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN9c3Column), Me.dt760_140.PN9c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property PN10Ace() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN10AceColumn), Me.dt760_140.PN10AceColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.PN10AceColumn), value, Me.dt760_140.PN10AceColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PN10Ace(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN10AceColumn), Me.dt760_140.PN10AceColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property PN10Trust() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN10TrustColumn), Me.dt760_140.PN10TrustColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.PN10TrustColumn), value, Me.dt760_140.PN10TrustColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PN10Trust(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN10TrustColumn), Me.dt760_140.PN10TrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property PN10StartUp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN10StartUpColumn), Me.dt760_140.PN10StartUpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.PN10StartUpColumn), value, Me.dt760_140.PN10StartUpColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PN10StartUp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN10StartUpColumn), Me.dt760_140.PN10StartUpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property PN10StartUpRes() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN10StartUpResColumn), Me.dt760_140.PN10StartUpResColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.PN10StartUpResColumn), value, Me.dt760_140.PN10StartUpResColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PN10StartUpRes(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN10StartUpResColumn), Me.dt760_140.PN10StartUpResColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property PN10PlusDet() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN10PlusDetColumn), Me.dt760_140.PN10PlusDetColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.PN10PlusDetColumn), value, Me.dt760_140.PN10PlusDetColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PN10PlusDet(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN10PlusDetColumn), Me.dt760_140.PN10PlusDetColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property PN10CampioneIta() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN10CampioneItaColumn), Me.dt760_140.PN10CampioneItaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.PN10CampioneItaColumn), value, Me.dt760_140.PN10CampioneItaColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PN10CampioneIta(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN10CampioneItaColumn), Me.dt760_140.PN10CampioneItaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
