Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data

Partial Public Class ds760_178
    Inherits DataSetBase
    
    Partial Public Class _760_178Row
        Inherits DataRowBase
        
        Public Property S153CodCom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S153CodComColumn), Me.dt760_178.S153CodComColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S153CodComColumn), value, Me.dt760_178.S153CodComColumn.ColumnName)
            End Set
        End Property
        
        Public Property S153TU() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S153TUColumn), Me.dt760_178.S153TUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S153TUColumn), value, Me.dt760_178.S153TUColumn.ColumnName)
            End Set
        End Property
        
        Public Property S153SezUrb() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S153SezUrbColumn), Me.dt760_178.S153SezUrbColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S153SezUrbColumn), value, Me.dt760_178.S153SezUrbColumn.ColumnName)
            End Set
        End Property
        
        Public Property S153Foglio() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S153FoglioColumn), Me.dt760_178.S153FoglioColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S153FoglioColumn), value, Me.dt760_178.S153FoglioColumn.ColumnName)
            End Set
        End Property
        
        Public Property S153Part1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S153Part1Column), Me.dt760_178.S153Part1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S153Part1Column), value, Me.dt760_178.S153Part1Column.ColumnName)
            End Set
        End Property
        
        Public Property S153Part2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S153Part2Column), Me.dt760_178.S153Part2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S153Part2Column), value, Me.dt760_178.S153Part2Column.ColumnName)
            End Set
        End Property
        
        Public Property S153Sub() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S153SubColumn), Me.dt760_178.S153SubColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S153SubColumn), value, Me.dt760_178.S153SubColumn.ColumnName)
            End Set
        End Property
        
        Public Property S154OrdImm() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S154OrdImmColumn), Me.dt760_178.S154OrdImmColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S154OrdImmColumn), value, Me.dt760_178.S154OrdImmColumn.ColumnName)
            End Set
        End Property
        
        Public Property S154Condominio() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S154CondominioColumn), Me.dt760_178.S154CondominioColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S154CondominioColumn), value, Me.dt760_178.S154CondominioColumn.ColumnName)
            End Set
        End Property
        
        Public Property S154CodCom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S154CodComColumn), Me.dt760_178.S154CodComColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S154CodComColumn), value, Me.dt760_178.S154CodComColumn.ColumnName)
            End Set
        End Property
        
        Public Property S154TU() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S154TUColumn), Me.dt760_178.S154TUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S154TUColumn), value, Me.dt760_178.S154TUColumn.ColumnName)
            End Set
        End Property
        
        Public Property S154SezUrb() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S154SezUrbColumn), Me.dt760_178.S154SezUrbColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S154SezUrbColumn), value, Me.dt760_178.S154SezUrbColumn.ColumnName)
            End Set
        End Property
        
        Public Property S154Foglio() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S154FoglioColumn), Me.dt760_178.S154FoglioColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S154FoglioColumn), value, Me.dt760_178.S154FoglioColumn.ColumnName)
            End Set
        End Property
        
        Public Property S154Part1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S154Part1Column), Me.dt760_178.S154Part1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S154Part1Column), value, Me.dt760_178.S154Part1Column.ColumnName)
            End Set
        End Property
        
        Public Property S154Part2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S154Part2Column), Me.dt760_178.S154Part2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S154Part2Column), value, Me.dt760_178.S154Part2Column.ColumnName)
            End Set
        End Property
        
        Public Property S154Sub() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S154SubColumn), Me.dt760_178.S154SubColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S154SubColumn), value, Me.dt760_178.S154SubColumn.ColumnName)
            End Set
        End Property
        
        Public Property S155OrdImm() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S155OrdImmColumn), Me.dt760_178.S155OrdImmColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S155OrdImmColumn), value, Me.dt760_178.S155OrdImmColumn.ColumnName)
            End Set
        End Property
        
        Public Property S155Condominio() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S155CondominioColumn), Me.dt760_178.S155CondominioColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S155CondominioColumn), value, Me.dt760_178.S155CondominioColumn.ColumnName)
            End Set
        End Property
        
        Public Property S155Data() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S155DataColumn), Me.dt760_178.S155DataColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S155DataColumn), value, Me.dt760_178.S155DataColumn.ColumnName)
            End Set
        End Property
        
        Public Property S155Serie() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S155SerieColumn), Me.dt760_178.S155SerieColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S155SerieColumn), value, Me.dt760_178.S155SerieColumn.ColumnName)
            End Set
        End Property
        
        Public Property S155Numero() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S155NumeroColumn), Me.dt760_178.S155NumeroColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S155NumeroColumn), value, Me.dt760_178.S155NumeroColumn.ColumnName)
            End Set
        End Property
        
        Public Property S155Sottonumero() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S155SottonumeroColumn), Me.dt760_178.S155SottonumeroColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S155SottonumeroColumn), value, Me.dt760_178.S155SottonumeroColumn.ColumnName)
            End Set
        End Property
        
        Public Property S155CodUff_Acc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S155CodUff_AccColumn), Me.dt760_178.S155CodUff_AccColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S155CodUff_AccColumn), value, Me.dt760_178.S155CodUff_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Property S155Data_Acc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S155Data_AccColumn), Me.dt760_178.S155Data_AccColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S155Data_AccColumn), value, Me.dt760_178.S155Data_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Property S155Numero_Acc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S155Numero_AccColumn), Me.dt760_178.S155Numero_AccColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S155Numero_AccColumn), value, Me.dt760_178.S155Numero_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Property S155ProFis_Acc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S155ProFis_AccColumn), Me.dt760_178.S155ProFis_AccColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S155ProFis_AccColumn), value, Me.dt760_178.S155ProFis_AccColumn.ColumnName)
            End Set
        End Property
        
        Public Property S160CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S160CodFisColumn), Me.dt760_178.S160CodFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S160CodFisColumn), value, Me.dt760_178.S160CodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property S160CodIdent() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S160CodIdentColumn), Me.dt760_178.S160CodIdentColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S160CodIdentColumn), value, Me.dt760_178.S160CodIdentColumn.ColumnName)
            End Set
        End Property
        
        Public Property S160InvDiretto() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S160InvDirettoColumn), Me.dt760_178.S160InvDirettoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S160InvDirettoColumn), value, Me.dt760_178.S160InvDirettoColumn.ColumnName)
            End Set
        End Property
        
        Public Property S160TipoStartUp() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S160TipoStartUpColumn), Me.dt760_178.S160TipoStartUpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S160TipoStartUpColumn), value, Me.dt760_178.S160TipoStartUpColumn.ColumnName)
            End Set
        End Property
        
        Public Property S160Investimento() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S160InvestimentoColumn), Me.dt760_178.S160InvestimentoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S160InvestimentoColumn), value, Me.dt760_178.S160InvestimentoColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
