' Gives typed access to the columns of one row of the BIL_088 table in the dsTraBIL_Dichiarazione
' dataset, through the nested _BIL_088Row class. Each getter looks up its cell with the row's
' indexer, keyed by a column object taken from dtBIL_088. It then passes that value and the
' column's name to GetFieldShort or GetFieldString, which produce the typed result. Each setter
' passes the same cell, the new value and the column name to SetField, so all writes go through
' that one inherited helper. Option Strict Off lets callers assign values of other types to these
' properties, with the conversion done at run time.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_088Row
        Inherits DataRowBase

#Region " Private Variables "

#End Region

#Region " Class Constructor "

#End Region

#Region " Public Properties "

#Region " Campi BIL_088 "

        ''' <summary>
        ''' Filler19 follows the same Short pattern as CalcBilRicla and UltPagBil. Each accessor
        ''' names its column member on dtBIL_088 explicitly, so a renamed or removed column there
        ''' stops every accessor that uses it from compiling.
        ''' </summary>
        Public Property Filler19() As Short
            Get
                ' The cell is fetched first with Me(column), so GetFieldShort receives the stored
                ' value rather than the column. The name is passed separately because the value
                ' alone does not carry it.
                Return GetFieldShort(Me(dtBIL_088.Filler19Column), dtBIL_088.Filler19Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The current cell, the new Short and the column name all go to SetField. This
                ' setter itself makes no range or validity check.
                SetField(Me(dtBIL_088.Filler19Column), Value, dtBIL_088.Filler19Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short holds -32768 to 32767. With Option Strict Off, a caller writing CalcBilRicla =
        ''' 40000 compiles, but the implicit Integer-to-Short conversion throws OverflowException
        ''' before SetField runs.
        ''' </summary>
        Public Property CalcBilRicla() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.CalcBilRiclaColumn), dtBIL_088.CalcBilRiclaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtBIL_088.CalcBilRiclaColumn), Value, dtBIL_088.CalcBilRiclaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RiclaFinanziario is typed as String, so any text is accepted here. With Option Strict
        ''' Off, assigning the number 5 passes the string "5" to the setter.
        ''' </summary>
        Public Property RiclaFinanziario() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RiclaFinanziarioColumn), dtBIL_088.RiclaFinanziarioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.RiclaFinanziarioColumn), Value, dtBIL_088.RiclaFinanziarioColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CalcRendiconto is another Short column. A String such as "12" assigned to it converts at
        ''' run time to 12, while "abc" throws InvalidCastException before the setter is entered.
        ''' </summary>
        Public Property CalcRendiconto() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.CalcRendicontoColumn), dtBIL_088.CalcRendicontoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtBIL_088.CalcRendicontoColumn), Value, dtBIL_088.CalcRendicontoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Ricalcolo is read and written as plain text, and this accessor places no constraint on
        ''' its contents.
        ''' </summary>
        Public Property Ricalcolo() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RicalcoloColumn), dtBIL_088.RicalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.RicalcoloColumn), Value, dtBIL_088.RicalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property AggNotaInt() As String
            Get
                Return GetFieldString(Me(dtBIL_088.AggNotaIntColumn), dtBIL_088.AggNotaIntColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.AggNotaIntColumn), Value, dtBIL_088.AggNotaIntColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' UltPagBil is the last Short property in the class, and every accessor after it is
        ''' String-typed and reads through GetFieldString.
        ''' </summary>
        Public Property UltPagBil() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.UltPagBilColumn), dtBIL_088.UltPagBilColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtBIL_088.UltPagBilColumn), Value, dtBIL_088.UltPagBilColumn.ColumnName)
            End Set
        End Property

        Public Property TrasfSoci() As String
            Get
                Return GetFieldString(Me(dtBIL_088.TrasfSociColumn), dtBIL_088.TrasfSociColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.TrasfSociColumn), Value, dtBIL_088.TrasfSociColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The underscore in TrasTracont_Ric is part of the name. Because the accessor names
        ''' TrasTracont_RicColumn directly, that member on dtBIL_088 must keep the same spelling.
        ''' </summary>
        Public Property TrasTracont_Ric() As String
            Get
                Return GetFieldString(Me(dtBIL_088.TrasTracont_RicColumn), dtBIL_088.TrasTracont_RicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.TrasTracont_RicColumn), Value, dtBIL_088.TrasTracont_RicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumPraticaCon opens a run of String properties whose names end in Con. Each one reads
        ''' and writes only its own column, and nothing here ties their values together or needs
        ''' them set in any order.
        ''' </summary>
        Public Property NumPraticaCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.NumPraticaConColumn), dtBIL_088.NumPraticaConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.NumPraticaConColumn), Value, dtBIL_088.NumPraticaConColumn.ColumnName)
            End Set
        End Property

        Public Property ArcPraticaCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.ArcPraticaConColumn), dtBIL_088.ArcPraticaConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.ArcPraticaConColumn), Value, dtBIL_088.ArcPraticaConColumn.ColumnName)
            End Set
        End Property

        Public Property CompilaS3Con() As String
            Get
                Return GetFieldString(Me(dtBIL_088.CompilaS3ConColumn), dtBIL_088.CompilaS3ConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.CompilaS3ConColumn), Value, dtBIL_088.CompilaS3ConColumn.ColumnName)
            End Set
        End Property

        Public Property ConfermaSociCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.ConfermaSociConColumn), dtBIL_088.ConfermaSociConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.ConfermaSociConColumn), Value, dtBIL_088.ConfermaSociConColumn.ColumnName)
            End Set
        End Property

        Public Property CompilaModSCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.CompilaModSConColumn), dtBIL_088.CompilaModSConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.CompilaModSConColumn), Value, dtBIL_088.CompilaModSConColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Var_DataCon and Var_OraCon are separate String columns. No parsing or format check
        ''' happens here, so the exact text given is what goes to SetField.
        ''' </summary>
        Public Property Var_DataCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Var_DataConColumn), dtBIL_088.Var_DataConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.Var_DataConColumn), Value, dtBIL_088.Var_DataConColumn.ColumnName)
            End Set
        End Property

        Public Property Var_OraCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Var_OraConColumn), dtBIL_088.Var_OraConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.Var_OraConColumn), Value, dtBIL_088.Var_OraConColumn.ColumnName)
            End Set
        End Property

        Public Property Var_SiglaOpCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Var_SiglaOpConColumn), dtBIL_088.Var_SiglaOpConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.Var_SiglaOpConColumn), Value, dtBIL_088.Var_SiglaOpConColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This property and the two after it match Var_DataCon, Var_OraCon and Var_SiglaOpCon name
        ''' for name, apart from the CCIAA part. Each has its own column in dtBIL_088, so writing
        ''' one set leaves the other unchanged.
        ''' </summary>
        Public Property Var_DataCCIAACon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Var_DataCCIAAConColumn), dtBIL_088.Var_DataCCIAAConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.Var_DataCCIAAConColumn), Value, dtBIL_088.Var_DataCCIAAConColumn.ColumnName)
            End Set
        End Property

        Public Property Var_OraCCIAACon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Var_OraCCIAAConColumn), dtBIL_088.Var_OraCCIAAConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.Var_OraCCIAAConColumn), Value, dtBIL_088.Var_OraCCIAAConColumn.ColumnName)
            End Set
        End Property

        Public Property Var_SiglaOpCCIAACon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Var_SiglaOpCCIAAConColumn), dtBIL_088.Var_SiglaOpCCIAAConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.Var_SiglaOpCCIAAConColumn), Value, dtBIL_088.Var_SiglaOpCCIAAConColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' LavDocWordFinitoCon is a String, not a Boolean, so any flag convention for its text is
        ''' left to callers.
        ''' </summary>
        Public Property LavDocWordFinitoCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.LavDocWordFinitoConColumn), dtBIL_088.LavDocWordFinitoConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.LavDocWordFinitoConColumn), Value, dtBIL_088.LavDocWordFinitoConColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The five WGenCon properties from here to the end share one shape. Adding another such
        ''' column means adding its Column member to dtBIL_088 and copying this getter and setter
        ''' with GetFieldString and SetField.
        ''' </summary>
        Public Property BilancioWGenCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.BilancioWGenConColumn), dtBIL_088.BilancioWGenConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.BilancioWGenConColumn), Value, dtBIL_088.BilancioWGenConColumn.ColumnName)
            End Set
        End Property

        Public Property NotaInteWGenCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.NotaInteWGenConColumn), dtBIL_088.NotaInteWGenConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.NotaInteWGenConColumn), Value, dtBIL_088.NotaInteWGenConColumn.ColumnName)
            End Set
        End Property

        Public Property RelaGestWGenCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RelaGestWGenConColumn), dtBIL_088.RelaGestWGenConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.RelaGestWGenConColumn), Value, dtBIL_088.RelaGestWGenConColumn.ColumnName)
            End Set
        End Property

        Public Property RelaCollWGenCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RelaCollWGenConColumn), dtBIL_088.RelaCollWGenConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.RelaCollWGenConColumn), Value, dtBIL_088.RelaCollWGenConColumn.ColumnName)
            End Set
        End Property

        Public Property RelaReviWGenCon() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RelaReviWGenConColumn), dtBIL_088.RelaReviWGenConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' As in every setter, the value reaches the row only through SetField, so whatever
                ' SetField does on a write applies to this column too.
                SetField(Me(dtBIL_088.RelaReviWGenConColumn), Value, dtBIL_088.RelaReviWGenConColumn.ColumnName)
            End Set
        End Property

#End Region

#End Region

    End Class

End Class
