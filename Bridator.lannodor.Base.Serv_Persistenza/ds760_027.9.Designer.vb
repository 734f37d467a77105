Option Strict Off
Option Explicit On

Partial Public Class ds760_027
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_027Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Overloads Property TR2ImpRat_Com() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.TR2ImpRat_ComColumn), Me.dt760_027.TR2ImpRat_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2ImpRat_ComColumn), value, Me.dt760_027.TR2ImpRat_ComColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TR2ImpRat_Com(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.TR2ImpRat_ComColumn), Me.dt760_027.TR2ImpRat_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TR2Rata_Com() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.TR2Rata_ComColumn), Me.dt760_027.TR2Rata_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2Rata_ComColumn), value, Me.dt760_027.TR2Rata_ComColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TR2Rata_Com(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.TR2Rata_ComColumn), Me.dt760_027.TR2Rata_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TR2IIRata_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IIRata_ComColumn), Me.dt760_027.TR2IIRata_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2IIRata_ComColumn), value, Me.dt760_027.TR2IIRata_ComColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TR2IIRata_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IIRata_ComColumn), Me.dt760_027.TR2IIRata_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TR2IIRataInt_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IIRataInt_ComColumn), Me.dt760_027.TR2IIRataInt_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2IIRataInt_ComColumn), value, Me.dt760_027.TR2IIRataInt_ComColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TR2IIRataInt_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IIRataInt_ComColumn), Me.dt760_027.TR2IIRataInt_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TR2IIRataTot_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IIRataTot_ComColumn), Me.dt760_027.TR2IIRataTot_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2IIRataTot_ComColumn), value, Me.dt760_027.TR2IIRataTot_ComColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TR2IIRataTot_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IIRataTot_ComColumn), Me.dt760_027.TR2IIRataTot_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TR2IIIRata_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IIIRata_ComColumn), Me.dt760_027.TR2IIIRata_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2IIIRata_ComColumn), value, Me.dt760_027.TR2IIIRata_ComColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TR2IIIRata_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IIIRata_ComColumn), Me.dt760_027.TR2IIIRata_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TR2IIIRataInt_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IIIRataInt_ComColumn), Me.dt760_027.TR2IIIRataInt_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2IIIRataInt_ComColumn), value, Me.dt760_027.TR2IIIRataInt_ComColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TR2IIIRataInt_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IIIRataInt_ComColumn), Me.dt760_027.TR2IIIRataInt_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TR2IIIRataTot_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IIIRataTot_ComColumn), Me.dt760_027.TR2IIIRataTot_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2IIIRataTot_ComColumn), value, Me.dt760_027.TR2IIIRataTot_ComColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TR2IIIRataTot_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IIIRataTot_ComColumn), Me.dt760_027.TR2IIIRataTot_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TR2IVRata_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IVRata_ComColumn), Me.dt760_027.TR2IVRata_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2IVRata_ComColumn), value, Me.dt760_027.TR2IVRata_ComColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TR2IVRata_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IVRata_ComColumn), Me.dt760_027.TR2IVRata_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TR2IVRataInt_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IVRataInt_ComColumn), Me.dt760_027.TR2IVRataInt_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2IVRataInt_ComColumn), value, Me.dt760_027.TR2IVRataInt_ComColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TR2IVRataInt_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IVRataInt_ComColumn), Me.dt760_027.TR2IVRataInt_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TR2IVRataTot_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IVRataTot_ComColumn), Me.dt760_027.TR2IVRataTot_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2IVRataTot_ComColumn), value, Me.dt760_027.TR2IVRataTot_ComColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TR2IVRataTot_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2IVRataTot_ComColumn), Me.dt760_027.TR2IVRataTot_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TR2VRata_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2VRata_ComColumn), Me.dt760_027.TR2VRata_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2VRata_ComColumn), value, Me.dt760_027.TR2VRata_ComColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TR2VRata_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2VRata_ComColumn), Me.dt760_027.TR2VRata_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TR2VRataInt_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2VRataInt_ComColumn), Me.dt760_027.TR2VRataInt_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2VRataInt_ComColumn), value, Me.dt760_027.TR2VRataInt_ComColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TR2VRataInt_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2VRataInt_ComColumn), Me.dt760_027.TR2VRataInt_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TR2VRataTot_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2VRataTot_ComColumn), Me.dt760_027.TR2VRataTot_ComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TR2VRataTot_ComColumn), value, Me.dt760_027.TR2VRataTot_ComColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TR2VRataTot_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.TR2VRataTot_ComColumn), Me.dt760_027.TR2VRataTot_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumModZoneFranche() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_027.NumModZoneFrancheColumn), Me.dt760_027.NumModZoneFrancheColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.NumModZoneFrancheColumn), value, Me.dt760_027.NumModZoneFrancheColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property S251c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S251c1Column), Me.dt760_027.S251c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S251c1Column), value, Me.dt760_027.S251c1Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S251c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S251c1Column), Me.dt760_027.S251c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S251c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S251c2Column), Me.dt760_027.S251c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S251c2Column), value, Me.dt760_027.S251c2Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S251c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S251c2Column), Me.dt760_027.S251c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S251c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S251c3Column), Me.dt760_027.S251c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S251c3Column), value, Me.dt760_027.S251c3Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S251c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S251c3Column), Me.dt760_027.S251c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S251c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S251c4Column), Me.dt760_027.S251c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S251c4Column), value, Me.dt760_027.S251c4Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
