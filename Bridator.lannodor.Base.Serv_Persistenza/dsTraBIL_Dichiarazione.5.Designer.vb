Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _BIL_001Row
        Inherits DataRowBase
        
        Public Property FirmaPDFLiqui02() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.FirmaPDFLiqui02Column), Me.dtBIL_001.FirmaPDFLiqui02Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.FirmaPDFLiqui02Column), value, Me.dtBIL_001.FirmaPDFLiqui02Column.ColumnName)
            End Set
        End Property
        
        Public Property FirmaPDFLiqui03() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.FirmaPDFLiqui03Column), Me.dtBIL_001.FirmaPDFLiqui03Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.FirmaPDFLiqui03Column), value, Me.dtBIL_001.FirmaPDFLiqui03Column.ColumnName)
            End Set
        End Property
        
        Public Property FirmaPDFLiqui04() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.FirmaPDFLiqui04Column), Me.dtBIL_001.FirmaPDFLiqui04Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.FirmaPDFLiqui04Column), value, Me.dtBIL_001.FirmaPDFLiqui04Column.ColumnName)
            End Set
        End Property
        
        Public Property FirmaPDFLiqui05() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.FirmaPDFLiqui05Column), Me.dtBIL_001.FirmaPDFLiqui05Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.FirmaPDFLiqui05Column), value, Me.dtBIL_001.FirmaPDFLiqui05Column.ColumnName)
            End Set
        End Property
        
        Public Property DichConfVANPag() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DichConfVANPagColumn), Me.dtBIL_001.DichConfVANPagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.DichConfVANPagColumn), value, Me.dtBIL_001.DichConfVANPagColumn.ColumnName)
            End Set
        End Property
        
        Public Property DichConfXXNPag() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DichConfXXNPagColumn), Me.dtBIL_001.DichConfXXNPagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.DichConfXXNPagColumn), value, Me.dtBIL_001.DichConfXXNPagColumn.ColumnName)
            End Set
        End Property
        
        Public Property DichConfAANPag() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DichConfAANPagColumn), Me.dtBIL_001.DichConfAANPagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.DichConfAANPagColumn), value, Me.dtBIL_001.DichConfAANPagColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_Data() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.Var_DataColumn), Me.dtBIL_001.Var_DataColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.Var_DataColumn), value, Me.dtBIL_001.Var_DataColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_Ora() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.Var_OraColumn), Me.dtBIL_001.Var_OraColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.Var_OraColumn), value, Me.dtBIL_001.Var_OraColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_SiglaOp() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.Var_SiglaOpColumn), Me.dtBIL_001.Var_SiglaOpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.Var_SiglaOpColumn), value, Me.dtBIL_001.Var_SiglaOpColumn.ColumnName)
            End Set
        End Property
        
        Public Property ID_Posizione() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_001.ID_PosizioneColumn), Me.dtBIL_001.ID_PosizioneColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.ID_PosizioneColumn), value, Me.dtBIL_001.ID_PosizioneColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ID_Posizione(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_001.ID_PosizioneColumn), Me.dtBIL_001.ID_PosizioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ProfCodAnaInt() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ProfCodAnaIntColumn), Me.dtBIL_001.ProfCodAnaIntColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.ProfCodAnaIntColumn), value, Me.dtBIL_001.ProfCodAnaIntColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatNasAmm() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasAmmColumn), Me.dtBIL_001.DatNasAmmColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.DatNasAmmColumn), value, Me.dtBIL_001.DatNasAmmColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodComAmm() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComAmmColumn), Me.dtBIL_001.CodComAmmColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CodComAmmColumn), value, Me.dtBIL_001.CodComAmmColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComAmm() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComAmmColumn), Me.dtBIL_001.ComAmmColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.ComAmmColumn), value, Me.dtBIL_001.ComAmmColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatNasLiq() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasLiqColumn), Me.dtBIL_001.DatNasLiqColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.DatNasLiqColumn), value, Me.dtBIL_001.DatNasLiqColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodComLiq() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComLiqColumn), Me.dtBIL_001.CodComLiqColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CodComLiqColumn), value, Me.dtBIL_001.CodComLiqColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComLiq() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComLiqColumn), Me.dtBIL_001.ComLiqColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.ComLiqColumn), value, Me.dtBIL_001.ComLiqColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatNasColleLiqui1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasColleLiqui1Column), Me.dtBIL_001.DatNasColleLiqui1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.DatNasColleLiqui1Column), value, Me.dtBIL_001.DatNasColleLiqui1Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComColleLiqui1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComColleLiqui1Column), Me.dtBIL_001.CodComColleLiqui1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CodComColleLiqui1Column), value, Me.dtBIL_001.CodComColleLiqui1Column.ColumnName)
            End Set
        End Property
        
        Public Property ComColleLiqui1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComColleLiqui1Column), Me.dtBIL_001.ComColleLiqui1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.ComColleLiqui1Column), value, Me.dtBIL_001.ComColleLiqui1Column.ColumnName)
            End Set
        End Property
        
        Public Property DatNasColleLiqui2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasColleLiqui2Column), Me.dtBIL_001.DatNasColleLiqui2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.DatNasColleLiqui2Column), value, Me.dtBIL_001.DatNasColleLiqui2Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComColleLiqui2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComColleLiqui2Column), Me.dtBIL_001.CodComColleLiqui2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CodComColleLiqui2Column), value, Me.dtBIL_001.CodComColleLiqui2Column.ColumnName)
            End Set
        End Property
        
        Public Property ComColleLiqui2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComColleLiqui2Column), Me.dtBIL_001.ComColleLiqui2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.ComColleLiqui2Column), value, Me.dtBIL_001.ComColleLiqui2Column.ColumnName)
            End Set
        End Property
        
        Public Property DatNasColleLiqui3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasColleLiqui3Column), Me.dtBIL_001.DatNasColleLiqui3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.DatNasColleLiqui3Column), value, Me.dtBIL_001.DatNasColleLiqui3Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComColleLiqui3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComColleLiqui3Column), Me.dtBIL_001.CodComColleLiqui3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CodComColleLiqui3Column), value, Me.dtBIL_001.CodComColleLiqui3Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
