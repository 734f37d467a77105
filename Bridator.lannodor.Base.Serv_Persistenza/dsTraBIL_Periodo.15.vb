Option Strict Off
Option Explicit On

Imports System


Partial Public Class dsTraBIL_Periodo
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' The suffix 3 group ends here with phone and e-mail. ColumnName is read from the column
        ''' object on each call, so if the table renames the column, the name passed to the base
        ''' methods follows without edits here.
        ''' </summary>
        Public Property TelefonoColleLiqui3() As String
            Get
                ' The value is read through the row's current-version indexer. On a deleted row
                ' this throws DeletedRowInaccessibleException before GetFieldString runs. The
                ' column object and the column name passed here must name the same column, so keep
                ' them together when copying these accessors.
                Return Me.GetFieldString(Me(Me.dtBIL_001.TelefonoColleLiqui3Column), Me.dtBIL_001.TelefonoColleLiqui3Column.ColumnName)
            End Get
            Set
                ' The setter never writes the row itself. Any change comes from SetField, which
                ' gets the current cell value, the new value and the column name. The current
                ' value is read first, so setting a field on a deleted row also throws.
                Me.SetField(Me(Me.dtBIL_001.TelefonoColleLiqui3Column), value, Me.dtBIL_001.TelefonoColleLiqui3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Like the phone field, the e-mail is kept as free text. This accessor adds no pattern or
        ''' length check, so any validation has to happen in the base methods or in the caller.
        ''' </summary>
        Public Property EMailColleLiqui3() As String
            Get
                ' Both arguments come from the same column property on dtBIL_001, and that is what
                ' keeps the cell and its name in step. Pointing either one at a different column
                ' would pass a value under the wrong name.
                Return Me.GetFieldString(Me(Me.dtBIL_001.EMailColleLiqui3Column), Me.dtBIL_001.EMailColleLiqui3Column.ColumnName)
            End Get
            Set
                ' The incoming value is handed over exactly as given, including Nothing and empty
                ' strings. Nothing is trimmed or converted here, so SetField decides how those
                ' cases end up in the row.
                Me.SetField(Me(Me.dtBIL_001.EMailColleLiqui3Column), value, Me.dtBIL_001.EMailColleLiqui3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Properties with suffix 4 group one member's fields. Each field maps to bridator own column,
        ''' so writing a value under one suffix leaves the columns of every other suffix unchanged.
        ''' </summary>
        Public Property CodFisColleLiqui4() As String
            Get
                ' The cell is passed to GetFieldString exactly as the indexer returns it, and for
                ' an unset column that can be a database null rather than a String. The getter
                ' makes no check of its own, so the result in that case comes from GetFieldString.
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodFisColleLiqui4Column), Me.dtBIL_001.CodFisColleLiqui4Column.ColumnName)
            End Get
            Set
                ' Writing the tax code here touches only the suffix 4 tax code column. No other
                ' field of the same member, such as the residence fields below, is cleared or
                ' recomputed.
                Me.SetField(Me(Me.dtBIL_001.CodFisColleLiqui4Column), value, Me.dtBIL_001.CodFisColleLiqui4Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The municipality code and the municipality name in the next property are separate
        ''' columns. Nothing here keeps them consistent, and changing one leaves the other as it
        ''' was.
        ''' </summary>
        Public Property CodComResColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComResColleLiqui4Column), Me.dtBIL_001.CodComResColleLiqui4Column.ColumnName)
            End Get
            Set
                ' Neither this setter nor the ComResColleLiqui4 setter reads the other's column. A
                ' caller updating the residence can therefore set the code and the name in either
                ' order and gets the same row.
                Me.SetField(Me(Me.dtBIL_001.CodComResColleLiqui4Column), value, Me.dtBIL_001.CodComResColleLiqui4Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The getter and setter here use only the name column, never the code column above.
        ''' Reading this property after changing only the code still returns the old name.
        ''' </summary>
        Public Property ComResColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComResColleLiqui4Column), Me.dtBIL_001.ComResColleLiqui4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.ComResColleLiqui4Column), value, Me.dtBIL_001.ComResColleLiqui4Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' PrResColleLiqui4 has its own column and is not checked against the municipality fields.
        ''' A value that disagrees with them is stored and returned as it is.
        ''' </summary>
        Public Property PrResColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.PrResColleLiqui4Column), Me.dtBIL_001.PrResColleLiqui4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.PrResColleLiqui4Column), value, Me.dtBIL_001.PrResColleLiqui4Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The postal code is exposed as String, like every other field in this row. This accessor
        ''' does no format or length check of bridator own.
        ''' </summary>
        Public Property CapResColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CapResColleLiqui4Column), Me.dtBIL_001.CapResColleLiqui4Column.ColumnName)
            End Get
            Set
                ' The value stays a String all the way through this accessor. A code such as
                ' "00100" therefore reaches SetField with its leading zeros, where a numeric type
                ' would have turned it into 100.
                Me.SetField(Me(Me.dtBIL_001.CapResColleLiqui4Column), value, Me.dtBIL_001.CapResColleLiqui4Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The residence address is a single free-text column, and nothing here splits it into
        ''' parts or joins parts into it.
        ''' </summary>
        Public Property IndResColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.IndResColleLiqui4Column), Me.dtBIL_001.IndResColleLiqui4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.IndResColleLiqui4Column), value, Me.dtBIL_001.IndResColleLiqui4Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The suffix 4 phone matches TelefonoColleLiqui3 in every way except the column. The same
        ''' deleted-row behaviour and the same column pairing rule apply.
        ''' </summary>
        Public Property TelefonoColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.TelefonoColleLiqui4Column), Me.dtBIL_001.TelefonoColleLiqui4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.TelefonoColleLiqui4Column), value, Me.dtBIL_001.TelefonoColleLiqui4Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last field of the suffix 4 group. The suffix 5 group below starts again from
        ''' the tax code.
        ''' </summary>
        Public Property EMailColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.EMailColleLiqui4Column), Me.dtBIL_001.EMailColleLiqui4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.EMailColleLiqui4Column), value, Me.dtBIL_001.EMailColleLiqui4Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Suffix 5 repeats the suffix 4 field set on bridator own columns.
        ''' </summary>
        Public Property CodFisColleLiqui5() As String
            Get
                ' When copying accessors between groups, all four column references must carry the
                ' new suffix. Leaving a 4 in any of them makes this property read or write the
                ' suffix 4 member's column instead.
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodFisColleLiqui5Column), Me.dtBIL_001.CodFisColleLiqui5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CodFisColleLiqui5Column), value, Me.dtBIL_001.CodFisColleLiqui5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' As with suffix 4, this code column and the ComResColleLiqui5 name column are not kept in
        ''' sync by anything here.
        ''' </summary>
        Public Property CodComResColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComResColleLiqui5Column), Me.dtBIL_001.CodComResColleLiqui5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CodComResColleLiqui5Column), value, Me.dtBIL_001.CodComResColleLiqui5Column.ColumnName)
            End Set
        End Property
        
        Public Property ComResColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComResColleLiqui5Column), Me.dtBIL_001.ComResColleLiqui5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.ComResColleLiqui5Column), value, Me.dtBIL_001.ComResColleLiqui5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' PrResColleLiqui5 stands alone, like its suffix 4 counterpart, and no other suffix 5
        ''' field is consulted when it is read or written.
        ''' </summary>
        Public Property PrResColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.PrResColleLiqui5Column), Me.dtBIL_001.PrResColleLiqui5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.PrResColleLiqui5Column), value, Me.dtBIL_001.PrResColleLiqui5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The suffix 5 postal code goes through the same String path as suffix 4, so leading zeros
        ''' are kept here as well.
        ''' </summary>
        Public Property CapResColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CapResColleLiqui5Column), Me.dtBIL_001.CapResColleLiqui5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CapResColleLiqui5Column), value, Me.dtBIL_001.CapResColleLiqui5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The suffix 5 address is one free-text column, with no splitting or joining in this
        ''' accessor.
        ''' </summary>
        Public Property IndResColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.IndResColleLiqui5Column), Me.dtBIL_001.IndResColleLiqui5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.IndResColleLiqui5Column), value, Me.dtBIL_001.IndResColleLiqui5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The suffix 5 phone has no fallback to any other group. An empty suffix 5 phone is not
        ''' filled from the suffix 4 or suffix 3 phone.
        ''' </summary>
        Public Property TelefonoColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.TelefonoColleLiqui5Column), Me.dtBIL_001.TelefonoColleLiqui5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.TelefonoColleLiqui5Column), value, Me.dtBIL_001.TelefonoColleLiqui5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This closes the suffix 5 group. On a row where only suffix 4 was filled, reading this
        ''' returns whatever GetFieldString makes of the unset cell, not a value copied from suffix
        ''' 4.
        ''' </summary>
        Public Property EMailColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.EMailColleLiqui5Column), Me.dtBIL_001.EMailColleLiqui5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.EMailColleLiqui5Column), value, Me.dtBIL_001.EMailColleLiqui5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The president fields follow the same layout without a number suffix.
        ''' </summary>
        Public Property CodFisPres() As String
            Get
                ' The president's tax code has a column of its own. Writing it changes none of the
                ' numbered member columns, even if the same person also appears in one of those
                ' groups.
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodFisPresColumn), Me.dtBIL_001.CodFisPresColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CodFisPresColumn), value, Me.dtBIL_001.CodFisPresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The president's municipality code and the ComResPres name are independent columns.
        ''' Updating one leaves the other as it was.
        ''' </summary>
        Public Property CodComResPres() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComResPresColumn), Me.dtBIL_001.CodComResPresColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CodComResPresColumn), value, Me.dtBIL_001.CodComResPresColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComResPres() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComResPresColumn), Me.dtBIL_001.ComResPresColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.ComResPresColumn), value, Me.dtBIL_001.ComResPresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' PrResPres is read and written on its own column, with no check against the president's
        ''' municipality fields.
        ''' </summary>
        Public Property PrResPres() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.PrResPresColumn), Me.dtBIL_001.PrResPresColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.PrResPresColumn), value, Me.dtBIL_001.PrResPresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The president's postal code follows the same text-only path as the numbered groups, so
        ''' no numeric conversion happens in this accessor.
        ''' </summary>
        Public Property CapResPres() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CapResPresColumn), Me.dtBIL_001.CapResPresColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CapResPresColumn), value, Me.dtBIL_001.CapResPresColumn.ColumnName)
            End Set
        End Property
        
        Public Property IndResPres() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.IndResPresColumn), Me.dtBIL_001.IndResPresColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.IndResPresColumn), value, Me.dtBIL_001.IndResPresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The president's phone is free text. Any formatting rule has to come from SetField or
        ''' from the caller.
        ''' </summary>
        Public Property TelefonoPres() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.TelefonoPresColumn), Me.dtBIL_001.TelefonoPresColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.TelefonoPresColumn), value, Me.dtBIL_001.TelefonoPresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The president's e-mail is stored without any pattern check in this accessor.
        ''' </summary>
        Public Property EMailPres() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.EMailPresColumn), Me.dtBIL_001.EMailPresColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.EMailPresColumn), value, Me.dtBIL_001.EMailPresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' CodFisAmmiDel comes after the president group and uses the same getter and setter pair
        ''' on its own column.
        ''' </summary>
        Public Property CodFisAmmiDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodFisAmmiDelColumn), Me.dtBIL_001.CodFisAmmiDelColumn.ColumnName)
            End Get
            Set
                ' Like every setter in this row, this one returns nothing and does not read back
                ' the stored value. A caller that needs the value as stored should read the
                ' property again after setting it.
                Me.SetField(Me(Me.dtBIL_001.CodFisAmmiDelColumn), value, Me.dtBIL_001.CodFisAmmiDelColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
