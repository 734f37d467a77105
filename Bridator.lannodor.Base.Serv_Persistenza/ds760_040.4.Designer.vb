Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_040
    Inherits DataSetBase
    
    Partial Public Class _760_040Row
        Inherits DataRowBase
        
        Public Property CostiLavAssPrecBis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CostiLavAssPrecBisColumn), Me.dt760_040.CostiLavAssPrecBisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.CostiLavAssPrecBisColumn), value, Me.dt760_040.CostiLavAssPrecBisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CostiLavAssPrecBis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CostiLavAssPrecBisColumn), Me.dt760_040.CostiLavAssPrecBisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CostiLavAssCorrBis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CostiLavAssCorrBisColumn), Me.dt760_040.CostiLavAssCorrBisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.CostiLavAssCorrBisColumn), value, Me.dt760_040.CostiLavAssCorrBisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CostiLavAssCorrBis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CostiLavAssCorrBisColumn), Me.dt760_040.CostiLavAssCorrBisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property OneriFinPrecBis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.OneriFinPrecBisColumn), Me.dt760_040.OneriFinPrecBisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.OneriFinPrecBisColumn), value, Me.dt760_040.OneriFinPrecBisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property OneriFinPrecBis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.OneriFinPrecBisColumn), Me.dt760_040.OneriFinPrecBisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property OneriFinPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.OneriFinPrecColumn), Me.dt760_040.OneriFinPrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.OneriFinPrecColumn), value, Me.dt760_040.OneriFinPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property OneriFinPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.OneriFinPrecColumn), Me.dt760_040.OneriFinPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property QuoCostEsPrec() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_040.QuoCostEsPrecColumn), Me.dt760_040.QuoCostEsPrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.QuoCostEsPrecColumn), value, Me.dt760_040.QuoCostEsPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property QuoCostEsPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_040.QuoCostEsPrecColumn), Me.dt760_040.QuoCostEsPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property QuoCostEsCorr() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_040.QuoCostEsCorrColumn), Me.dt760_040.QuoCostEsCorrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.QuoCostEsCorrColumn), value, Me.dt760_040.QuoCostEsCorrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property QuoCostEsCorr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_040.QuoCostEsCorrColumn), Me.dt760_040.QuoCostEsCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IRAPDovCorr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IRAPDovCorrColumn), Me.dt760_040.IRAPDovCorrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.IRAPDovCorrColumn), value, Me.dt760_040.IRAPDovCorrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IRAPDovCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IRAPDovCorrColumn), Me.dt760_040.IRAPDovCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AccVerLordo_Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.AccVerLordo_FlagColumn), Me.dt760_040.AccVerLordo_FlagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.AccVerLordo_FlagColumn), value, Me.dt760_040.AccVerLordo_FlagColumn.ColumnName)
            End Set
        End Property
        
        Public Property AccVerLordo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.AccVerLordoColumn), Me.dt760_040.AccVerLordoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.AccVerLordoColumn), value, Me.dt760_040.AccVerLordoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AccVerLordo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.AccVerLordoColumn), Me.dt760_040.AccVerLordoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DovutoIrapIRPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DovutoIrapIRPrecColumn), Me.dt760_040.DovutoIrapIRPrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.DovutoIrapIRPrecColumn), value, Me.dt760_040.DovutoIrapIRPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DovutoIrapIRPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DovutoIrapIRPrecColumn), Me.dt760_040.DovutoIrapIRPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SaldoIrapPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.SaldoIrapPrecColumn), Me.dt760_040.SaldoIrapPrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.SaldoIrapPrecColumn), value, Me.dt760_040.SaldoIrapPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SaldoIrapPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.SaldoIrapPrecColumn), Me.dt760_040.SaldoIrapPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SalIRAPRavv() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.SalIRAPRavvColumn), Me.dt760_040.SalIRAPRavvColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.SalIRAPRavvColumn), value, Me.dt760_040.SalIRAPRavvColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SalIRAPRavv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.SalIRAPRavvColumn), Me.dt760_040.SalIRAPRavvColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AccVerRavv() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.AccVerRavvColumn), Me.dt760_040.AccVerRavvColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.AccVerRavvColumn), value, Me.dt760_040.AccVerRavvColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AccVerRavv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.AccVerRavvColumn), Me.dt760_040.AccVerRavvColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property OpzDedIRAP() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.OpzDedIRAPColumn), Me.dt760_040.OpzDedIRAPColumn.ColumnName)
            End Get
            Set
                If Not ("0|1|2").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna OpzDedIRAP della tabella 760_040", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_040.OpzDedIRAPColumn), value, Me.dt760_040.OpzDedIRAPColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property DedCod12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedCod12Column), Me.dt760_040.DedCod12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.DedCod12Column), value, Me.dt760_040.DedCod12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedCod12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedCod12Column), Me.dt760_040.DedCod12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedCod33() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedCod33Column), Me.dt760_040.DedCod33Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.DedCod33Column), value, Me.dt760_040.DedCod33Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedCod33(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedCod33Column), Me.dt760_040.DedCod33Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RipContrAssi() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.RipContrAssiColumn), Me.dt760_040.RipContrAssiColumn.ColumnName)
            End Get
            Set
                If Not ("0|1|2").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RipContrAssi della tabella 760_040", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_040.RipContrAssiColumn), value, Me.dt760_040.RipContrAssiColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property IS1c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IS1c2Column), Me.dt760_040.IS1c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.IS1c2Column), value, Me.dt760_040.IS1c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IS1c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IS1c2Column), Me.dt760_040.IS1c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IS4DiCuiAdd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IS4DiCuiAddColumn), Me.dt760_040.IS4DiCuiAddColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.IS4DiCuiAddColumn), value, Me.dt760_040.IS4DiCuiAddColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IS4DiCuiAdd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IS4DiCuiAddColumn), Me.dt760_040.IS4DiCuiAddColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
