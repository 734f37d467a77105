Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_301Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property NomeAmmiDis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.NomeAmmiDisColumn), Me.dtBIL_301.NomeAmmiDisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.NomeAmmiDisColumn), value, Me.dtBIL_301.NomeAmmiDisColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodAnaAmmiDis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodAnaAmmiDisColumn), Me.dtBIL_301.CodAnaAmmiDisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodAnaAmmiDisColumn), value, Me.dtBIL_301.CodAnaAmmiDisColumn.ColumnName)
            End Set
        End Property
        
        Public Property CognAmmiCon1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CognAmmiCon1Column), Me.dtBIL_301.CognAmmiCon1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CognAmmiCon1Column), value, Me.dtBIL_301.CognAmmiCon1Column.ColumnName)
            End Set
        End Property
        
        Public Property NomeAmmiCon1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.NomeAmmiCon1Column), Me.dtBIL_301.NomeAmmiCon1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.NomeAmmiCon1Column), value, Me.dtBIL_301.NomeAmmiCon1Column.ColumnName)
            End Set
        End Property
        
        Public Property FirmaDocPDF01() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.FirmaDocPDF01Column), Me.dtBIL_301.FirmaDocPDF01Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.FirmaDocPDF01Column), value, Me.dtBIL_301.FirmaDocPDF01Column.ColumnName)
            End Set
        End Property
        
        Public Property CodAnaAmmiCon1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodAnaAmmiCon1Column), Me.dtBIL_301.CodAnaAmmiCon1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodAnaAmmiCon1Column), value, Me.dtBIL_301.CodAnaAmmiCon1Column.ColumnName)
            End Set
        End Property
        
        Public Property CognAmmiCon2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CognAmmiCon2Column), Me.dtBIL_301.CognAmmiCon2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CognAmmiCon2Column), value, Me.dtBIL_301.CognAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        Public Property NomeAmmiCon2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.NomeAmmiCon2Column), Me.dtBIL_301.NomeAmmiCon2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.NomeAmmiCon2Column), value, Me.dtBIL_301.NomeAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        Public Property FirmaDocPDF02() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.FirmaDocPDF02Column), Me.dtBIL_301.FirmaDocPDF02Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.FirmaDocPDF02Column), value, Me.dtBIL_301.FirmaDocPDF02Column.ColumnName)
            End Set
        End Property
        
        Public Property CodAnaAmmiCon2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodAnaAmmiCon2Column), Me.dtBIL_301.CodAnaAmmiCon2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodAnaAmmiCon2Column), value, Me.dtBIL_301.CodAnaAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        Public Property CognAmmiCon3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CognAmmiCon3Column), Me.dtBIL_301.CognAmmiCon3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CognAmmiCon3Column), value, Me.dtBIL_301.CognAmmiCon3Column.ColumnName)
            End Set
        End Property
        
        Public Property NomeAmmiCon3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.NomeAmmiCon3Column), Me.dtBIL_301.NomeAmmiCon3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.NomeAmmiCon3Column), value, Me.dtBIL_301.NomeAmmiCon3Column.ColumnName)
            End Set
        End Property
        
        Public Property FirmaDocPDF03() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.FirmaDocPDF03Column), Me.dtBIL_301.FirmaDocPDF03Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.FirmaDocPDF03Column), value, Me.dtBIL_301.FirmaDocPDF03Column.ColumnName)
            End Set
        End Property
        
        Public Property CodAnaAmmiCon3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodAnaAmmiCon3Column), Me.dtBIL_301.CodAnaAmmiCon3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodAnaAmmiCon3Column), value, Me.dtBIL_301.CodAnaAmmiCon3Column.ColumnName)
            End Set
        End Property
        
        Public Property CognAmmiCon4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CognAmmiCon4Column), Me.dtBIL_301.CognAmmiCon4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CognAmmiCon4Column), value, Me.dtBIL_301.CognAmmiCon4Column.ColumnName)
            End Set
        End Property
        
        Public Property NomeAmmiCon4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.NomeAmmiCon4Column), Me.dtBIL_301.NomeAmmiCon4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.NomeAmmiCon4Column), value, Me.dtBIL_301.NomeAmmiCon4Column.ColumnName)
            End Set
        End Property
        
        Public Property FirmaDocPDF04() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.FirmaDocPDF04Column), Me.dtBIL_301.FirmaDocPDF04Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.FirmaDocPDF04Column), value, Me.dtBIL_301.FirmaDocPDF04Column.ColumnName)
            End Set
        End Property
        
        Public Property CodAnaAmmiCon4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodAnaAmmiCon4Column), Me.dtBIL_301.CodAnaAmmiCon4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodAnaAmmiCon4Column), value, Me.dtBIL_301.CodAnaAmmiCon4Column.ColumnName)
            End Set
        End Property
        
        Public Property CognAmmiCon5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CognAmmiCon5Column), Me.dtBIL_301.CognAmmiCon5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CognAmmiCon5Column), value, Me.dtBIL_301.CognAmmiCon5Column.ColumnName)
            End Set
        End Property
        
        Public Property NomeAmmiCon5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.NomeAmmiCon5Column), Me.dtBIL_301.NomeAmmiCon5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.NomeAmmiCon5Column), value, Me.dtBIL_301.NomeAmmiCon5Column.ColumnName)
            End Set
        End Property
        
        Public Property FirmaDocPDF05() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.FirmaDocPDF05Column), Me.dtBIL_301.FirmaDocPDF05Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.FirmaDocPDF05Column), value, Me.dtBIL_301.FirmaDocPDF05Column.ColumnName)
            End Set
        End Property
        
        Public Property CodAnaAmmiCon5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodAnaAmmiCon5Column), Me.dtBIL_301.CodAnaAmmiCon5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodAnaAmmiCon5Column), value, Me.dtBIL_301.CodAnaAmmiCon5Column.ColumnName)
            End Set
        End Property
        
        Public Property CognPresDual() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CognPresDualColumn), Me.dtBIL_301.CognPresDualColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CognPresDualColumn), value, Me.dtBIL_301.CognPresDualColumn.ColumnName)
            End Set
        End Property
        
        Public Property NomePresDual() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.NomePresDualColumn), Me.dtBIL_301.NomePresDualColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.NomePresDualColumn), value, Me.dtBIL_301.NomePresDualColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodAnaPresDual() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodAnaPresDualColumn), Me.dtBIL_301.CodAnaPresDualColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodAnaPresDualColumn), value, Me.dtBIL_301.CodAnaPresDualColumn.ColumnName)
            End Set
        End Property
        
        Public Property CognColl() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CognCollColumn), Me.dtBIL_301.CognCollColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CognCollColumn), value, Me.dtBIL_301.CognCollColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
