Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_032
    Inherits DataSetBase
    
    Partial Public Class _760_032Row
        Inherits DataRowBase
        
        Public Property SalIVIE() As Decimal
            Get 
                Return Me.GetFieldDec(Me(Me.dt760_032.SalIVIEColumn), Me.dt760_032.SalIVIEColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.SalIVIEColumn), value, Me.dt760_032.SalIVIEColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SalIVIE(ByVal bolNegative As Boolean) As Decimal
            Get 
               Return Me.GetFieldDec(Me(Me.dt760_032.SalIVIEColumn), Me.dt760_032.SalIVIEColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Ac1IVIE() As Decimal
            Get 
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1IVIEColumn), Me.dt760_032.Ac1IVIEColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Ac1IVIEColumn), value, Me.dt760_032.Ac1IVIEColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac1IVIE(ByVal bolNegative As Boolean) As Decimal
            Get 
               Return Me.GetFieldDec(Me(Me.dt760_032.Ac1IVIEColumn), Me.dt760_032.Ac1IVIEColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Ac2IVAFE() As Decimal
            Get 
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2IVAFEColumn), Me.dt760_032.Ac2IVAFEColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Ac2IVAFEColumn), value, Me.dt760_032.Ac2IVAFEColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac2IVAFE(ByVal bolNegative As Boolean) As Decimal
            Get 
               Return Me.GetFieldDec(Me(Me.dt760_032.Ac2IVAFEColumn), Me.dt760_032.Ac2IVAFEColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Ac2IVIE() As Decimal
            Get 
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2IVIEColumn), Me.dt760_032.Ac2IVIEColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Ac2IVIEColumn), value, Me.dt760_032.Ac2IVIEColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac2IVIE(ByVal bolNegative As Boolean) As Decimal
            Get 
               Return Me.GetFieldDec(Me(Me.dt760_032.Ac2IVIEColumn), Me.dt760_032.Ac2IVIEColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property W2_CalcCredIRES() As Short
            Get 
                Return Me.GetFieldShort(Me(Me.dt760_032.W2_CalcCredIRESColumn), Me.dt760_032.W2_CalcCredIRESColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2|3|4|5|6".Contains(value.ToString) Then
                  MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna W2_CalcCredIRES della tabella 760_032", value.ToString))
                Else
                  Me.SetField(Me(Me.dt760_032.W2_CalcCredIRESColumn), value, Me.dt760_032.W2_CalcCredIRESColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property W_CalcCredIRES() As Short
            Get 
                Return Me.GetFieldShort(Me(Me.dt760_032.W_CalcCredIRESColumn), Me.dt760_032.W_CalcCredIRESColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2|3|4|5|6".Contains(value.ToString) Then
                  MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna W_CalcCredIRES della tabella 760_032", value.ToString))
                Else
                  Me.SetField(Me(Me.dt760_032.W_CalcCredIRESColumn), value, Me.dt760_032.W_CalcCredIRESColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property ImpSosT105_2() As Decimal
            Get 
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosT105_2Column), Me.dt760_032.ImpSosT105_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSosT105_2Column), value, Me.dt760_032.ImpSosT105_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSosT105_2(ByVal bolNegative As Boolean) As Decimal
            Get 
               Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosT105_2Column), Me.dt760_032.ImpSosT105_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotIRataT_2() As Decimal
            Get 
                Return Me.GetFieldDec(Me(Me.dt760_032.TotIRataT_2Column), Me.dt760_032.TotIRataT_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TotIRataT_2Column), value, Me.dt760_032.TotIRataT_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotIRataT_2(ByVal bolNegative As Boolean) As Decimal
            Get 
               Return Me.GetFieldDec(Me(Me.dt760_032.TotIRataT_2Column), Me.dt760_032.TotIRataT_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSosMRataI_2() As Decimal
            Get 
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosMRataI_2Column), Me.dt760_032.ImpSosMRataI_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSosMRataI_2Column), value, Me.dt760_032.ImpSosMRataI_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSosMRataI_2(ByVal bolNegative As Boolean) As Decimal
            Get 
               Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosMRataI_2Column), Me.dt760_032.ImpSosMRataI_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSos20_RT_2_2() As Decimal
            Get 
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_RT_2_2Column), Me.dt760_032.ImpSos20_RT_2_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos20_RT_2_2Column), value, Me.dt760_032.ImpSos20_RT_2_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos20_RT_2_2(ByVal bolNegative As Boolean) As Decimal
            Get 
               Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_RT_2_2Column), Me.dt760_032.ImpSos20_RT_2_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSos20_RT_3_2() As Decimal
            Get 
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_RT_3_2Column), Me.dt760_032.ImpSos20_RT_3_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos20_RT_3_2Column), value, Me.dt760_032.ImpSos20_RT_3_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos20_RT_3_2(ByVal bolNegative As Boolean) As Decimal
            Get 
               Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_RT_3_2Column), Me.dt760_032.ImpSos20_RT_3_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property X46EsoneroGar() As Short
            Get 
                Return Me.GetFieldShort(Me(Me.dt760_032.X46EsoneroGarColumn), Me.dt760_032.X46EsoneroGarColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2".Contains(value.ToString) Then
                  MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna X46EsoneroGar della tabella 760_032", value.ToString))
                Else
                  Me.SetField(Me(Me.dt760_032.X46EsoneroGarColumn), value, Me.dt760_032.X46EsoneroGarColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property X46Firma() As String
            Get 
                Return Me.GetFieldString(Me(Me.dt760_032.X46FirmaColumn), Me.dt760_032.X46FirmaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.X46FirmaColumn), value, Me.dt760_032.X46FirmaColumn.ColumnName)
            End Set
        End Property
        Public Property X46Interpello() As String
            Get 
                Return Me.GetFieldString(Me(Me.dt760_032.X46InterpelloColumn), Me.dt760_032.X46InterpelloColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.X46InterpelloColumn), value, Me.dt760_032.X46InterpelloColumn.ColumnName)
            End Set
        End Property
        Public Property X46_A() As String
            Get 
                Return Me.GetFieldString(Me(Me.dt760_032.X46_AColumn), Me.dt760_032.X46_AColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.X46_AColumn), value, Me.dt760_032.X46_AColumn.ColumnName)
            End Set
        End Property
        Public Property X46_B() As String
            Get 
                Return Me.GetFieldString(Me(Me.dt760_032.X46_BColumn), Me.dt760_032.X46_BColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.X46_BColumn), value, Me.dt760_032.X46_BColumn.ColumnName)
            End Set
        End Property
        Public Property X46_C() As String
            Get 
                Return Me.GetFieldString(Me(Me.dt760_032.X46_CColumn), Me.dt760_032.X46_CColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.X46_CColumn), value, Me.dt760_032.X46_CColumn.ColumnName)
            End Set
        End Property
        Public Property X46Firma_2() As String
            Get 
                Return Me.GetFieldString(Me(Me.dt760_032.X46Firma_2Column), Me.dt760_032.X46Firma_2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.X46Firma_2Column), value, Me.dt760_032.X46Firma_2Column.ColumnName)
            End Set
        End Property
        Public Property NumModSezIV() As Short
            Get 
                Return Me.GetFieldShort(Me(Me.dt760_032.NumModSezIVColumn), Me.dt760_032.NumModSezIVColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.NumModSezIVColumn), value, Me.dt760_032.NumModSezIVColumn.ColumnName)
            End Set
        End Property
        Public Property TotSez_IV() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_032.TotSez_IVColumn), Me.dt760_032.TotSez_IVColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TotSez_IVColumn), value, Me.dt760_032.TotSez_IVColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotSez_IV(ByVal bolNegative As Boolean) As Long
            Get 
               Return Me.GetFieldlong(Me(Me.dt760_032.TotSez_IVColumn), Me.dt760_032.TotSez_IVColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSos20_Q92_4() As Decimal
            Get 
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q92_4Column), Me.dt760_032.ImpSos20_Q92_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos20_Q92_4Column), value, Me.dt760_032.ImpSos20_Q92_4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos20_Q92_4(ByVal bolNegative As Boolean) As Decimal
            Get 
               Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q92_4Column), Me.dt760_032.ImpSos20_Q92_4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSos20_Q93_4() As Decimal
            Get 
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q93_4Column), Me.dt760_032.ImpSos20_Q93_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos20_Q93_4Column), value, Me.dt760_032.ImpSos20_Q93_4Column.ColumnName)
            End Set
        End Property
    End Class
    
End Class
