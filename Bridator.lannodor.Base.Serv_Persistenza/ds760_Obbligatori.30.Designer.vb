Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_029Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ForzaDati() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_029.ForzaDatiColumn), dt760_029.ForzaDatiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.ForzaDatiColumn), value, dt760_029.ForzaDatiColumn.ColumnName)
            End Set
        End Property
        
        Public Property Provenienza() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_029.ProvenienzaColumn), dt760_029.ProvenienzaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.ProvenienzaColumn), value, dt760_029.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        
        Public Property ForzaQuadroSocNoOp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_029.ForzaQuadroSocNoOpColumn), dt760_029.ForzaQuadroSocNoOpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.ForzaQuadroSocNoOpColumn), value, dt760_029.ForzaQuadroSocNoOpColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_StartUp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_029.S_StartUpColumn), dt760_029.S_StartUpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.S_StartUpColumn), value, dt760_029.S_StartUpColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_Impegno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_029.S_ImpegnoColumn), dt760_029.S_ImpegnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.S_ImpegnoColumn), value, dt760_029.S_ImpegnoColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_SogNoObb() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_029.S_SogNoObbColumn), dt760_029.S_SogNoObbColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.S_SogNoObbColumn), value, dt760_029.S_SogNoObbColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CausaEscl() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_029.S_CausaEsclColumn), dt760_029.S_CausaEsclColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S_CausaEscl della tabella 760_029", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_029.S_CausaEsclColumn), value, dt760_029.S_CausaEsclColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property S_CausaDisap() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_029.S_CausaDisapColumn), dt760_029.S_CausaDisapColumn.ColumnName)
            End Get
            Set
                If Not "0|2|3|4|5|6|7|8|9|99".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S_CausaDisap della tabella 760_029", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_029.S_CausaDisapColumn), value, dt760_029.S_CausaDisapColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property S_SocNonOp() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_029.S_SocNonOpColumn), dt760_029.S_SocNonOpColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2|3".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S_SocNonOp della tabella 760_029", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_029.S_SocNonOpColumn), value, dt760_029.S_SocNonOpColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property S_Irap() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_029.S_IrapColumn), dt760_029.S_IrapColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2|3".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S_Irap della tabella 760_029", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_029.S_IrapColumn), value, dt760_029.S_IrapColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property S_IVA() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_029.S_IVAColumn), dt760_029.S_IVAColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2|3".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S_IVA della tabella 760_029", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_029.S_IVAColumn), value, dt760_029.S_IVAColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property S_CasiPar() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_029.S_CasiParColumn), dt760_029.S_CasiParColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S_CasiPar della tabella 760_029", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_029.S_CasiParColumn), value, dt760_029.S_CasiParColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property A2020_GG() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_029.A2020_GGColumn), dt760_029.A2020_GGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.A2020_GGColumn), value, dt760_029.A2020_GGColumn.ColumnName)
            End Set
        End Property
        
        Public Property A2020_Beni() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_BeniColumn), dt760_029.A2020_BeniColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.A2020_BeniColumn), value, dt760_029.A2020_BeniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A2020_Beni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_BeniColumn), dt760_029.A2020_BeniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A2020_ImmA10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_ImmA10Column), dt760_029.A2020_ImmA10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.A2020_ImmA10Column), value, dt760_029.A2020_ImmA10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A2020_ImmA10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_ImmA10Column), dt760_029.A2020_ImmA10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A2020_ImmAb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_ImmAbColumn), dt760_029.A2020_ImmAbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.A2020_ImmAbColumn), value, dt760_029.A2020_ImmAbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A2020_ImmAb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_ImmAbColumn), dt760_029.A2020_ImmAbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A2020_Imm() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_ImmColumn), dt760_029.A2020_ImmColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.A2020_ImmColumn), value, dt760_029.A2020_ImmColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A2020_Imm(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_ImmColumn), dt760_029.A2020_ImmColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A2020_Altre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_AltreColumn), dt760_029.A2020_AltreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.A2020_AltreColumn), value, dt760_029.A2020_AltreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A2020_Altre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_AltreColumn), dt760_029.A2020_AltreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A2020_Ricavi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_RicaviColumn), dt760_029.A2020_RicaviColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.A2020_RicaviColumn), value, dt760_029.A2020_RicaviColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A2020_Ricavi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_RicaviColumn), dt760_029.A2020_RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A2020_IncRim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_IncRimColumn), dt760_029.A2020_IncRimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.A2020_IncRimColumn), value, dt760_029.A2020_IncRimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A2020_IncRim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_IncRimColumn), dt760_029.A2020_IncRimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A2020_Prov() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_ProvColumn), dt760_029.A2020_ProvColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.A2020_ProvColumn), value, dt760_029.A2020_ProvColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A2020_Prov(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_ProvColumn), dt760_029.A2020_ProvColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A2020_Comuni() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.A2020_ComuniColumn), dt760_029.A2020_ComuniColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.A2020_ComuniColumn), value, dt760_029.A2020_ComuniColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
