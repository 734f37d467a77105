Option Strict Off
Option Explicit On

Partial Public Class ds760_225
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class [_760_225Row]
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        
        Public Property NX62c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX62c2Column), Me.dt760_225.NX62c2Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_225.NX62c2Column), value, Me.dt760_225.NX62c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX62c2(ByVal bolNegative as Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX62c2Column), Me.dt760_225.NX62c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX62c3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX62c3Column), Me.dt760_225.NX62c3Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_225.NX62c3Column), value, Me.dt760_225.NX62c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX62c3(ByVal bolNegative as Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX62c3Column), Me.dt760_225.NX62c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX74_DaGN() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX74_DaGNColumn), Me.dt760_225.NX74_DaGNColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_225.NX74_DaGNColumn), value, Me.dt760_225.NX74_DaGNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX74_DaGN(ByVal bolNegative as Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX74_DaGNColumn), Me.dt760_225.NX74_DaGNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX74_DaGC() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX74_DaGCColumn), Me.dt760_225.NX74_DaGCColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_225.NX74_DaGCColumn), value, Me.dt760_225.NX74_DaGCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX74_DaGC(ByVal bolNegative as Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX74_DaGCColumn), Me.dt760_225.NX74_DaGCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX74() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX74Column), Me.dt760_225.NX74Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_225.NX74Column), value, Me.dt760_225.NX74Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX74(ByVal bolNegative as Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX74Column), Me.dt760_225.NX74Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SezXII_Tot() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.SezXII_TotColumn), Me.dt760_225.SezXII_TotColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_225.SezXII_TotColumn), value, Me.dt760_225.SezXII_TotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SezXII_Tot(ByVal bolNegative as Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.SezXII_TotColumn), Me.dt760_225.SezXII_TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX80() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX80Column), Me.dt760_225.NX80Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_225.NX80Column), value, Me.dt760_225.NX80Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX80(ByVal bolNegative as Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX80Column), Me.dt760_225.NX80Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX81_DaGN() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX81_DaGNColumn), Me.dt760_225.NX81_DaGNColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_225.NX81_DaGNColumn), value, Me.dt760_225.NX81_DaGNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX81_DaGN(ByVal bolNegative as Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX81_DaGNColumn), Me.dt760_225.NX81_DaGNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX81_DaGC() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX81_DaGCColumn), Me.dt760_225.NX81_DaGCColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_225.NX81_DaGCColumn), value, Me.dt760_225.NX81_DaGCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX81_DaGC(ByVal bolNegative as Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX81_DaGCColumn), Me.dt760_225.NX81_DaGCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX81_DaGN15c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX81_DaGN15c1Column), Me.dt760_225.NX81_DaGN15c1Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_225.NX81_DaGN15c1Column), value, Me.dt760_225.NX81_DaGN15c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX81_DaGN15c1(ByVal bolNegative as Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX81_DaGN15c1Column), Me.dt760_225.NX81_DaGN15c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX81_DaGC15c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX81_DaGC15c1Column), Me.dt760_225.NX81_DaGC15c1Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_225.NX81_DaGC15c1Column), value, Me.dt760_225.NX81_DaGC15c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX81_DaGC15c1(ByVal bolNegative as Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX81_DaGC15c1Column), Me.dt760_225.NX81_DaGC15c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX81_ImpDeducibile() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX81_ImpDeducibileColumn), Me.dt760_225.NX81_ImpDeducibileColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_225.NX81_ImpDeducibileColumn), value, Me.dt760_225.NX81_ImpDeducibileColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX81_ImpDeducibile(ByVal bolNegative as Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX81_ImpDeducibileColumn), Me.dt760_225.NX81_ImpDeducibileColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX81_StartupSoc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX81_StartupSocColumn), Me.dt760_225.NX81_StartupSocColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_225.NX81_StartupSocColumn), value, Me.dt760_225.NX81_StartupSocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX81_StartupSoc(ByVal bolNegative as Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX81_StartupSocColumn), Me.dt760_225.NX81_StartupSocColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Sez_XIII_TotDedu() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.Sez_XIII_TotDeduColumn), Me.dt760_225.Sez_XIII_TotDeduColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_225.Sez_XIII_TotDeduColumn), value, Me.dt760_225.Sez_XIII_TotDeduColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Sez_XIII_TotDedu(ByVal bolNegative as Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.Sez_XIII_TotDeduColumn), Me.dt760_225.Sez_XIII_TotDeduColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Sez_XIII_TotSoc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.Sez_XIII_TotSocColumn), Me.dt760_225.Sez_XIII_TotSocColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_225.Sez_XIII_TotSocColumn), value, Me.dt760_225.Sez_XIII_TotSocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Sez_XIII_TotSoc(ByVal bolNegative as Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.Sez_XIII_TotSocColumn), Me.dt760_225.Sez_XIII_TotSocColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX87_TotDeducibile() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX87_TotDeducibileColumn), Me.dt760_225.NX87_TotDeducibileColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_225.NX87_TotDeducibileColumn), value, Me.dt760_225.NX87_TotDeducibileColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX87_TotDeducibile(ByVal bolNegative as Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX87_TotDeducibileColumn), Me.dt760_225.NX87_TotDeducibileColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX87_TotSoc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX87_TotSocColumn), Me.dt760_225.NX87_TotSocColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_225.NX87_TotSocColumn), value, Me.dt760_225.NX87_TotSocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX87_TotSoc(ByVal bolNegative as Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX87_TotSocColumn), Me.dt760_225.NX87_TotSocColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX94_DaGN() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX94_DaGNColumn), Me.dt760_225.NX94_DaGNColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_225.NX94_DaGNColumn), value, Me.dt760_225.NX94_DaGNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX94_DaGN(ByVal bolNegative as Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX94_DaGNColumn), Me.dt760_225.NX94_DaGNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX94_DaGC() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_225.NX94_DaGCColumn), Me.dt760_225.NX94_DaGCColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_225.NX94_DaGCColumn), value, Me.dt760_225.NX94_DaGCColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
