' Typed row accessors for one table of the dataset, built on the framework's DataRowBase. Each
' property finds its column through the owning table object dtBIL_301 and passes both the current
' cell value and the column name to a base helper. Reads go through GetFieldString or
' GetFieldShort, and writes go through SetField. The last property moves from this row to its
' parent row through the relation named BIL_001BIL_301.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_301Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' The four contact properties below follow the same pattern: the cell value comes from
        ''' indexing the row by its DataColumn, and the column name is sent along as well.
        ''' </summary>
        Public Property CapResPresDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CapResPresDelColumn), Me.dtBIL_301.CapResPresDelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CapResPresDelColumn), value, Me.dtBIL_301.CapResPresDelColumn.ColumnName)
            End Set
        End Property
        
        Public Property IndResPresDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.IndResPresDelColumn), Me.dtBIL_301.IndResPresDelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.IndResPresDelColumn), value, Me.dtBIL_301.IndResPresDelColumn.ColumnName)
            End Set
        End Property
        
        Public Property TelefonoPresDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.TelefonoPresDelColumn), Me.dtBIL_301.TelefonoPresDelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.TelefonoPresDelColumn), value, Me.dtBIL_301.TelefonoPresDelColumn.ColumnName)
            End Set
        End Property
        
        Public Property EMailPresDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.EMailPresDelColumn), Me.dtBIL_301.EMailPresDelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.EMailPresDelColumn), value, Me.dtBIL_301.EMailPresDelColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the only Short column here, so it is read with GetFieldShort, while writes use
        ''' the same SetField as the String columns.
        ''' </summary>
        Public Property InsManProf() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_301.InsManProfColumn), Me.dtBIL_301.InsManProfColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.InsManProfColumn), value, Me.dtBIL_301.InsManProfColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The period date is kept as a String, so this accessor does no date parsing or
        ''' validation.
        ''' </summary>
        Public Property DataUltimoPeriodo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.DataUltimoPeriodoColumn), Me.dtBIL_301.DataUltimoPeriodoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.DataUltimoPeriodoColumn), value, Me.dtBIL_301.DataUltimoPeriodoColumn.ColumnName)
            End Set
        End Property
        
        Public Property _BIL_001RowParent() As _BIL_001Row
            Get
                ' GetParentRow returns Nothing when no parent row matches this row's key values,
                ' and CType then passes Nothing through unchanged.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BIL_001BIL_301")),_BIL_001Row)
            End Get
            Set
                ' SetParentRow copies the parent's key values into this row's columns that the
                ' BIL_001BIL_301 relation links.
                Me.SetParentRow(value, Me.Table.ParentRelations("BIL_001BIL_301"))
            End Set
        End Property
    End Class
    
End Class
