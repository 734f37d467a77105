Option Strict Off
Option Explicit On

Partial Public Class ds760_040
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_040Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property GiorniIC66IS5() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.GiorniIC66IS5Column), Me.dt760_040.GiorniIC66IS5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.GiorniIC66IS5Column), value, Me.dt760_040.GiorniIC66IS5Column.ColumnName)
            End Set
        End Property
        
        Public Property UltDeduzione() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.UltDeduzioneColumn), Me.dt760_040.UltDeduzioneColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.UltDeduzioneColumn), value, Me.dt760_040.UltDeduzioneColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UltDeduzione(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.UltDeduzioneColumn), Me.dt760_040.UltDeduzioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property UltDedEsclGEIE() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.UltDedEsclGEIEColumn), Me.dt760_040.UltDedEsclGEIEColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.UltDedEsclGEIEColumn), value, Me.dt760_040.UltDedEsclGEIEColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UltDedEsclGEIE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.UltDedEsclGEIEColumn), Me.dt760_040.UltDedEsclGEIEColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ValProdNettaGEIE() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdNettaGEIEColumn), Me.dt760_040.ValProdNettaGEIEColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.ValProdNettaGEIEColumn), value, Me.dt760_040.ValProdNettaGEIEColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ValProdNettaGEIE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdNettaGEIEColumn), Me.dt760_040.ValProdNettaGEIEColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ValoreProdNetta() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValoreProdNettaColumn), Me.dt760_040.ValoreProdNettaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.ValoreProdNettaColumn), value, Me.dt760_040.ValoreProdNettaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ValoreProdNetta(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValoreProdNettaColumn), Me.dt760_040.ValoreProdNettaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ValProdNettaCI2012() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdNettaCI2012Column), Me.dt760_040.ValProdNettaCI2012Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.ValProdNettaCI2012Column), value, Me.dt760_040.ValProdNettaCI2012Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ValProdNettaCI2012(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdNettaCI2012Column), Me.dt760_040.ValProdNettaCI2012Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ValProdNettaPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdNettaPrecColumn), Me.dt760_040.ValProdNettaPrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.ValProdNettaPrecColumn), value, Me.dt760_040.ValProdNettaPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ValProdNettaPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdNettaPrecColumn), Me.dt760_040.ValProdNettaPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ValProdNettaCorr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdNettaCorrColumn), Me.dt760_040.ValProdNettaCorrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.ValProdNettaCorrColumn), value, Me.dt760_040.ValProdNettaCorrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ValProdNettaCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdNettaCorrColumn), Me.dt760_040.ValProdNettaCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CostiPrecBis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CostiPrecBisColumn), Me.dt760_040.CostiPrecBisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.CostiPrecBisColumn), value, Me.dt760_040.CostiPrecBisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CostiPrecBis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CostiPrecBisColumn), Me.dt760_040.CostiPrecBisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CostiLavAssPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CostiLavAssPrecColumn), Me.dt760_040.CostiLavAssPrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.CostiLavAssPrecColumn), value, Me.dt760_040.CostiLavAssPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CostiLavAssPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CostiLavAssPrecColumn), Me.dt760_040.CostiLavAssPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedSpettPrec1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedSpettPrec1Column), Me.dt760_040.DedSpettPrec1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.DedSpettPrec1Column), value, Me.dt760_040.DedSpettPrec1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedSpettPrec1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedSpettPrec1Column), Me.dt760_040.DedSpettPrec1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedSpettCorr1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedSpettCorr1Column), Me.dt760_040.DedSpettCorr1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.DedSpettCorr1Column), value, Me.dt760_040.DedSpettCorr1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedSpettCorr1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedSpettCorr1Column), Me.dt760_040.DedSpettCorr1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedSpettPrec6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedSpettPrec6Column), Me.dt760_040.DedSpettPrec6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.DedSpettPrec6Column), value, Me.dt760_040.DedSpettPrec6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedSpettPrec6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedSpettPrec6Column), Me.dt760_040.DedSpettPrec6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedSpettCorr6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedSpettCorr6Column), Me.dt760_040.DedSpettCorr6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.DedSpettCorr6Column), value, Me.dt760_040.DedSpettCorr6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedSpettCorr6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedSpettCorr6Column), Me.dt760_040.DedSpettCorr6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedSpetPrec_IncOc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedSpetPrec_IncOcColumn), Me.dt760_040.DedSpetPrec_IncOcColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.DedSpetPrec_IncOcColumn), value, Me.dt760_040.DedSpetPrec_IncOcColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedSpetPrec_IncOc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedSpetPrec_IncOcColumn), Me.dt760_040.DedSpetPrec_IncOcColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedSpettPrec8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedSpettPrec8Column), Me.dt760_040.DedSpettPrec8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.DedSpettPrec8Column), value, Me.dt760_040.DedSpettPrec8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedSpettPrec8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedSpettPrec8Column), Me.dt760_040.DedSpettPrec8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedSpettCorr8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedSpettCorr8Column), Me.dt760_040.DedSpettCorr8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.DedSpettCorr8Column), value, Me.dt760_040.DedSpettCorr8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedSpettCorr8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedSpettCorr8Column), Me.dt760_040.DedSpettCorr8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedSpettPrec7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedSpettPrec7Column), Me.dt760_040.DedSpettPrec7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.DedSpettPrec7Column), value, Me.dt760_040.DedSpettPrec7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedSpettPrec7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedSpettPrec7Column), Me.dt760_040.DedSpettPrec7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedSpettCorr7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedSpettCorr7Column), Me.dt760_040.DedSpettCorr7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.DedSpettCorr7Column), value, Me.dt760_040.DedSpettCorr7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedSpettCorr7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedSpettCorr7Column), Me.dt760_040.DedSpettCorr7Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
