' Maps the cells of one dtBIL_001 row onto String properties, arranged in blocks by suffix: Pres,
' then AmmiDel, AmmiDis and AmmiCon1, whose members repeat one column layout. Every getter reads
' the raw cell through the row's default indexer, using a column object taken from Me.dtBIL_001,
' and passes it with that column's name to GetFieldString. Every setter passes the current cell
' value, the new value and the column name to SetField. The properties keep no state of their own,
' so the row cells are the only storage, and what is written here is what other readers of the
' same row see. Option Strict Off lets the Object cell values reach those helpers without explicit
' conversions.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _BIL_001Row
        Inherits DataRowBase

        ''' <summary>
        ''' CodComResPres opens the Pres block, which has seven members and, unlike the blocks
        ''' below, no CodFis property. Any property added here needs a matching column on dtBIL_001,
        ''' because each column object is looked up there by a named member.
        ''' </summary>
        Public Property CodComResPres() As String
            Get
                ' Me.dtBIL_001 is read on every access rather than cached. One column object
                ' supplies both the indexer key and the name, so the cell that is read and the
                ' name handed to GetFieldString always refer to the same column.
                Return GetFieldString(Me(Me.dtBIL_001.CodComResPresColumn), Me.dtBIL_001.CodComResPresColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The first argument is evaluated before SetField runs, so it holds the cell value
                ' from before this assignment. The setter must name the same column as bridator getter,
                ' so that a value written here reads back through the getter above.
                SetField(Me(Me.dtBIL_001.CodComResPresColumn), Value, Me.dtBIL_001.CodComResPresColumn.ColumnName)
            End Set
        End Property

        Public Property ComResPres() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.ComResPresColumn), Me.dtBIL_001.ComResPresColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' With a cell holding "A" and Value "B", SetField is called with "A", "B" and
                ' ComResPresColumn.ColumnName, in that order. The getter then returns whatever
                ' GetFieldString derives from the cell that SetField leaves behind.
                SetField(Me(Me.dtBIL_001.ComResPresColumn), Value, Me.dtBIL_001.ComResPresColumn.ColumnName)
            End Set
        End Property

        Public Property PrResPres() As String
            Get
                ' The indexer returns an Object, so a DBNull or any non-String content reaches
                ' GetFieldString as stored. What PrResPres returns for such a cell depends
                ' entirely on that helper.
                Return GetFieldString(Me(Me.dtBIL_001.PrResPresColumn), Me.dtBIL_001.PrResPresColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.PrResPresColumn), Value, Me.dtBIL_001.PrResPresColumn.ColumnName)
            End Set
        End Property

        Public Property CapResPres() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CapResPresColumn), Me.dtBIL_001.CapResPresColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.CapResPresColumn), Value, Me.dtBIL_001.CapResPresColumn.ColumnName)
            End Set
        End Property

        Public Property IndResPres() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.IndResPresColumn), Me.dtBIL_001.IndResPresColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.IndResPresColumn), Value, Me.dtBIL_001.IndResPresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TelefonoPres and EMailPres close the Pres block. The properties apply no check of their
        ''' own to the text, so any validation or shaping of these values can only happen inside
        ''' GetFieldString and SetField.
        ''' </summary>
        Public Property TelefonoPres() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.TelefonoPresColumn), Me.dtBIL_001.TelefonoPresColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.TelefonoPresColumn), Value, Me.dtBIL_001.TelefonoPresColumn.ColumnName)
            End Set
        End Property

        Public Property EMailPres() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.EMailPresColumn), Me.dtBIL_001.EMailPresColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.EMailPresColumn), Value, Me.dtBIL_001.EMailPresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodFisAmmiDel opens the AmmiDel block of eight members, in the order CodFis, CodComRes,
        ''' ComRes, PrRes, CapRes, IndRes, Telefono, EMail. AmmiDis repeats that order exactly, and
        ''' AmmiCon1 follows it for its first three members.
        ''' </summary>
        Public Property CodFisAmmiDel() As String
            Get
                ' Each property names its column four times: once for the indexer and once for
                ' ColumnName, in both the getter and the setter. Renaming a column member on
                ' dtBIL_001 means changing all four references together.
                Return GetFieldString(Me(Me.dtBIL_001.CodFisAmmiDelColumn), Me.dtBIL_001.CodFisAmmiDelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.CodFisAmmiDelColumn), Value, Me.dtBIL_001.CodFisAmmiDelColumn.ColumnName)
            End Set
        End Property

        Public Property CodComResAmmiDel() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodComResAmmiDelColumn), Me.dtBIL_001.CodComResAmmiDelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.CodComResAmmiDelColumn), Value, Me.dtBIL_001.CodComResAmmiDelColumn.ColumnName)
            End Set
        End Property

        Public Property ComResAmmiDel() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.ComResAmmiDelColumn), Me.dtBIL_001.ComResAmmiDelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.ComResAmmiDelColumn), Value, Me.dtBIL_001.ComResAmmiDelColumn.ColumnName)
            End Set
        End Property

        Public Property PrResAmmiDel() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.PrResAmmiDelColumn), Me.dtBIL_001.PrResAmmiDelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.PrResAmmiDelColumn), Value, Me.dtBIL_001.PrResAmmiDelColumn.ColumnName)
            End Set
        End Property

        Public Property CapResAmmiDel() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CapResAmmiDelColumn), Me.dtBIL_001.CapResAmmiDelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.CapResAmmiDelColumn), Value, Me.dtBIL_001.CapResAmmiDelColumn.ColumnName)
            End Set
        End Property

        Public Property IndResAmmiDel() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.IndResAmmiDelColumn), Me.dtBIL_001.IndResAmmiDelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.IndResAmmiDelColumn), Value, Me.dtBIL_001.IndResAmmiDelColumn.ColumnName)
            End Set
        End Property

        Public Property TelefonoAmmiDel() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.TelefonoAmmiDelColumn), Me.dtBIL_001.TelefonoAmmiDelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.TelefonoAmmiDelColumn), Value, Me.dtBIL_001.TelefonoAmmiDelColumn.ColumnName)
            End Set
        End Property

        Public Property EMailAmmiDel() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.EMailAmmiDelColumn), Me.dtBIL_001.EMailAmmiDelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.EMailAmmiDelColumn), Value, Me.dtBIL_001.EMailAmmiDelColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The AmmiDis group matches the AmmiDel layout column for column, bound to bridator own AmmiDis
        ''' columns. A property copied from the block above must have every AmmiDel column reference
        ''' changed, in both the getter and the setter.
        ''' </summary>
        Public Property CodFisAmmiDis() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodFisAmmiDisColumn), Me.dtBIL_001.CodFisAmmiDisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.CodFisAmmiDisColumn), Value, Me.dtBIL_001.CodFisAmmiDisColumn.ColumnName)
            End Set
        End Property

        Public Property CodComResAmmiDis() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodComResAmmiDisColumn), Me.dtBIL_001.CodComResAmmiDisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.CodComResAmmiDisColumn), Value, Me.dtBIL_001.CodComResAmmiDisColumn.ColumnName)
            End Set
        End Property

        Public Property ComResAmmiDis() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.ComResAmmiDisColumn), Me.dtBIL_001.ComResAmmiDisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.ComResAmmiDisColumn), Value, Me.dtBIL_001.ComResAmmiDisColumn.ColumnName)
            End Set
        End Property

        Public Property PrResAmmiDis() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.PrResAmmiDisColumn), Me.dtBIL_001.PrResAmmiDisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.PrResAmmiDisColumn), Value, Me.dtBIL_001.PrResAmmiDisColumn.ColumnName)
            End Set
        End Property

        Public Property CapResAmmiDis() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CapResAmmiDisColumn), Me.dtBIL_001.CapResAmmiDisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.CapResAmmiDisColumn), Value, Me.dtBIL_001.CapResAmmiDisColumn.ColumnName)
            End Set
        End Property

        Public Property IndResAmmiDis() As String
            Get
                ' IndResAmmiDis writes through SetField rather than assigning Me(column) directly.
                ' That routes the write, together with the previous cell value, through the row's
                ' helper, the same as every other setter here.
                Return GetFieldString(Me(Me.dtBIL_001.IndResAmmiDisColumn), Me.dtBIL_001.IndResAmmiDisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.IndResAmmiDisColumn), Value, Me.dtBIL_001.IndResAmmiDisColumn.ColumnName)
            End Set
        End Property

        Public Property TelefonoAmmiDis() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.TelefonoAmmiDisColumn), Me.dtBIL_001.TelefonoAmmiDisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.TelefonoAmmiDisColumn), Value, Me.dtBIL_001.TelefonoAmmiDisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' EMailAmmiDis is the last AmmiDis member. After it, the blocks switch to the Con1 suffix.
        ''' </summary>
        Public Property EMailAmmiDis() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.EMailAmmiDisColumn), Me.dtBIL_001.EMailAmmiDisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.EMailAmmiDisColumn), Value, Me.dtBIL_001.EMailAmmiDisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodFisAmmiCon1 starts the AmmiCon1 block. The 1 is part of both the property name and
        ''' the column member name on dtBIL_001, so nothing here computes the suffix, and each
        ''' numbered block needs its own literal columns and properties.
        ''' </summary>
        Public Property CodFisAmmiCon1() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodFisAmmiCon1Column), Me.dtBIL_001.CodFisAmmiCon1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.CodFisAmmiCon1Column), Value, Me.dtBIL_001.CodFisAmmiCon1Column.ColumnName)
            End Set
        End Property

        Public Property CodComResAmmiCon1() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodComResAmmiCon1Column), Me.dtBIL_001.CodComResAmmiCon1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.CodComResAmmiCon1Column), Value, Me.dtBIL_001.CodComResAmmiCon1Column.ColumnName)
            End Set
        End Property

        Public Property ComResAmmiCon1() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.ComResAmmiCon1Column), Me.dtBIL_001.ComResAmmiCon1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' ComResAmmiCon1 names only its own column, ComResAmmiCon1Column, in its getter
                ' and setter, like every property above. The property itself therefore reads and
                ' passes on only that one cell of the row.
                SetField(Me(Me.dtBIL_001.ComResAmmiCon1Column), Value, Me.dtBIL_001.ComResAmmiCon1Column.ColumnName)
            End Set
        End Property


    End Class

End Class
