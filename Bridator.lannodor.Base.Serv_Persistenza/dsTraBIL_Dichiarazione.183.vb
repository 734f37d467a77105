' Gives typed String and Integer access to the cells of one row type of a typed DataSet, with this
' part of the class holding only property pairs. Each getter looks up its DataColumn through the
' row's dtBIL_301 table, reads the cell with the DataRow indexer, and hands the raw value and the
' column name to a DataRowBase helper. Each setter reads the same cell first, then passes the old
' value, the new value and the column name to SetField. The properties share no state beyond the
' row's own cells, and every access needs dtBIL_301 to be set, or it throws
' NullReferenceException.
Imports Bridator.Framework.Base.Serv_DefBase.DataSetBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_301Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' All string properties below follow one pattern. The getter reads the current cell
        ''' through the DataRow indexer and passes it to GetFieldString with the column name. The
        ''' setter passes the current cell, the new value and the column name to SetField. Each
        ''' property touches only bridator own column.
        ''' </summary>
        Public Property DatNasAmmiCon4() As String
            Get
                ' Me(column) is the DataRow indexer keyed by a DataColumn, so it returns the row's
                ' default version: the proposed value while an edit is open, otherwise the current
                ' one. On a row already deleted it throws DeletedRowInaccessibleException before
                ' GetFieldString runs.
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.DatNasAmmiCon4Column), Me.dtBIL_301.DatNasAmmiCon4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Visual Basic evaluates the arguments left to right, so the old cell is read
                ' before SetField is called. A deleted row therefore fails here on the read, and
                ' SetField is never reached.
                MyBase.SetField(Me(Me.dtBIL_301.DatNasAmmiCon4Column), value, Me.dtBIL_301.DatNasAmmiCon4Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComAmmiCon4() As String
            Get
                ' The column is fetched from dtBIL_301 on every access, not cached, so the getter
                ' always follows whichever table instance the row holds at that moment.
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.CodComAmmiCon4Column), Me.dtBIL_301.CodComAmmiCon4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_301.CodComAmmiCon4Column), value, Me.dtBIL_301.CodComAmmiCon4Column.ColumnName)
            End Set
        End Property
        
        Public Property ComAmmiCon4() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.ComAmmiCon4Column), Me.dtBIL_301.ComAmmiCon4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_301.ComAmmiCon4Column), value, Me.dtBIL_301.ComAmmiCon4Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The three properties with suffix Con5 mirror the three with suffix Con4 but map to
        ''' separate columns. Nothing in this class copies values between the two groups, so each
        ''' one must be assigned on its own.
        ''' </summary>
        Public Property DatNasAmmiCon5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.DatNasAmmiCon5Column), Me.dtBIL_301.DatNasAmmiCon5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_301.DatNasAmmiCon5Column), value, Me.dtBIL_301.DatNasAmmiCon5Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComAmmiCon5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.CodComAmmiCon5Column), Me.dtBIL_301.CodComAmmiCon5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_301.CodComAmmiCon5Column), value, Me.dtBIL_301.CodComAmmiCon5Column.ColumnName)
            End Set
        End Property
        
        Public Property ComAmmiCon5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.ComAmmiCon5Column), Me.dtBIL_301.ComAmmiCon5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_301.ComAmmiCon5Column), value, Me.dtBIL_301.ComAmmiCon5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' DatNasPresDir, CodComPresDir and ComPresDir form another triple with the same DatNas,
        ''' CodCom and Com shape. Each is read and written independently, with no check that the
        ''' code and the name agree.
        ''' </summary>
        Public Property DatNasPresDir() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.DatNasPresDirColumn), Me.dtBIL_301.DatNasPresDirColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_301.DatNasPresDirColumn), value, Me.dtBIL_301.DatNasPresDirColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodComPresDir() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.CodComPresDirColumn), Me.dtBIL_301.CodComPresDirColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_301.CodComPresDirColumn), value, Me.dtBIL_301.CodComPresDirColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComPresDir() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.ComPresDirColumn), Me.dtBIL_301.ComPresDirColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_301.ComPresDirColumn), value, Me.dtBIL_301.ComPresDirColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The PresDual triple repeats the PresDir shape on its own three columns. Changing one
        ''' property here leaves the matching PresDir column untouched.
        ''' </summary>
        Public Property DatNasPresDual() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.DatNasPresDualColumn), Me.dtBIL_301.DatNasPresDualColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_301.DatNasPresDualColumn), value, Me.dtBIL_301.DatNasPresDualColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodComPresDual() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.CodComPresDualColumn), Me.dtBIL_301.CodComPresDualColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_301.CodComPresDualColumn), value, Me.dtBIL_301.CodComPresDualColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComPresDual() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.ComPresDualColumn), Me.dtBIL_301.ComPresDualColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_301.ComPresDualColumn), value, Me.dtBIL_301.ComPresDualColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The properties starting with Prof, from here to ProfEMail, each map to a distinct
        ''' column. The getters return whatever text is stored, and this class does no format checks
        ''' on these values.
        ''' </summary>
        Public Property ProfCodComFis() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.ProfCodComFisColumn), Me.dtBIL_301.ProfCodComFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_301.ProfCodComFisColumn), value, Me.dtBIL_301.ProfCodComFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProfComFis() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.ProfComFisColumn), Me.dtBIL_301.ProfComFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_301.ProfComFisColumn), value, Me.dtBIL_301.ProfComFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProfProFis() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.ProfProFisColumn), Me.dtBIL_301.ProfProFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_301.ProfProFisColumn), value, Me.dtBIL_301.ProfProFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProfIndFis() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.ProfIndFisColumn), Me.dtBIL_301.ProfIndFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_301.ProfIndFisColumn), value, Me.dtBIL_301.ProfIndFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProfCapFis() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.ProfCapFisColumn), Me.dtBIL_301.ProfCapFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_301.ProfCapFisColumn), value, Me.dtBIL_301.ProfCapFisColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' ProfPreTel and ProfNumTel are stored apart from ProfTelefono, which is declared further
        ''' down. No code in this class builds one from the others, so callers that need them in
        ''' step must set all of them.
        ''' </summary>
        Public Property ProfPreTel() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.ProfPreTelColumn), Me.dtBIL_301.ProfPreTelColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_301.ProfPreTelColumn), value, Me.dtBIL_301.ProfPreTelColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProfNumTel() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.ProfNumTelColumn), Me.dtBIL_301.ProfNumTelColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_301.ProfNumTelColumn), value, Me.dtBIL_301.ProfNumTelColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProfEMail() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.ProfEMailColumn), Me.dtBIL_301.ProfEMailColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_301.ProfEMailColumn), value, Me.dtBIL_301.ProfEMailColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Sys_NumArc is typed String and goes through GetFieldString, unlike its neighbours
        ''' Sys_Identity and Sys_NumDic, which use GetFieldInt.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.Sys_NumArcColumn), Me.dtBIL_301.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_301.Sys_NumArcColumn), value, Me.dtBIL_301.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                ' The Integer properties use GetFieldInt instead of GetFieldString. Whatever that
                ' helper yields for a DBNull cell is exactly what callers receive, because the
                ' property adds no handling of its own.
                Return MyBase.GetFieldInt(Me(Me.dtBIL_301.Sys_IdentityColumn), Me.dtBIL_301.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                ' The value reaches SetField as an Integer, not as text. For example, if the cell
                ' currently holds 7, assigning 12 calls SetField with 7, 12 and the column's name,
                ' in that order.
                MyBase.SetField(Me(Me.dtBIL_301.Sys_IdentityColumn), value, Me.dtBIL_301.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                ' Sys_NumDic follows the same Integer pattern as Sys_Identity. The two are
                ' separate columns, and nothing here relates one to the other.
                Return MyBase.GetFieldInt(Me(Me.dtBIL_301.Sys_NumDicColumn), Me.dtBIL_301.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                MyBase.SetField(Me(Me.dtBIL_301.Sys_NumDicColumn), value, Me.dtBIL_301.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property Telefono() As String
            Get
                ' Telefono sits beside ProfTelefono, ProfPreTel and ProfNumTel with no link
                ' between them. Writing one leaves the other telephone columns as they were.
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.TelefonoColumn), Me.dtBIL_301.TelefonoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_301.TelefonoColumn), value, Me.dtBIL_301.TelefonoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProfTelefono() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.ProfTelefonoColumn), Me.dtBIL_301.ProfTelefonoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_301.ProfTelefonoColumn), value, Me.dtBIL_301.ProfTelefonoColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodFisAmm() As String
            Get
                ' CodFisAmm is read and written as plain text through the shared String helpers.
                ' Any length or content rule would have to be enforced by SetField or by the
                ' column, not by this property.
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.CodFisAmmColumn), Me.dtBIL_301.CodFisAmmColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_301.CodFisAmmColumn), value, Me.dtBIL_301.CodFisAmmColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodComResAmm() As String
            Get
                ' CodComResAmm is the last column accessor of this part of the class. Like every
                ' property above it, its getter and setter each pass the column name from
                ' ColumnName on every call, so renaming the DataColumn changes that name without
                ' any edit here.
                Return MyBase.GetFieldString(Me(Me.dtBIL_301.CodComResAmmColumn), Me.dtBIL_301.CodComResAmmColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_301.CodComResAmmColumn), value, Me.dtBIL_301.CodComResAmmColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
