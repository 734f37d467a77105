Option Strict Off
Option Explicit On

Imports System

Partial Public Class ds760_199
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_199Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property S139RisLoc_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S139RisLoc_c1Column), Me.dt760_199.S139RisLoc_c1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S139RisLoc_c1Column), value, Me.dt760_199.S139RisLoc_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S139RisLoc_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S139RisLoc_c1Column), Me.dt760_199.S139RisLoc_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S139RisLoc_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S139RisLoc_c2Column), Me.dt760_199.S139RisLoc_c2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S139RisLoc_c2Column), value, Me.dt760_199.S139RisLoc_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S139RisLoc_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S139RisLoc_c2Column), Me.dt760_199.S139RisLoc_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S139RisLoc_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S139RisLoc_c3Column), Me.dt760_199.S139RisLoc_c3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S139RisLoc_c3Column), value, Me.dt760_199.S139RisLoc_c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S139RisLoc_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S139RisLoc_c3Column), Me.dt760_199.S139RisLoc_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S139RisLoc_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S139RisLoc_c4Column), Me.dt760_199.S139RisLoc_c4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S139RisLoc_c4Column), value, Me.dt760_199.S139RisLoc_c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S139RisLoc_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S139RisLoc_c4Column), Me.dt760_199.S139RisLoc_c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S140RisSosp_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S140RisSosp_c1Column), Me.dt760_199.S140RisSosp_c1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S140RisSosp_c1Column), value, Me.dt760_199.S140RisSosp_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S140RisSosp_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S140RisSosp_c1Column), Me.dt760_199.S140RisSosp_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S140RisSosp_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S140RisSosp_c2Column), Me.dt760_199.S140RisSosp_c2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S140RisSosp_c2Column), value, Me.dt760_199.S140RisSosp_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S140RisSosp_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S140RisSosp_c2Column), Me.dt760_199.S140RisSosp_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S140RisSosp_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S140RisSosp_c3Column), Me.dt760_199.S140RisSosp_c3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S140RisSosp_c3Column), value, Me.dt760_199.S140RisSosp_c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S140RisSosp_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S140RisSosp_c3Column), Me.dt760_199.S140RisSosp_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S140RisSosp_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S140RisSosp_c4Column), Me.dt760_199.S140RisSosp_c4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S140RisSosp_c4Column), value, Me.dt760_199.S140RisSosp_c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S140RisSosp_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S140RisSosp_c4Column), Me.dt760_199.S140RisSosp_c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S141UtiPerd_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S141UtiPerd_c1Column), Me.dt760_199.S141UtiPerd_c1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S141UtiPerd_c1Column), value, Me.dt760_199.S141UtiPerd_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S141UtiPerd_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S141UtiPerd_c1Column), Me.dt760_199.S141UtiPerd_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S141UtiPerd_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S141UtiPerd_c2Column), Me.dt760_199.S141UtiPerd_c2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S141UtiPerd_c2Column), value, Me.dt760_199.S141UtiPerd_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S141UtiPerd_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S141UtiPerd_c2Column), Me.dt760_199.S141UtiPerd_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S141UtiPerd_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S141UtiPerd_c3Column), Me.dt760_199.S141UtiPerd_c3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S141UtiPerd_c3Column), value, Me.dt760_199.S141UtiPerd_c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S141UtiPerd_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S141UtiPerd_c3Column), Me.dt760_199.S141UtiPerd_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S141UtiPerd_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S141UtiPerd_c4Column), Me.dt760_199.S141UtiPerd_c4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S141UtiPerd_c4Column), value, Me.dt760_199.S141UtiPerd_c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S141UtiPerd_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S141UtiPerd_c4Column), Me.dt760_199.S141UtiPerd_c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S142UtiPerdSIIQ_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S142UtiPerdSIIQ_c1Column), Me.dt760_199.S142UtiPerdSIIQ_c1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S142UtiPerdSIIQ_c1Column), value, Me.dt760_199.S142UtiPerdSIIQ_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S142UtiPerdSIIQ_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S142UtiPerdSIIQ_c1Column), Me.dt760_199.S142UtiPerdSIIQ_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S142UtiPerdSIIQ_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S142UtiPerdSIIQ_c2Column), Me.dt760_199.S142UtiPerdSIIQ_c2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S142UtiPerdSIIQ_c2Column), value, Me.dt760_199.S142UtiPerdSIIQ_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S142UtiPerdSIIQ_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S142UtiPerdSIIQ_c2Column), Me.dt760_199.S142UtiPerdSIIQ_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S142UtiPerdSIIQ_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S142UtiPerdSIIQ_c3Column), Me.dt760_199.S142UtiPerdSIIQ_c3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S142UtiPerdSIIQ_c3Column), value, Me.dt760_199.S142UtiPerdSIIQ_c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S142UtiPerdSIIQ_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S142UtiPerdSIIQ_c3Column), Me.dt760_199.S142UtiPerdSIIQ_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S142UtiPerdSIIQ_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S142UtiPerdSIIQ_c4Column), Me.dt760_199.S142UtiPerdSIIQ_c4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S142UtiPerdSIIQ_c4Column), value, Me.dt760_199.S142UtiPerdSIIQ_c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S142UtiPerdSIIQ_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S142UtiPerdSIIQ_c4Column), Me.dt760_199.S142UtiPerdSIIQ_c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S143NumAtti() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S143NumAttiColumn), Me.dt760_199.S143NumAttiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S143NumAttiColumn), value, Me.dt760_199.S143NumAttiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S143NumAtti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S143NumAttiColumn), Me.dt760_199.S143NumAttiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S143Minusvalenze() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S143MinusvalenzeColumn), Me.dt760_199.S143MinusvalenzeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S143MinusvalenzeColumn), value, Me.dt760_199.S143MinusvalenzeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S143Minusvalenze(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S143MinusvalenzeColumn), Me.dt760_199.S143MinusvalenzeColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class 
    
End Class 
