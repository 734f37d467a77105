Option Strict Off
Option Explicit On

Partial Public Class ds760_172
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_172Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property GC6ReddMin() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC6ReddMinColumn), Me.dt760_172.GC6ReddMinColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC6ReddMinColumn), value, Me.dt760_172.GC6ReddMinColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        '''Tornare un dato Long associato all'istanza Row della tabella 760_172
        '''chiamata dal compo: GC6ReddMin
        ''' </summary>	
        Public ReadOnly Property GC6ReddMin(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC6ReddMinColumn), Me.dt760_172.GC6ReddMinColumn.ColumnName, bolNegative)
            End Get
        End Property
       
        Public Property GC6Redd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC6ReddColumn), Me.dt760_172.GC6ReddColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC6ReddColumn), value, Me.dt760_172.GC6ReddColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        '''Tornare un dato Long associato all'istanza Row della tabella 760_172
        '''chiamata dal compo: GC6Redd
        ''' </summary>	
        Public ReadOnly Property GC6Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC6ReddColumn), Me.dt760_172.GC6ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
       
        Public Property GC6StartUp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC6StartUpColumn), Me.dt760_172.GC6StartUpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC6StartUpColumn), value, Me.dt760_172.GC6StartUpColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        '''Tornare un dato Long associato all'istanza Row della tabella 760_172
        '''chiamata dal compo: GC6StartUp
        ''' </summary>	
        Public ReadOnly Property GC6StartUp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC6StartUpColumn), Me.dt760_172.GC6StartUpColumn.ColumnName, bolNegative)
            End Get
        End Property
       
        Public Property GC6ACE() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC6ACEColumn), Me.dt760_172.GC6ACEColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC6ACEColumn), value, Me.dt760_172.GC6ACEColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        '''Tornare un dato Long associato all'istanza Row della tabella 760_172
        '''chiamata dal compo: GC6ACE
        ''' </summary>	
        Public ReadOnly Property GC6ACE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC6ACEColumn), Me.dt760_172.GC6ACEColumn.ColumnName, bolNegative)
            End Get
        End Property
       
        Public Property GC6TerzoSettore() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC6TerzoSettoreColumn), Me.dt760_172.GC6TerzoSettoreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC6TerzoSettoreColumn), value, Me.dt760_172.GC6TerzoSettoreColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        '''Tornare un dato Long associato all'istanza Row della tabella 760_172
        '''chiamata dal compo: GC6TerzoSettore
        ''' </summary>	
        Public ReadOnly Property GC6TerzoSettore(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC6TerzoSettoreColumn), Me.dt760_172.GC6TerzoSettoreColumn.ColumnName, bolNegative)
            End Get
        End Property
       
        Public Property GC6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC6Column), Me.dt760_172.GC6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC6Column), value, Me.dt760_172.GC6Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        '''Tornare un dato Long associato all'istanza Row della tabella 760_172
        '''chiamata dal compo: GC6
        ''' </summary>	
        Public ReadOnly Property GC6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC6Column), Me.dt760_172.GC6Column.ColumnName, bolNegative)
            End Get
        End Property
       
        Public Property RipGC6_Ires() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_172.RipGC6_IresColumn), Me.dt760_172.RipGC6_IresColumn.ColumnName)
            End Get
            Set
                If Not (("0|1".Contains(value.ToString))) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RipGC6_Ires della tabella 760_172", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_172.RipGC6_IresColumn), value, Me.dt760_172.RipGC6_IresColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property GC6_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC6_IresColumn), Me.dt760_172.GC6_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC6_IresColumn), value, Me.dt760_172.GC6_IresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        '''Tornare un dato Long associato all'istanza Row della tabella 760_172
        '''chiamata dal compo: GC6_Ires
        ''' </summary>	
        Public ReadOnly Property GC6_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC6_IresColumn), Me.dt760_172.GC6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
       
        Public Property RipGC6ReddMin_Ires() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_172.RipGC6ReddMin_IresColumn), Me.dt760_172.RipGC6ReddMin_IresColumn.ColumnName)
            End Get
            Set
                If Not (("0|1".Contains(value.ToString))) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RipGC6ReddMin_Ires della tabella 760_172", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_172.RipGC6ReddMin_IresColumn), value, Me.dt760_172.RipGC6ReddMin_IresColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property GC6ReddMin_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC6ReddMin_IresColumn), Me.dt760_172.GC6ReddMin_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC6ReddMin_IresColumn), value, Me.dt760_172.GC6ReddMin_IresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        '''Tornare un dato Long associato all'istanza Row della tabella 760_172
        '''chiamata dal compo: GC6ReddMin_Ires
        ''' </summary>	
        Public ReadOnly Property GC6ReddMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC6ReddMin_IresColumn), Me.dt760_172.GC6ReddMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
       
        Public Property GC7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC7Column), Me.dt760_172.GC7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC7Column), value, Me.dt760_172.GC7Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        '''Tornare un dato Long associato all'istanza Row della tabella 760_172
        '''chiamata dal compo: GC7
        ''' </summary>	
        Public ReadOnly Property GC7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC7Column), Me.dt760_172.GC7Column.ColumnName, bolNegative)
            End Get
        End Property
       
        Public Property GC8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC8Column), Me.dt760_172.GC8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC8Column), value, Me.dt760_172.GC8Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        '''Tornare un dato Long associato all'istanza Row della tabella 760_172
        '''chiamata dal compo: GC8
        ''' </summary>	
        Public ReadOnly Property GC8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC8Column), Me.dt760_172.GC8Column.ColumnName, bolNegative)
            End Get
        End Property
       
        Public Property GC10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC10Column), Me.dt760_172.GC10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC10Column), value, Me.dt760_172.GC10Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        '''Tornare un dato Long associato all'istanza Row della tabella 760_172
        '''chiamata dal compo: GC10
        ''' </summary>	
        Public ReadOnly Property GC10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC10Column), Me.dt760_172.GC10Column.ColumnName, bolNegative)
            End Get
        End Property
       
        Public Property GC11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC11Column), Me.dt760_172.GC11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC11Column), value, Me.dt760_172.GC11Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        '''Tornare un dato Long associato all'istanza Row della tabella 760_172
        '''chiamata dal compo: GC11
        ''' </summary>	
        Public ReadOnly Property GC11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC11Column), Me.dt760_172.GC11Column.ColumnName, bolNegative)
            End Get
        End Property
       
        Public Property GC11_RQSezI() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC11_RQSezIColumn), Me.dt760_172.GC11_RQSezIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC11_RQSezIColumn), value, Me.dt760_172.GC11_RQSezIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        '''Tornare un dato Long associato all'istanza Row della tabella 760_172
        '''chiamata dal compo: GC11_RQSezI
        ''' </summary>	
        Public ReadOnly Property GC11_RQSezI(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC11_RQSezIColumn), Me.dt760_172.GC11_RQSezIColumn.ColumnName, bolNegative)
            End Get
        End Property
       
        Public Property GC11_CreIres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC11_CreIresColumn), Me.dt760_172.GC11_CreIresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC11_CreIresColumn), value, Me.dt760_172.GC11_CreIresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        '''Tornare un dato Long associato all'istanza Row della tabella 760_172
        '''chiamata dal compo: GC11_CreIres
        ''' </summary>	
        Public ReadOnly Property GC11_CreIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC11_CreIresColumn), Me.dt760_172.GC11_CreIresColumn.ColumnName, bolNegative)
            End Get
        End Property
       
        Public Property GC11_EccIres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC11_EccIresColumn), Me.dt760_172.GC11_EccIresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC11_EccIresColumn), value, Me.dt760_172.GC11_EccIresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        '''Tornare un dato Long associato all'istanza Row della tabella 760_172
        '''chiamata dal compo: GC11_EccIres
        ''' </summary>	
        Public ReadOnly Property GC11_EccIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC11_EccIresColumn), Me.dt760_172.GC11_EccIresColumn.ColumnName, bolNegative)
            End Get
        End Property
       
        Public Property TotEcc_III() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.TotEcc_IIIColumn), Me.dt760_172.TotEcc_IIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.TotEcc_IIIColumn), value, Me.dt760_172.TotEcc_IIIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        '''Tornare un dato Long associato all'istanza Row della tabella 760_172
        '''chiamata dal compo: TotEcc_III
        ''' </summary>	
        Public ReadOnly Property TotEcc_III(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.TotEcc_IIIColumn), Me.dt760_172.TotEcc_IIIColumn.ColumnName, bolNegative)
            End Get
        End Property
       
        Public Property NumMod_III() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_172.NumMod_IIIColumn), Me.dt760_172.NumMod_IIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.NumMod_IIIColumn), value, Me.dt760_172.NumMod_IIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property RipGC15() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_172.RipGC15Column), Me.dt760_172.RipGC15Column.ColumnName)
            End Get
            Set
                If Not (("0|1".Contains(value.ToString))) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RipGC15 della tabella 760_172", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_172.RipGC15Column), value, Me.dt760_172.RipGC15Column.ColumnName)
                End If
            End Set
        End Property
        
    End Class
    
End Class
