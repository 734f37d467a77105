Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_063
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_063Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_063 As _760_063DataTable
        
        '''<summary>
        '''Represents the property for column [_760_063.S16reddcompl].
        '''</summary>
        Public Property S16Reddcompl() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S16ReddcomplColumn), dt760_063.S16ReddcomplColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(dt760_063.S16ReddcomplColumn), Value, dt760_063.S16ReddcomplColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S16Reddcompl(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S16ReddcomplColumn), dt760_063.S16ReddcomplColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for column [_760_063.S16impRid].
        '''</summary>
        Public Property S16ImpRid() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S16ImpRidColumn), dt760_063.S16ImpRidColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(dt760_063.S16ImpRidColumn), Value, dt760_063.S16ImpRidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S16ImpRid(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S16ImpRidColumn), dt760_063.S16ImpRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for column [_760_063.S16accRid].
        '''</summary>
        Public Property S16AccRid() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S16AccRidColumn), dt760_063.S16AccRidColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(dt760_063.S16AccRidColumn), Value, dt760_063.S16AccRidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S16AccRid(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S16AccRidColumn), dt760_063.S16AccRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for column [_760_063.S27].
        '''</summary>
        Public Property S27() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S27Column), dt760_063.S27Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(dt760_063.S27Column), Value, dt760_063.S27Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S27(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S27Column), dt760_063.S27Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for column [_760_063.S28].
        '''</summary>
        Public Property S28() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S28Column), dt760_063.S28Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(dt760_063.S28Column), Value, dt760_063.S28Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S28(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S28Column), dt760_063.S28Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for column [_760_063.S29].
        '''</summary>
        Public Property S29() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S29Column), dt760_063.S29Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(dt760_063.S29Column), Value, dt760_063.S29Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S29(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S29Column), dt760_063.S29Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for column [_760_063.S30].
        '''</summary>
        Public Property S30() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S30Column), dt760_063.S30Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(dt760_063.S30Column), Value, dt760_063.S30Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S30(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S30Column), dt760_063.S30Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for column [_760_063.S31].
        '''</summary>
        Public Property S31() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S31Column), dt760_063.S31Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(dt760_063.S31Column), Value, dt760_063.S31Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S31(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S31Column), dt760_063.S31Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for column [_760_063.S31trust].
        '''</summary>
        Public Property S31Trust() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S31TrustColumn), dt760_063.S31TrustColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(dt760_063.S31TrustColumn), Value, dt760_063.S31TrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S31Trust(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S31TrustColumn), dt760_063.S31TrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for column [_760_063.S32].
        '''</summary>
        Public Property S32() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S32Column), dt760_063.S32Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(dt760_063.S32Column), Value, dt760_063.S32Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S32(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S32Column), dt760_063.S32Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for column [_760_063.S33].
        '''</summary>
        Public Property S33() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S33Column), dt760_063.S33Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(dt760_063.S33Column), Value, dt760_063.S33Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S33(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S33Column), dt760_063.S33Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for column [_760_063.S34].
        '''</summary>
        Public Property S34() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S34Column), dt760_063.S34Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(dt760_063.S34Column), Value, dt760_063.S34Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S34(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S34Column), dt760_063.S34Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for column [_760_063.S35].
        '''</summary>
        Public Property S35() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S35Column), dt760_063.S35Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(dt760_063.S35Column), Value, dt760_063.S35Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S35(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S35Column), dt760_063.S35Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for column [_760_063.S36].
        '''</summary>
        Public Property S36() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S36Column), dt760_063.S36Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(dt760_063.S36Column), Value, dt760_063.S36Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S36(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S36Column), dt760_063.S36Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for column [_760_063.S37].
        '''</summary>
        Public Property S37() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S37Column), dt760_063.S37Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(dt760_063.S37Column), Value, dt760_063.S37Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S37(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S37Column), dt760_063.S37Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for column [_760_063.S38].
        '''</summary>
        Public Property S38() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S38Column), dt760_063.S38Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(dt760_063.S38Column), Value, dt760_063.S38Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S38(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S38Column), dt760_063.S38Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for column [_760_063.S40].
        '''</summary>
        Public Property S40() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S40Column), dt760_063.S40Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(dt760_063.S40Column), Value, dt760_063.S40Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S40(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S40Column), dt760_063.S40Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for column [_760_063.S41].
        '''</summary>
        Public Property S41() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S41Column), dt760_063.S41Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(dt760_063.S41Column), Value, dt760_063.S41Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S41(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S41Column), dt760_063.S41Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for column [_760_063.S42].
        '''</summary>
        Public Property S42() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S42Column), dt760_063.S42Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(dt760_063.S42Column), Value, dt760_063.S42Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S42(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S42Column), dt760_063.S42Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for column [_760_063.S43].
        '''</summary>
        Public Property S43() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S43Column), dt760_063.S43Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(dt760_063.S43Column), Value, dt760_063.S43Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S43(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_063.S43Column), dt760_063.S43Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
