' Exposes columns of the dtBIL_301 table as String properties on the dataset's nested row class,
' so callers read and write cells by name instead of by column. Each getter reads the cell through
' the DataRow indexer with the column object and hands that value, with the column's name, to the
' base class's GetFieldString for conversion. Each setter hands SetField the cell's present
' content, the new value and the column name. The properties form a ColleLiqui5 contact pair
' followed by three parallel eight-field groups. The row is the only state they share, and they
' can be called in any order.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Xml.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_301Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The cell comes out of the DataRow indexer typed as Object. Turning it into the String
        ''' this property returns, including what a DBNull cell becomes, is left to GetFieldString.
        ''' With Option Strict Off, the Object argument needs no explicit cast at the call.
        ''' </summary>
        Public Property TelefonoColleLiqui5() As String
            Get
                ' The column object selects the cell and bridator ColumnName goes along as the
                ' second argument. The two must name the same column; a copied line that keeps
                ' the old name passes a label that no longer matches the value read.
                Return Me.GetFieldString(Me(dtBIL_301.TelefonoColleLiqui5Column), dtBIL_301.TelefonoColleLiqui5Column.ColumnName)
            End Get
            Set
                ' Me(column) is evaluated before SetField runs, so SetField receives the value the
                ' cell held before this assignment next to the incoming one. Among its arguments,
                ' the column appears only as its name.
                Me.SetField(Me(dtBIL_301.TelefonoColleLiqui5Column), value, dtBIL_301.TelefonoColleLiqui5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter applies no format check of its own. Any string, Nothing included, goes
        ''' straight to SetField, so any validation of the address has to happen there or in the
        ''' column definition.
        ''' </summary>
        Public Property EMailColleLiqui5() As String
            Get
                ' Both the indexer and ColumnName read the same dtBIL_301 property. They agree as
                ' long as that property returns the same column on both reads within one call.
                Return Me.GetFieldString(Me(dtBIL_301.EMailColleLiqui5Column), dtBIL_301.EMailColleLiqui5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.EMailColleLiqui5Column), value, dtBIL_301.EMailColleLiqui5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Pres fields start here. The AmmiDel and AmmiDis groups below carry the same
        ''' eight fields in the same order, each bound to bridator own columns. A change to one
        ''' group's layout has to be repeated by hand in the others.
        ''' </summary>
        Public Property CodFisPres() As String
            Get
                ' The DataRow indexer raises ArgumentException when the column does not belong to
                ' this row's table. On a deleted row, reading current values throws, so this
                ' getter fails before GetFieldString is reached.
                Return Me.GetFieldString(Me(dtBIL_301.CodFisPresColumn), dtBIL_301.CodFisPresColumn.ColumnName)
            End Get
            Set
                ' The read of the current value comes first here too. Assigning to a deleted row
                ' therefore throws at the indexer, not inside SetField.
                Me.SetField(Me(dtBIL_301.CodFisPresColumn), value, dtBIL_301.CodFisPresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodComResPres and ComResPres are separate columns. Each setter hands SetField only its
        ''' own column's name, so nothing in this class keeps the two in step when one changes.
        ''' </summary>
        Public Property CodComResPres() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.CodComResPresColumn), dtBIL_301.CodComResPresColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.CodComResPresColumn), value, dtBIL_301.CodComResPresColumn.ColumnName)
            End Set
        End Property

        Public Property ComResPres() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.ComResPresColumn), dtBIL_301.ComResPresColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.ComResPresColumn), value, dtBIL_301.ComResPresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' PrResPres is stored as text like every other field here. This class performs no length
        ''' or case normalisation before SetField.
        ''' </summary>
        Public Property PrResPres() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.PrResPresColumn), dtBIL_301.PrResPresColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.PrResPresColumn), value, dtBIL_301.PrResPresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Every property in this class is String, even code-like fields. The class does no numeric
        ''' conversion, so the text passed in is exactly what SetField sees.
        ''' </summary>
        Public Property CapResPres() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.CapResPresColumn), dtBIL_301.CapResPresColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.CapResPresColumn), value, dtBIL_301.CapResPresColumn.ColumnName)
            End Set
        End Property

        Public Property IndResPres() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.IndResPresColumn), dtBIL_301.IndResPresColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.IndResPresColumn), value, dtBIL_301.IndResPresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The phone value goes to SetField untrimmed. Any spacing or separators in the input reach
        ''' the row as given, unless SetField alters them.
        ''' </summary>
        Public Property TelefonoPres() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.TelefonoPresColumn), dtBIL_301.TelefonoPresColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.TelefonoPresColumn), value, dtBIL_301.TelefonoPresColumn.ColumnName)
            End Set
        End Property

        Public Property EMailPres() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.EMailPresColumn), dtBIL_301.EMailPresColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.EMailPresColumn), value, dtBIL_301.EMailPresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Binding is by the column object each accessor names, not by position in the class.
        ''' Reordering these properties changes nothing, but pointing one at another group's column
        ''' silently crosses the data.
        ''' </summary>
        Public Property CodFisAmmiDel() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.CodFisAmmiDelColumn), dtBIL_301.CodFisAmmiDelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.CodFisAmmiDelColumn), value, dtBIL_301.CodFisAmmiDelColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each accessor names its group suffix four times: the getter's column, the getter's name,
        ''' the setter's column and the setter's name. A search-and-replace used to derive a new
        ''' group must catch all four.
        ''' </summary>
        Public Property CodComResAmmiDel() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.CodComResAmmiDelColumn), dtBIL_301.CodComResAmmiDelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.CodComResAmmiDelColumn), value, dtBIL_301.CodComResAmmiDelColumn.ColumnName)
            End Set
        End Property

        Public Property ComResAmmiDel() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.ComResAmmiDelColumn), dtBIL_301.ComResAmmiDelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.ComResAmmiDelColumn), value, dtBIL_301.ComResAmmiDelColumn.ColumnName)
            End Set
        End Property

        Public Property PrResAmmiDel() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.PrResAmmiDelColumn), dtBIL_301.PrResAmmiDelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.PrResAmmiDelColumn), value, dtBIL_301.PrResAmmiDelColumn.ColumnName)
            End Set
        End Property

        Public Property CapResAmmiDel() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.CapResAmmiDelColumn), dtBIL_301.CapResAmmiDelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.CapResAmmiDelColumn), value, dtBIL_301.CapResAmmiDelColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' IndResAmmiDel is read and written independently of CapResAmmiDel and ComResAmmiDel. A
        ''' partial address update leaves the other residence fields holding their earlier values.
        ''' </summary>
        Public Property IndResAmmiDel() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.IndResAmmiDelColumn), dtBIL_301.IndResAmmiDelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.IndResAmmiDelColumn), value, dtBIL_301.IndResAmmiDelColumn.ColumnName)
            End Set
        End Property

        Public Property TelefonoAmmiDel() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.TelefonoAmmiDelColumn), dtBIL_301.TelefonoAmmiDelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.TelefonoAmmiDelColumn), value, dtBIL_301.TelefonoAmmiDelColumn.ColumnName)
            End Set
        End Property

        Public Property EMailAmmiDel() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.EMailAmmiDelColumn), dtBIL_301.EMailAmmiDelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.EMailAmmiDelColumn), value, dtBIL_301.EMailAmmiDelColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The AmmiDis group begins here and is the last of the three eight-field groups. Its
        ''' columns are independent of the AmmiDel ones even though the names differ by a single
        ''' suffix.
        ''' </summary>
        Public Property CodFisAmmiDis() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.CodFisAmmiDisColumn), dtBIL_301.CodFisAmmiDisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.CodFisAmmiDisColumn), value, dtBIL_301.CodFisAmmiDisColumn.ColumnName)
            End Set
        End Property

        Public Property CodComResAmmiDis() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.CodComResAmmiDisColumn), dtBIL_301.CodComResAmmiDisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.CodComResAmmiDisColumn), value, dtBIL_301.CodComResAmmiDisColumn.ColumnName)
            End Set
        End Property

        Public Property ComResAmmiDis() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.ComResAmmiDisColumn), dtBIL_301.ComResAmmiDisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.ComResAmmiDisColumn), value, dtBIL_301.ComResAmmiDisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter, like its siblings, accepts any string. Whether an empty or null value is
        ''' stored depends on SetField and on the column's own constraints.
        ''' </summary>
        Public Property PrResAmmiDis() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.PrResAmmiDisColumn), dtBIL_301.PrResAmmiDisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.PrResAmmiDisColumn), value, dtBIL_301.PrResAmmiDisColumn.ColumnName)
            End Set
        End Property

        Public Property CapResAmmiDis() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.CapResAmmiDisColumn), dtBIL_301.CapResAmmiDisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.CapResAmmiDisColumn), value, dtBIL_301.CapResAmmiDisColumn.ColumnName)
            End Set
        End Property

        Public Property IndResAmmiDis() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.IndResAmmiDisColumn), dtBIL_301.IndResAmmiDisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.IndResAmmiDisColumn), value, dtBIL_301.IndResAmmiDisColumn.ColumnName)
            End Set
        End Property

        Public Property TelefonoAmmiDis() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.TelefonoAmmiDisColumn), dtBIL_301.TelefonoAmmiDisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtBIL_301.TelefonoAmmiDisColumn), value, dtBIL_301.TelefonoAmmiDisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' No rule links the groups. A row can hold any mix of filled and empty Pres, AmmiDel and
        ''' AmmiDis fields, limited only by what SetField and the column definitions accept.
        ''' </summary>
        Public Property EMailAmmiDis() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_301.EMailAmmiDisColumn), dtBIL_301.EMailAmmiDisColumn.ColumnName)
            End Get
            Set
                ' This is the final setter. The same read-current-then-SetField order applies here
                ' as in the other properties.
                Me.SetField(Me(dtBIL_301.EMailAmmiDisColumn), value, dtBIL_301.EMailAmmiDisColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
