Option Strict Off
Option Explicit On

Partial Public Class ds760_168
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_168Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property GN21IIAccVer() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_168.GN21IIAccVerColumn), Me.dt760_168.GN21IIAccVerColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.GN21IIAccVerColumn), value, Me.dt760_168.GN21IIAccVerColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GN21IIAccVer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_168.GN21IIAccVerColumn), Me.dt760_168.GN21IIAccVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property GN21Tot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN21TotColumn), Me.dt760_168.GN21TotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.GN21TotColumn), value, Me.dt760_168.GN21TotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GN21Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN21TotColumn), Me.dt760_168.GN21TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property GN22AceRes() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN22AceResColumn), Me.dt760_168.GN22AceResColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.GN22AceResColumn), value, Me.dt760_168.GN22AceResColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GN22AceRes(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN22AceResColumn), Me.dt760_168.GN22AceResColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property GN22StartUpRes() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN22StartUpResColumn), Me.dt760_168.GN22StartUpResColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.GN22StartUpResColumn), value, Me.dt760_168.GN22StartUpResColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GN22StartUpRes(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN22StartUpResColumn), Me.dt760_168.GN22StartUpResColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property GN22DiCuiNoAttr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN22DiCuiNoAttrColumn), Me.dt760_168.GN22DiCuiNoAttrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.GN22DiCuiNoAttrColumn), value, Me.dt760_168.GN22DiCuiNoAttrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GN22DiCuiNoAttr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN22DiCuiNoAttrColumn), Me.dt760_168.GN22DiCuiNoAttrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property GN22Ace() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN22AceColumn), Me.dt760_168.GN22AceColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.GN22AceColumn), value, Me.dt760_168.GN22AceColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GN22Ace(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN22AceColumn), Me.dt760_168.GN22AceColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property GN22StartUp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN22StartUpColumn), Me.dt760_168.GN22StartUpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.GN22StartUpColumn), value, Me.dt760_168.GN22StartUpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GN22StartUp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN22StartUpColumn), Me.dt760_168.GN22StartUpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property GN22PlusDet() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN22PlusDetColumn), Me.dt760_168.GN22PlusDetColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.GN22PlusDetColumn), value, Me.dt760_168.GN22PlusDetColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GN22PlusDet(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN22PlusDetColumn), Me.dt760_168.GN22PlusDetColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotImpCed_V() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.TotImpCed_VColumn), Me.dt760_168.TotImpCed_VColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.TotImpCed_VColumn), value, Me.dt760_168.TotImpCed_VColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotImpCed_V(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.TotImpCed_VColumn), Me.dt760_168.TotImpCed_VColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumMod_V() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_168.NumMod_VColumn), Me.dt760_168.NumMod_VColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.NumMod_VColumn), value, Me.dt760_168.NumMod_VColumn.ColumnName)
            End Set
        End Property
        
        Public Property TotRedEst_VI() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.TotRedEst_VIColumn), Me.dt760_168.TotRedEst_VIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.TotRedEst_VIColumn), value, Me.dt760_168.TotRedEst_VIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotRedEst_VI(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.TotRedEst_VIColumn), Me.dt760_168.TotRedEst_VIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotImpEst_VI() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.TotImpEst_VIColumn), Me.dt760_168.TotImpEst_VIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.TotImpEst_VIColumn), value, Me.dt760_168.TotImpEst_VIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotImpEst_VI(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.TotImpEst_VIColumn), Me.dt760_168.TotImpEst_VIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumSez_VI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_168.NumSez_VIColumn), Me.dt760_168.NumSez_VIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.NumSez_VIColumn), value, Me.dt760_168.NumSez_VIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumMod_VI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_168.NumMod_VIColumn), Me.dt760_168.NumMod_VIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.NumMod_VIColumn), value, Me.dt760_168.NumMod_VIColumn.ColumnName)
            End Set
        End Property
        
        Public Property TotNaz_VII() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.TotNaz_VIIColumn), Me.dt760_168.TotNaz_VIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.TotNaz_VIIColumn), value, Me.dt760_168.TotNaz_VIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotNaz_VII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.TotNaz_VIIColumn), Me.dt760_168.TotNaz_VIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotEst_VII() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.TotEst_VIIColumn), Me.dt760_168.TotEst_VIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.TotEst_VIIColumn), value, Me.dt760_168.TotEst_VIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotEst_VII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.TotEst_VIIColumn), Me.dt760_168.TotEst_VIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumSez_VII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_168.NumSez_VIIColumn), Me.dt760_168.NumSez_VIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.NumSez_VIIColumn), value, Me.dt760_168.NumSez_VIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumMod_VII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_168.NumMod_VIIColumn), Me.dt760_168.NumMod_VIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.NumMod_VIIColumn), value, Me.dt760_168.NumMod_VIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property GN35c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN35c1Column), Me.dt760_168.GN35c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.GN35c1Column), value, Me.dt760_168.GN35c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GN35c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN35c1Column), Me.dt760_168.GN35c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property GN35c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN35c2Column), Me.dt760_168.GN35c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.GN35c2Column), value, Me.dt760_168.GN35c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GN35c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN35c2Column), Me.dt760_168.GN35c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property GN36c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN36c1Column), Me.dt760_168.GN36c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.GN36c1Column), value, Me.dt760_168.GN36c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GN36c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN36c1Column), Me.dt760_168.GN36c1Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
