Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _IVA_011Row
        Inherits DataRowBase
        
        Private dtIVA_011 As _IVA_011DataTable
        
        Public Property ImpresaSociale() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.ImpresaSocialeColumn), Me.dtIVA_011.ImpresaSocialeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_011.ImpresaSocialeColumn), value, Me.dtIVA_011.ImpresaSocialeColumn.ColumnName)
            End Set
        End Property
        
        Public Property Startup() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.StartupColumn), Me.dtIVA_011.StartupColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_011.StartupColumn), value, Me.dtIVA_011.StartupColumn.ColumnName)
            End Set
        End Property
        
        Public Property Scioglimento() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.ScioglimentoColumn), Me.dtIVA_011.ScioglimentoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_011.ScioglimentoColumn), value, Me.dtIVA_011.ScioglimentoColumn.ColumnName)
            End Set
        End Property
        
        Public Property SoggNoObb() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.SoggNoObbColumn), Me.dtIVA_011.SoggNoObbColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_011.SoggNoObbColumn), value, Me.dtIVA_011.SoggNoObbColumn.ColumnName)
            End Set
        End Property
        
        Public Property Situaz() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.SituazColumn), Me.dtIVA_011.SituazColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_011.SituazColumn), value, Me.dtIVA_011.SituazColumn.ColumnName)
            End Set
        End Property
        
        Public Property CausaEscl() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_011.CausaEsclColumn), Me.dtIVA_011.CausaEsclColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_011.CausaEsclColumn), value, Me.dtIVA_011.CausaEsclColumn.ColumnName)
            End Set
        End Property
        
        Public Property DisSocComodo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_011.DisSocComodoColumn), Me.dtIVA_011.DisSocComodoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_011.DisSocComodoColumn), value, Me.dtIVA_011.DisSocComodoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Filler01() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_011.Filler01Column), Me.dtIVA_011.Filler01Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_011.Filler01Column), value, Me.dtIVA_011.Filler01Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler02() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_011.Filler02Column), Me.dtIVA_011.Filler02Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_011.Filler02Column), value, Me.dtIVA_011.Filler02Column.ColumnName)
            End Set
        End Property
        
        Public Property SocNonOp() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_011.SocNonOpColumn), Me.dtIVA_011.SocNonOpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_011.SocNonOpColumn), value, Me.dtIVA_011.SocNonOpColumn.ColumnName)
            End Set
        End Property
        
        Public Property Filler03() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_011.Filler03Column), Me.dtIVA_011.Filler03Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_011.Filler03Column), value, Me.dtIVA_011.Filler03Column.ColumnName)
            End Set
        End Property
        
        Public Property Irap() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_011.IrapColumn), Me.dtIVA_011.IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_011.IrapColumn), value, Me.dtIVA_011.IrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property IVA() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_011.IVAColumn), Me.dtIVA_011.IVAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_011.IVAColumn), value, Me.dtIVA_011.IVAColumn.ColumnName)
            End Set
        End Property
        
        Public Property CasiPart() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_011.CasiPartColumn), Me.dtIVA_011.CasiPartColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_011.CasiPartColumn), value, Me.dtIVA_011.CasiPartColumn.ColumnName)
            End Set
        End Property
        
        Public Property Ac1_GG() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_011.Ac1_GGColumn), Me.dtIVA_011.Ac1_GGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_011.Ac1_GGColumn), value, Me.dtIVA_011.Ac1_GGColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac1_Beni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac1_BeniColumn), Me.dtIVA_011.Ac1_BeniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac1_Beni() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac1_BeniColumn), Me.dtIVA_011.Ac1_BeniColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_011.Ac1_BeniColumn), value, Me.dtIVA_011.Ac1_BeniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac1_ImmA10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac1_ImmA10Column), Me.dtIVA_011.Ac1_ImmA10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac1_ImmA10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac1_ImmA10Column), Me.dtIVA_011.Ac1_ImmA10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_011.Ac1_ImmA10Column), value, Me.dtIVA_011.Ac1_ImmA10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac1_ImmAb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac1_ImmAbColumn), Me.dtIVA_011.Ac1_ImmAbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac1_ImmAb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac1_ImmAbColumn), Me.dtIVA_011.Ac1_ImmAbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_011.Ac1_ImmAbColumn), value, Me.dtIVA_011.Ac1_ImmAbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac1_Imm(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac1_ImmColumn), Me.dtIVA_011.Ac1_ImmColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac1_Imm() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac1_ImmColumn), Me.dtIVA_011.Ac1_ImmColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_011.Ac1_ImmColumn), value, Me.dtIVA_011.Ac1_ImmColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac1_Altre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac1_AltreColumn), Me.dtIVA_011.Ac1_AltreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac1_Altre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac1_AltreColumn), Me.dtIVA_011.Ac1_AltreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_011.Ac1_AltreColumn), value, Me.dtIVA_011.Ac1_AltreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac1_Ricavi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac1_RicaviColumn), Me.dtIVA_011.Ac1_RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac1_Ricavi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac1_RicaviColumn), Me.dtIVA_011.Ac1_RicaviColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_011.Ac1_RicaviColumn), value, Me.dtIVA_011.Ac1_RicaviColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac1_IncRim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac1_IncRimColumn), Me.dtIVA_011.Ac1_IncRimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac1_IncRim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac1_IncRimColumn), Me.dtIVA_011.Ac1_IncRimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_011.Ac1_IncRimColumn), value, Me.dtIVA_011.Ac1_IncRimColumn.ColumnName)
            End Set
        End Property
        
        Public Property Ac1_Prov() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac1_ProvColumn), Me.dtIVA_011.Ac1_ProvColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_011.Ac1_ProvColumn), value, Me.dtIVA_011.Ac1_ProvColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
