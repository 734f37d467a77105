Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_027Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Q62ReddCompl() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62ReddComplColumn), Me.dt760_027.Q62ReddComplColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.Q62ReddComplColumn), value, Me.dt760_027.Q62ReddComplColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q62ReddCompl(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62ReddComplColumn), Me.dt760_027.Q62ReddComplColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q62Fondi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62FondiColumn), Me.dt760_027.Q62FondiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.Q62FondiColumn), value, Me.dt760_027.Q62FondiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q62Fondi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62FondiColumn), Me.dt760_027.Q62FondiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q62Redd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62ReddColumn), Me.dt760_027.Q62ReddColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.Q62ReddColumn), value, Me.dt760_027.Q62ReddColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q62Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62ReddColumn), Me.dt760_027.Q62ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q62ImpEst() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62ImpEstColumn), Me.dt760_027.Q62ImpEstColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.Q62ImpEstColumn), value, Me.dt760_027.Q62ImpEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q62ImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62ImpEstColumn), Me.dt760_027.Q62ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q62Totale() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62TotaleColumn), Me.dt760_027.Q62TotaleColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.Q62TotaleColumn), value, Me.dt760_027.Q62TotaleColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q62Totale(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62TotaleColumn), Me.dt760_027.Q62TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q62StartUp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62StartUpColumn), Me.dt760_027.Q62StartUpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.Q62StartUpColumn), value, Me.dt760_027.Q62StartUpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q62StartUp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62StartUpColumn), Me.dt760_027.Q62StartUpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q62ACE() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62ACEColumn), Me.dt760_027.Q62ACEColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.Q62ACEColumn), value, Me.dt760_027.Q62ACEColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q62ACE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62ACEColumn), Me.dt760_027.Q62ACEColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q62TerzoSettore() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62TerzoSettoreColumn), Me.dt760_027.Q62TerzoSettoreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.Q62TerzoSettoreColumn), value, Me.dt760_027.Q62TerzoSettoreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q62TerzoSettore(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62TerzoSettoreColumn), Me.dt760_027.Q62TerzoSettoreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q62Imponibile() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62ImponibileColumn), Me.dt760_027.Q62ImponibileColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.Q62ImponibileColumn), value, Me.dt760_027.Q62ImponibileColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q62Imponibile(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62ImponibileColumn), Me.dt760_027.Q62ImponibileColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q62Imposta() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62ImpostaColumn), Me.dt760_027.Q62ImpostaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.Q62ImpostaColumn), value, Me.dt760_027.Q62ImpostaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q62Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62ImpostaColumn), Me.dt760_027.Q62ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q62Startup2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62Startup2Column), Me.dt760_027.Q62Startup2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.Q62Startup2Column), value, Me.dt760_027.Q62Startup2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q62Startup2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62Startup2Column), Me.dt760_027.Q62Startup2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q62AltrDet() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62AltrDetColumn), Me.dt760_027.Q62AltrDetColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.Q62AltrDetColumn), value, Me.dt760_027.Q62AltrDetColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q62AltrDet(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62AltrDetColumn), Me.dt760_027.Q62AltrDetColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q62Detraz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62DetrazColumn), Me.dt760_027.Q62DetrazColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.Q62DetrazColumn), value, Me.dt760_027.Q62DetrazColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q62Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62DetrazColumn), Me.dt760_027.Q62DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q62ImpNetta() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62ImpNettaColumn), Me.dt760_027.Q62ImpNettaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.Q62ImpNettaColumn), value, Me.dt760_027.Q62ImpNettaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q62ImpNetta(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62ImpNettaColumn), Me.dt760_027.Q62ImpNettaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q62CredImpRit() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62CredImpRitColumn), Me.dt760_027.Q62CredImpRitColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.Q62CredImpRitColumn), value, Me.dt760_027.Q62CredImpRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q62CredImpRit(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62CredImpRitColumn), Me.dt760_027.Q62CredImpRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q62AlloggiSoc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62AlloggiSocColumn), Me.dt760_027.Q62AlloggiSocColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.Q62AlloggiSocColumn), value, Me.dt760_027.Q62AlloggiSocColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q62AlloggiSoc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62AlloggiSocColumn), Me.dt760_027.Q62AlloggiSocColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q62AltriCre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62AltriCreColumn), Me.dt760_027.Q62AltriCreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.Q62AltriCreColumn), value, Me.dt760_027.Q62AltriCreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q62AltriCre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62AltriCreColumn), Me.dt760_027.Q62AltriCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q62CredImpImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62CredImpImpColumn), Me.dt760_027.Q62CredImpImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.Q62CredImpImpColumn), value, Me.dt760_027.Q62CredImpImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q62CredImpImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62CredImpImpColumn), Me.dt760_027.Q62CredImpImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
