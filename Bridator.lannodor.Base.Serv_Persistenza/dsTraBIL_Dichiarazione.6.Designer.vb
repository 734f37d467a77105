Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_001Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property ComColleLiqui3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComColleLiqui3Column), dtBIL_001.ComColleLiqui3Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.ComColleLiqui3Column), value, dtBIL_001.ComColleLiqui3Column.ColumnName)
            End Set
        End Property

        Public Property DatNasColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasColleLiqui4Column), dtBIL_001.DatNasColleLiqui4Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.DatNasColleLiqui4Column), value, dtBIL_001.DatNasColleLiqui4Column.ColumnName)
            End Set
        End Property

        Public Property CodComColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComColleLiqui4Column), dtBIL_001.CodComColleLiqui4Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.CodComColleLiqui4Column), value, dtBIL_001.CodComColleLiqui4Column.ColumnName)
            End Set
        End Property

        Public Property ComColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComColleLiqui4Column), dtBIL_001.ComColleLiqui4Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.ComColleLiqui4Column), value, dtBIL_001.ComColleLiqui4Column.ColumnName)
            End Set
        End Property

        Public Property DatNasColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasColleLiqui5Column), dtBIL_001.DatNasColleLiqui5Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.DatNasColleLiqui5Column), value, dtBIL_001.DatNasColleLiqui5Column.ColumnName)
            End Set
        End Property

        Public Property CodComColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComColleLiqui5Column), dtBIL_001.CodComColleLiqui5Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.CodComColleLiqui5Column), value, dtBIL_001.CodComColleLiqui5Column.ColumnName)
            End Set
        End Property

        Public Property ComColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComColleLiqui5Column), dtBIL_001.ComColleLiqui5Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.ComColleLiqui5Column), value, dtBIL_001.ComColleLiqui5Column.ColumnName)
            End Set
        End Property

        Public Property DatNasPre() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasPreColumn), dtBIL_001.DatNasPreColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.DatNasPreColumn), value, dtBIL_001.DatNasPreColumn.ColumnName)
            End Set
        End Property

        Public Property CodComPres() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComPresColumn), dtBIL_001.CodComPresColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.CodComPresColumn), value, dtBIL_001.CodComPresColumn.ColumnName)
            End Set
        End Property

        Public Property ComPres() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComPresColumn), dtBIL_001.ComPresColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.ComPresColumn), value, dtBIL_001.ComPresColumn.ColumnName)
            End Set
        End Property

        Public Property DatNasAmmDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasAmmDelColumn), dtBIL_001.DatNasAmmDelColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.DatNasAmmDelColumn), value, dtBIL_001.DatNasAmmDelColumn.ColumnName)
            End Set
        End Property

        Public Property CodComAmmDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComAmmDelColumn), dtBIL_001.CodComAmmDelColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.CodComAmmDelColumn), value, dtBIL_001.CodComAmmDelColumn.ColumnName)
            End Set
        End Property

        Public Property ComAmmDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComAmmDelColumn), dtBIL_001.ComAmmDelColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.ComAmmDelColumn), value, dtBIL_001.ComAmmDelColumn.ColumnName)
            End Set
        End Property

        Public Property DatNasAmmiDis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasAmmiDisColumn), dtBIL_001.DatNasAmmiDisColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.DatNasAmmiDisColumn), value, dtBIL_001.DatNasAmmiDisColumn.ColumnName)
            End Set
        End Property

        Public Property CodComAmmiDis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComAmmiDisColumn), dtBIL_001.CodComAmmiDisColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.CodComAmmiDisColumn), value, dtBIL_001.CodComAmmiDisColumn.ColumnName)
            End Set
        End Property

        Public Property ComAmmiDis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComAmmiDisColumn), dtBIL_001.ComAmmiDisColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.ComAmmiDisColumn), value, dtBIL_001.ComAmmiDisColumn.ColumnName)
            End Set
        End Property

        Public Property DatNasAmmiCon1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasAmmiCon1Column), dtBIL_001.DatNasAmmiCon1Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.DatNasAmmiCon1Column), value, dtBIL_001.DatNasAmmiCon1Column.ColumnName)
            End Set
        End Property

        Public Property CodComAmmiCon1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComAmmiCon1Column), dtBIL_001.CodComAmmiCon1Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.CodComAmmiCon1Column), value, dtBIL_001.CodComAmmiCon1Column.ColumnName)
            End Set
        End Property

        Public Property ComAmmiCon1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComAmmiCon1Column), dtBIL_001.ComAmmiCon1Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.ComAmmiCon1Column), value, dtBIL_001.ComAmmiCon1Column.ColumnName)
            End Set
        End Property

        Public Property DatNasAmmiCon2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasAmmiCon2Column), dtBIL_001.DatNasAmmiCon2Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.DatNasAmmiCon2Column), value, dtBIL_001.DatNasAmmiCon2Column.ColumnName)
            End Set
        End Property

        Public Property CodComAmmiCon2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComAmmiCon2Column), dtBIL_001.CodComAmmiCon2Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.CodComAmmiCon2Column), value, dtBIL_001.CodComAmmiCon2Column.ColumnName)
            End Set
        End Property

        Public Property ComAmmiCon2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComAmmiCon2Column), dtBIL_001.ComAmmiCon2Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.ComAmmiCon2Column), value, dtBIL_001.ComAmmiCon2Column.ColumnName)
            End Set
        End Property

        Public Property DatNasAmmiCon3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasAmmiCon3Column), dtBIL_001.DatNasAmmiCon3Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.DatNasAmmiCon3Column), value, dtBIL_001.DatNasAmmiCon3Column.ColumnName)
            End Set
        End Property

        Public Property CodComAmmiCon3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComAmmiCon3Column), dtBIL_001.CodComAmmiCon3Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.CodComAmmiCon3Column), value, dtBIL_001.CodComAmmiCon3Column.ColumnName)
            End Set
        End Property

        Public Property ComAmmiCon3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComAmmiCon3Column), dtBIL_001.ComAmmiCon3Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.ComAmmiCon3Column), value, dtBIL_001.ComAmmiCon3Column.ColumnName)
            End Set
        End Property

        Public Property DatNasAmmiCon4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasAmmiCon4Column), dtBIL_001.DatNasAmmiCon4Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_001.DatNasAmmiCon4Column), value, dtBIL_001.DatNasAmmiCon4Column.ColumnName)
            End Set
        End Property

    End Class

End Class
