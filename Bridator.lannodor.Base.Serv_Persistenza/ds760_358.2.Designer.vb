Option Strict Off
Option Explicit On

Partial Public Class ds760_358
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_358Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property G12_TotCompPos() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G12_TotCompPosColumn), Me.dt760_358.G12_TotCompPosColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G12_TotCompPosColumn), value, Me.dt760_358.G12_TotCompPosColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G12_TotCompPos(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G12_TotCompPosColumn), Me.dt760_358.G12_TotCompPosColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G13_EsistIniziaArt92() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G13_EsistIniziaArt92Column), Me.dt760_358.G13_EsistIniziaArt92Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G13_EsistIniziaArt92Column), value, Me.dt760_358.G13_EsistIniziaArt92Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G13_EsistIniziaArt92(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G13_EsistIniziaArt92Column), Me.dt760_358.G13_EsistIniziaArt92Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G13_EsistIniziaArt93() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G13_EsistIniziaArt93Column), Me.dt760_358.G13_EsistIniziaArt93Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G13_EsistIniziaArt93Column), value, Me.dt760_358.G13_EsistIniziaArt93Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G13_EsistIniziaArt93(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G13_EsistIniziaArt93Column), Me.dt760_358.G13_EsistIniziaArt93Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G13_EsistIniziaArt94() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G13_EsistIniziaArt94Column), Me.dt760_358.G13_EsistIniziaArt94Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G13_EsistIniziaArt94Column), value, Me.dt760_358.G13_EsistIniziaArt94Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G13_EsistIniziaArt94(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G13_EsistIniziaArt94Column), Me.dt760_358.G13_EsistIniziaArt94Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G13_TotEsistIniziali() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G13_TotEsistInizialiColumn), Me.dt760_358.G13_TotEsistInizialiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G13_TotEsistInizialiColumn), value, Me.dt760_358.G13_TotEsistInizialiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G13_TotEsistIniziali(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G13_TotEsistInizialiColumn), Me.dt760_358.G13_TotEsistInizialiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G15_CostiMatPrime() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G15_CostiMatPrimeColumn), Me.dt760_358.G15_CostiMatPrimeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G15_CostiMatPrimeColumn), value, Me.dt760_358.G15_CostiMatPrimeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G15_CostiMatPrime(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G15_CostiMatPrimeColumn), Me.dt760_358.G15_CostiMatPrimeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G16_TotSpeseLavDip() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G16_TotSpeseLavDipColumn), Me.dt760_358.G16_TotSpeseLavDipColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G16_TotSpeseLavDipColumn), value, Me.dt760_358.G16_TotSpeseLavDipColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G16_TotSpeseLavDip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G16_TotSpeseLavDipColumn), Me.dt760_358.G16_TotSpeseLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G17_UtiliAssociati() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G17_UtiliAssociatiColumn), Me.dt760_358.G17_UtiliAssociatiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G17_UtiliAssociatiColumn), value, Me.dt760_358.G17_UtiliAssociatiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G17_UtiliAssociati(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G17_UtiliAssociatiColumn), Me.dt760_358.G17_UtiliAssociatiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G18_QuoteAmmortament() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G18_QuoteAmmortamentColumn), Me.dt760_358.G18_QuoteAmmortamentColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G18_QuoteAmmortamentColumn), value, Me.dt760_358.G18_QuoteAmmortamentColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G18_QuoteAmmortament(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G18_QuoteAmmortamentColumn), Me.dt760_358.G18_QuoteAmmortamentColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G19_BeniNoSupEuro516() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G19_BeniNoSupEuro516Column), Me.dt760_358.G19_BeniNoSupEuro516Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G19_BeniNoSupEuro516Column), value, Me.dt760_358.G19_BeniNoSupEuro516Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G19_BeniNoSupEuro516(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G19_BeniNoSupEuro516Column), Me.dt760_358.G19_BeniNoSupEuro516Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G20_CanoniLocFinanzi() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G20_CanoniLocFinanziColumn), Me.dt760_358.G20_CanoniLocFinanziColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G20_CanoniLocFinanziColumn), value, Me.dt760_358.G20_CanoniLocFinanziColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G20_CanoniLocFinanzi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G20_CanoniLocFinanziColumn), Me.dt760_358.G20_CanoniLocFinanziColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G21_DedForfRicaviG2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G21_DedForfRicaviG2Column), Me.dt760_358.G21_DedForfRicaviG2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G21_DedForfRicaviG2Column), value, Me.dt760_358.G21_DedForfRicaviG2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G21_DedForfRicaviG2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G21_DedForfRicaviG2Column), Me.dt760_358.G21_DedForfRicaviG2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G21_DedForfRicaviG4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G21_DedForfRicaviG4Column), Me.dt760_358.G21_DedForfRicaviG4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G21_DedForfRicaviG4Column), value, Me.dt760_358.G21_DedForfRicaviG4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G21_DedForfRicaviG4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G21_DedForfRicaviG4Column), Me.dt760_358.G21_DedForfRicaviG4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G21_TotDedForfRicavi() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G21_TotDedForfRicaviColumn), Me.dt760_358.G21_TotDedForfRicaviColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G21_TotDedForfRicaviColumn), value, Me.dt760_358.G21_TotDedForfRicaviColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G21_TotDedForfRicavi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G21_TotDedForfRicaviColumn), Me.dt760_358.G21_TotDedForfRicaviColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod02() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_358.G22_VarDimCod02Column), Me.dt760_358.G22_VarDimCod02Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimCod02Column), value, Me.dt760_358.G22_VarDimCod02Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal02() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal02Column), Me.dt760_358.G22_VarDimVal02Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimVal02Column), value, Me.dt760_358.G22_VarDimVal02Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal02(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal02Column), Me.dt760_358.G22_VarDimVal02Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod03() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_358.G22_VarDimCod03Column), Me.dt760_358.G22_VarDimCod03Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimCod03Column), value, Me.dt760_358.G22_VarDimCod03Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal03() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal03Column), Me.dt760_358.G22_VarDimVal03Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimVal03Column), value, Me.dt760_358.G22_VarDimVal03Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal03(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal03Column), Me.dt760_358.G22_VarDimVal03Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod04() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_358.G22_VarDimCod04Column), Me.dt760_358.G22_VarDimCod04Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimCod04Column), value, Me.dt760_358.G22_VarDimCod04Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
