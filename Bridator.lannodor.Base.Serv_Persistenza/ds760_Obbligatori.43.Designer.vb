Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        '''<summary>
        '''Property for field I_Ac1IrpegSto
        '''</summary>
        Public Property I_Ac1IrpegSto As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.I_Ac1IrpegStoColumn), Me.dt760_032.I_Ac1IrpegStoColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_032.I_Ac1IrpegStoColumn), value, Me.dt760_032.I_Ac1IrpegStoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Get Property for field I_Ac1IrpegSto
        ''' </summary>
        Public ReadOnly Property I_Ac1IrpegSto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.I_Ac1IrpegStoColumn), Me.dt760_032.I_Ac1IrpegStoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Property for field I_Ac1IrapSto
        '''</summary>
        Public Property I_Ac1IrapSto As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.I_Ac1IrapStoColumn), Me.dt760_032.I_Ac1IrapStoColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_032.I_Ac1IrapStoColumn), value, Me.dt760_032.I_Ac1IrapStoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Get Property for field I_Ac1IrapSto
        ''' </summary>
        Public ReadOnly Property I_Ac1IrapSto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.I_Ac1IrapStoColumn), Me.dt760_032.I_Ac1IrapStoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Property for field I_Ac2IrpegSto
        '''</summary>
        Public Property I_Ac2IrpegSto As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.I_Ac2IrpegStoColumn), Me.dt760_032.I_Ac2IrpegStoColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_032.I_Ac2IrpegStoColumn), value, Me.dt760_032.I_Ac2IrpegStoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Get Property for field I_Ac2IrpegSto
        ''' </summary>
        Public ReadOnly Property I_Ac2IrpegSto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.I_Ac2IrpegStoColumn), Me.dt760_032.I_Ac2IrpegStoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Property for field I_Ac2IrapSto
        '''</summary>
        Public Property I_Ac2IrapSto As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.I_Ac2IrapStoColumn), Me.dt760_032.I_Ac2IrapStoColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_032.I_Ac2IrapStoColumn), value, Me.dt760_032.I_Ac2IrapStoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Get Property for field I_Ac2IrapSto
        ''' </summary>
        Public ReadOnly Property I_Ac2IrapSto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.I_Ac2IrapStoColumn), Me.dt760_032.I_Ac2IrapStoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Property for field IVAFEE_DI
        '''</summary>
        Public Property IVAFEE_DI As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.IVAFEE_DIColumn), Me.dt760_032.IVAFEE_DIColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_032.IVAFEE_DIColumn), value, Me.dt760_032.IVAFEE_DIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Get Property for field IVAFEE_DI
        ''' </summary>
        Public ReadOnly Property IVAFEE_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.IVAFEE_DIColumn), Me.dt760_032.IVAFEE_DIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Property for field IVAFEE_SaldoVersato
        '''</summary>
        Public Property IVAFEE_SaldoVersato As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.IVAFEE_SaldoVersatoColumn), Me.dt760_032.IVAFEE_SaldoVersatoColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_032.IVAFEE_SaldoVersatoColumn), value, Me.dt760_032.IVAFEE_SaldoVersatoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Get Property for field IVAFEE_SaldoVersato
        ''' </summary>
        Public ReadOnly Property IVAFEE_SaldoVersato(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.IVAFEE_SaldoVersatoColumn), Me.dt760_032.IVAFEE_SaldoVersatoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Property for field IVIEE_DI
        '''</summary>
        Public Property IVIEE_DI As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.IVIEE_DIColumn), Me.dt760_032.IVIEE_DIColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_032.IVIEE_DIColumn), value, Me.dt760_032.IVIEE_DIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Get Property for field IVIEE_DI
        ''' </summary>
        Public ReadOnly Property IVIEE_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.IVIEE_DIColumn), Me.dt760_032.IVIEE_DIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Property for field IVIEE_SaldoVersato
        '''</summary>
        Public Property IVIEE_SaldoVersato As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.IVIEE_SaldoVersatoColumn), Me.dt760_032.IVIEE_SaldoVersatoColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_032.IVIEE_SaldoVersatoColumn), value, Me.dt760_032.IVIEE_SaldoVersatoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Get Property for field IVIEE_SaldoVersato
        ''' </summary>
        Public ReadOnly Property IVIEE_SaldoVersato(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.IVIEE_SaldoVersatoColumn), Me.dt760_032.IVIEE_SaldoVersatoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Property for field ImpSosT107_1
        '''</summary>
        Public Property ImpSosT107_1 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSosT107_1Column), Me.dt760_032.ImpSosT107_1Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_032.ImpSosT107_1Column), value, Me.dt760_032.ImpSosT107_1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Get Property for field ImpSosT107_1
        ''' </summary>
        Public ReadOnly Property ImpSosT107_1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSosT107_1Column), Me.dt760_032.ImpSosT107_1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Property for field Filler01
        '''</summary>
        Public Property Filler01 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Filler01Column), Me.dt760_032.Filler01Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_032.Filler01Column), value, Me.dt760_032.Filler01Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Get Property for field Filler01
        ''' </summary>
        Public ReadOnly Property Filler01(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Filler01Column), Me.dt760_032.Filler01Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Property for field ImpSos22_Q09_2
        '''</summary>
        Public Property ImpSos22_Q09_2 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSos22_Q09_2Column), Me.dt760_032.ImpSos22_Q09_2Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_032.ImpSos22_Q09_2Column), value, Me.dt760_032.ImpSos22_Q09_2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Get Property for field ImpSos22_Q09_2
        ''' </summary>
        Public ReadOnly Property ImpSos22_Q09_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSos22_Q09_2Column), Me.dt760_032.ImpSos22_Q09_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Property for field ImpSos22_Q14_2
        '''</summary>
        Public Property ImpSos22_Q14_2 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSos22_Q14_2Column), Me.dt760_032.ImpSos22_Q14_2Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_032.ImpSos22_Q14_2Column), value, Me.dt760_032.ImpSos22_Q14_2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Get Property for field ImpSos22_Q14_2
        ''' </summary>
        Public ReadOnly Property ImpSos22_Q14_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSos22_Q14_2Column), Me.dt760_032.ImpSos22_Q14_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Property for field ImpSos22_Q19_2
        '''</summary>
        Public Property ImpSos22_Q19_2 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSos22_Q19_2Column), Me.dt760_032.ImpSos22_Q19_2Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_032.ImpSos22_Q19_2Column), value, Me.dt760_032.ImpSos22_Q19_2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Get Property for field ImpSos22_Q19_2
        ''' </summary>
        Public ReadOnly Property ImpSos22_Q19_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSos22_Q19_2Column), Me.dt760_032.ImpSos22_Q19_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Property for field ImpSos22_Q24_2
        '''</summary>
        Public Property ImpSos22_Q24_2 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSos22_Q24_2Column), Me.dt760_032.ImpSos22_Q24_2Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_032.ImpSos22_Q24_2Column), value, Me.dt760_032.ImpSos22_Q24_2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Get Property for field ImpSos22_Q24_2
        ''' </summary>
        Public ReadOnly Property ImpSos22_Q24_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSos22_Q24_2Column), Me.dt760_032.ImpSos22_Q24_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Property for field ImpSos22_Q52_2
        '''</summary>
        Public Property ImpSos22_Q52_2 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSos22_Q52_2Column), Me.dt760_032.ImpSos22_Q52_2Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_032.ImpSos22_Q52_2Column), value, Me.dt760_032.ImpSos22_Q52_2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Get Property for field ImpSos22_Q52_2
        ''' </summary>
        Public ReadOnly Property ImpSos22_Q52_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSos22_Q52_2Column), Me.dt760_032.ImpSos22_Q52_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Property for field ImpSos22_RQ58_3
        '''</summary>
        Public Property ImpSos22_RQ58_3 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSos22_RQ58_3Column), Me.dt760_032.ImpSos22_RQ58_3Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_032.ImpSos22_RQ58_3Column), value, Me.dt760_032.ImpSos22_RQ58_3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Get Property for field ImpSos22_RQ58_3
        ''' </summary>
        Public ReadOnly Property ImpSos22_RQ58_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSos22_RQ58_3Column), Me.dt760_032.ImpSos22_RQ58_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Property for field ImpSos22_RQ58_2
        '''</summary>
        Public Property ImpSos22_RQ58_2 As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSos22_RQ58_2Column), Me.dt760_032.ImpSos22_RQ58_2Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_032.ImpSos22_RQ58_2Column), value, Me.dt760_032.ImpSos22_RQ58_2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Get Property for field ImpSos22_RQ58_2
        ''' </summary>
        Public ReadOnly Property ImpSos22_RQ58_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSos22_RQ58_2Column), Me.dt760_032.ImpSos22_RQ58_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
