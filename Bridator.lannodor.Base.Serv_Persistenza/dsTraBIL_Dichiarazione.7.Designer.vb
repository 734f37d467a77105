Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_001Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property CodComAmmiCon4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComAmmiCon4Column), Me.dtBIL_001.CodComAmmiCon4Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.CodComAmmiCon4Column), value, Me.dtBIL_001.CodComAmmiCon4Column.ColumnName)
            End Set
        End Property
        
        Public Property ComAmmiCon4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComAmmiCon4Column), Me.dtBIL_001.ComAmmiCon4Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.ComAmmiCon4Column), value, Me.dtBIL_001.ComAmmiCon4Column.ColumnName)
            End Set
        End Property
        
        Public Property DatNasAmmiCon5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasAmmiCon5Column), Me.dtBIL_001.DatNasAmmiCon5Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.DatNasAmmiCon5Column), value, Me.dtBIL_001.DatNasAmmiCon5Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComAmmiCon5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComAmmiCon5Column), Me.dtBIL_001.CodComAmmiCon5Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.CodComAmmiCon5Column), value, Me.dtBIL_001.CodComAmmiCon5Column.ColumnName)
            End Set
        End Property
        
        Public Property ComAmmiCon5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComAmmiCon5Column), Me.dtBIL_001.ComAmmiCon5Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.ComAmmiCon5Column), value, Me.dtBIL_001.ComAmmiCon5Column.ColumnName)
            End Set
        End Property
        
        Public Property DatNasPresDir() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasPresDirColumn), Me.dtBIL_001.DatNasPresDirColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.DatNasPresDirColumn), value, Me.dtBIL_001.DatNasPresDirColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodComPresDir() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComPresDirColumn), Me.dtBIL_001.CodComPresDirColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.CodComPresDirColumn), value, Me.dtBIL_001.CodComPresDirColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComPresDir() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComPresDirColumn), Me.dtBIL_001.ComPresDirColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.ComPresDirColumn), value, Me.dtBIL_001.ComPresDirColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatNasPresDual() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasPresDualColumn), Me.dtBIL_001.DatNasPresDualColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.DatNasPresDualColumn), value, Me.dtBIL_001.DatNasPresDualColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodComPresDual() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComPresDualColumn), Me.dtBIL_001.CodComPresDualColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.CodComPresDualColumn), value, Me.dtBIL_001.CodComPresDualColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComPresDual() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComPresDualColumn), Me.dtBIL_001.ComPresDualColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.ComPresDualColumn), value, Me.dtBIL_001.ComPresDualColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProfCodComFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ProfCodComFisColumn), Me.dtBIL_001.ProfCodComFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.ProfCodComFisColumn), value, Me.dtBIL_001.ProfCodComFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProfComFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ProfComFisColumn), Me.dtBIL_001.ProfComFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.ProfComFisColumn), value, Me.dtBIL_001.ProfComFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProfProFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ProfProFisColumn), Me.dtBIL_001.ProfProFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.ProfProFisColumn), value, Me.dtBIL_001.ProfProFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProfIndFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ProfIndFisColumn), Me.dtBIL_001.ProfIndFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.ProfIndFisColumn), value, Me.dtBIL_001.ProfIndFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProfCapFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ProfCapFisColumn), Me.dtBIL_001.ProfCapFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.ProfCapFisColumn), value, Me.dtBIL_001.ProfCapFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProfPreTel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ProfPreTelColumn), Me.dtBIL_001.ProfPreTelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.ProfPreTelColumn), value, Me.dtBIL_001.ProfPreTelColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProfNumTel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ProfNumTelColumn), Me.dtBIL_001.ProfNumTelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.ProfNumTelColumn), value, Me.dtBIL_001.ProfNumTelColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProfEMail() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ProfEMailColumn), Me.dtBIL_001.ProfEMailColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.ProfEMailColumn), value, Me.dtBIL_001.ProfEMailColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtBIL_001.Sys_IdentityColumn), Me.dtBIL_001.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dtBIL_001.Sys_IdentityColumn), value, Me.dtBIL_001.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Telefono() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.TelefonoColumn), Me.dtBIL_001.TelefonoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.TelefonoColumn), value, Me.dtBIL_001.TelefonoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProfTelefono() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ProfTelefonoColumn), Me.dtBIL_001.ProfTelefonoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.ProfTelefonoColumn), value, Me.dtBIL_001.ProfTelefonoColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodFisAmm() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodFisAmmColumn), Me.dtBIL_001.CodFisAmmColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.CodFisAmmColumn), value, Me.dtBIL_001.CodFisAmmColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodComResAmm() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComResAmmColumn), Me.dtBIL_001.CodComResAmmColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.CodComResAmmColumn), value, Me.dtBIL_001.CodComResAmmColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComResAmm() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComResAmmColumn), Me.dtBIL_001.ComResAmmColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.ComResAmmColumn), value, Me.dtBIL_001.ComResAmmColumn.ColumnName)
            End Set
        End Property
        
        Public Property PrResAmm() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.PrResAmmColumn), Me.dtBIL_001.PrResAmmColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.PrResAmmColumn), value, Me.dtBIL_001.PrResAmmColumn.ColumnName)
            End Set
        End Property
        
        Public Property CapResAmm() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CapResAmmColumn), Me.dtBIL_001.CapResAmmColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_001.CapResAmmColumn), value, Me.dtBIL_001.CapResAmmColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
