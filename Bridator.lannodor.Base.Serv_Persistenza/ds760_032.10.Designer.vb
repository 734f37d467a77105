Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System

Partial Public Class ds760_032
    Inherits DataSetBase
    
    Partial Public Class _760_032Row
        Inherits DataRowBase
        
        Public ReadOnly Property ImpSosQ49IAcc(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ49IAccColumn), Me.dt760_032.ImpSosQ49IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ52() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ52Column), Me.dt760_032.ImpSosQ52Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ52Column), value, Me.dt760_032.ImpSosQ52Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ52(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ52Column), Me.dt760_032.ImpSosQ52Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ53() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ53Column), Me.dt760_032.ImpSosQ53Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ53Column), value, Me.dt760_032.ImpSosQ53Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ53(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ53Column), Me.dt760_032.ImpSosQ53Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ58IRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ58IRataColumn), Me.dt760_032.ImpSosQ58IRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ58IRataColumn), value, Me.dt760_032.ImpSosQ58IRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ58IRata(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ58IRataColumn), Me.dt760_032.ImpSosQ58IRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ60IRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ60IRataColumn), Me.dt760_032.ImpSosQ60IRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ60IRataColumn), value, Me.dt760_032.ImpSosQ60IRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ60IRata(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ60IRataColumn), Me.dt760_032.ImpSosQ60IRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ69Cod1() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ69Cod1Column), Me.dt760_032.ImpSosQ69Cod1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ69Cod1Column), value, Me.dt760_032.ImpSosQ69Cod1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ69Cod1(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ69Cod1Column), Me.dt760_032.ImpSosQ69Cod1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ62Saldo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ62SaldoColumn), Me.dt760_032.ImpSosQ62SaldoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ62SaldoColumn), value, Me.dt760_032.ImpSosQ62SaldoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ62Saldo(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ62SaldoColumn), Me.dt760_032.ImpSosQ62SaldoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ43Saldo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ43SaldoColumn), Me.dt760_032.ImpSosQ43SaldoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ43SaldoColumn), value, Me.dt760_032.ImpSosQ43SaldoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ43Saldo(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ43SaldoColumn), Me.dt760_032.ImpSosQ43SaldoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosNoleggio() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosNoleggioColumn), Me.dt760_032.ImpSosNoleggioColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosNoleggioColumn), value, Me.dt760_032.ImpSosNoleggioColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosNoleggio(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosNoleggioColumn), Me.dt760_032.ImpSosNoleggioColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RiconosciQ92IRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.RiconosciQ92IRataColumn), Me.dt760_032.RiconosciQ92IRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_032.RiconosciQ92IRataColumn), value, Me.dt760_032.RiconosciQ92IRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RiconosciQ92IRata(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.RiconosciQ92IRataColumn), Me.dt760_032.RiconosciQ92IRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AffrancaQ93IRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.AffrancaQ93IRataColumn), Me.dt760_032.AffrancaQ93IRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_032.AffrancaQ93IRataColumn), value, Me.dt760_032.AffrancaQ93IRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AffrancaQ93IRata(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.AffrancaQ93IRataColumn), Me.dt760_032.AffrancaQ93IRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ96() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ96Column), Me.dt760_032.ImpSosQ96Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ96Column), value, Me.dt760_032.ImpSosQ96Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ96(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ96Column), Me.dt760_032.ImpSosQ96Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ97() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ97Column), Me.dt760_032.ImpSosQ97Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ97Column), value, Me.dt760_032.ImpSosQ97Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ97(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ97Column), Me.dt760_032.ImpSosQ97Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ101c1() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ101c1Column), Me.dt760_032.ImpSosQ101c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ101c1Column), value, Me.dt760_032.ImpSosQ101c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ101c1(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ101c1Column), Me.dt760_032.ImpSosQ101c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ101c2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ101c2Column), Me.dt760_032.ImpSosQ101c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ101c2Column), value, Me.dt760_032.ImpSosQ101c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ101c2(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ101c2Column), Me.dt760_032.ImpSosQ101c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ105() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ105Column), Me.dt760_032.ImpSosQ105Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ105Column), value, Me.dt760_032.ImpSosQ105Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ105(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ105Column), Me.dt760_032.ImpSosQ105Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ106() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ106Column), Me.dt760_032.ImpSosQ106Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ106Column), value, Me.dt760_032.ImpSosQ106Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ106(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ106Column), Me.dt760_032.ImpSosQ106Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosT10() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosT10Column), Me.dt760_032.ImpSosT10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosT10Column), value, Me.dt760_032.ImpSosT10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosT10(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosT10Column), Me.dt760_032.ImpSosT10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ62IAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ62IAccColumn), Me.dt760_032.ImpSosQ62IAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ62IAccColumn), value, Me.dt760_032.ImpSosQ62IAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ62IAcc(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ62IAccColumn), Me.dt760_032.ImpSosQ62IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
