Option Strict Off
Option Explicit On

Imports System

Partial Public Class ds760_180
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_180Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Z11_Causale() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z11_CausaleColumn), Me.dt760_180.Z11_CausaleColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z11_CausaleColumn), value, Me.dt760_180.Z11_CausaleColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z11_Somme() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z11_SommeColumn), Me.dt760_180.Z11_SommeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z11_SommeColumn), value, Me.dt760_180.Z11_SommeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z11_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z11_SommeColumn), Me.dt760_180.Z11_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z11_Ali() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z11_AliColumn), Me.dt760_180.Z11_AliColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z11_AliColumn), value, Me.dt760_180.Z11_AliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z11_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z11_AliColumn), Me.dt760_180.Z11_AliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z11_Riten() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z11_RitenColumn), Me.dt760_180.Z11_RitenColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z11_RitenColumn), value, Me.dt760_180.Z11_RitenColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z11_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z11_RitenColumn), Me.dt760_180.Z11_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z12_Causale() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z12_CausaleColumn), Me.dt760_180.Z12_CausaleColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z12_CausaleColumn), value, Me.dt760_180.Z12_CausaleColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z12_Somme() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z12_SommeColumn), Me.dt760_180.Z12_SommeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z12_SommeColumn), value, Me.dt760_180.Z12_SommeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z12_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z12_SommeColumn), Me.dt760_180.Z12_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z12_Ali() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z12_AliColumn), Me.dt760_180.Z12_AliColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z12_AliColumn), value, Me.dt760_180.Z12_AliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z12_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z12_AliColumn), Me.dt760_180.Z12_AliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z12_Riten() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z12_RitenColumn), Me.dt760_180.Z12_RitenColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z12_RitenColumn), value, Me.dt760_180.Z12_RitenColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z12_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z12_RitenColumn), Me.dt760_180.Z12_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z13_Causale() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z13_CausaleColumn), Me.dt760_180.Z13_CausaleColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z13_CausaleColumn), value, Me.dt760_180.Z13_CausaleColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z13_Somme() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z13_SommeColumn), Me.dt760_180.Z13_SommeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z13_SommeColumn), value, Me.dt760_180.Z13_SommeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z13_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z13_SommeColumn), Me.dt760_180.Z13_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z13_Ali() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z13_AliColumn), Me.dt760_180.Z13_AliColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z13_AliColumn), value, Me.dt760_180.Z13_AliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z13_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z13_AliColumn), Me.dt760_180.Z13_AliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z13_Riten() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z13_RitenColumn), Me.dt760_180.Z13_RitenColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z13_RitenColumn), value, Me.dt760_180.Z13_RitenColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z13_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z13_RitenColumn), Me.dt760_180.Z13_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z14_Causale() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z14_CausaleColumn), Me.dt760_180.Z14_CausaleColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z14_CausaleColumn), value, Me.dt760_180.Z14_CausaleColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z14_Somme() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z14_SommeColumn), Me.dt760_180.Z14_SommeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z14_SommeColumn), value, Me.dt760_180.Z14_SommeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z14_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z14_SommeColumn), Me.dt760_180.Z14_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z14_Ali() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z14_AliColumn), Me.dt760_180.Z14_AliColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z14_AliColumn), value, Me.dt760_180.Z14_AliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z14_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z14_AliColumn), Me.dt760_180.Z14_AliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z14_Riten() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z14_RitenColumn), Me.dt760_180.Z14_RitenColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z14_RitenColumn), value, Me.dt760_180.Z14_RitenColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z14_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z14_RitenColumn), Me.dt760_180.Z14_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z15_Somme() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z15_SommeColumn), Me.dt760_180.Z15_SommeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z15_SommeColumn), value, Me.dt760_180.Z15_SommeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z15_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z15_SommeColumn), Me.dt760_180.Z15_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z15_Ali() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_180.Z15_AliColumn), Me.dt760_180.Z15_AliColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z15_AliColumn), value, Me.dt760_180.Z15_AliColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z15_Riten() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z15_RitenColumn), Me.dt760_180.Z15_RitenColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z15_RitenColumn), value, Me.dt760_180.Z15_RitenColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z15_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z15_RitenColumn), Me.dt760_180.Z15_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z16_Somme() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z16_SommeColumn), Me.dt760_180.Z16_SommeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z16_SommeColumn), value, Me.dt760_180.Z16_SommeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z16_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z16_SommeColumn), Me.dt760_180.Z16_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z16_Ali() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z16_AliColumn), Me.dt760_180.Z16_AliColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z16_AliColumn), value, Me.dt760_180.Z16_AliColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
