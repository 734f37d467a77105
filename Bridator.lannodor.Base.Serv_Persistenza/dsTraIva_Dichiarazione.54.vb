' Extends the typed row of the IVA_088 table in dsTraIva_Dichiarazione with string properties for
' a checklist, one property per column. Each getter passes the row's current cell and the column's
' name to GetFieldString. Each setter passes the current cell, the new value and the column name
' to SetField. All conversion and writing is left to those two helpers. The properties hold no
' state of their own, so they can be read or written in any order.
Imports System
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports Microsoft.VisualBasic
Imports System.Xml.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

   Partial Public Class _IVA_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each checklist topic is stored as three separate text columns: Yes, No and UnNec. Every
        ''' setter writes only bridator own column, so nothing in this row stops two answers of the same
        ''' topic from being filled at once. Keeping a single answer per topic is left to the code
        ''' that sets them.
        ''' </summary>
        Public Property ChkLst_DocYes() As String
            Get
                ' The cell is looked up through the DataColumn object taken from dtIVA_088, not by
                ' a name string. The name is passed separately, so GetFieldString receives both
                ' the raw value and the column it came from. What an empty or unset cell turns
                ' into is decided inside GetFieldString, not here.
                Return GetFieldString(Me(dtIVA_088.ChkLst_DocYesColumn), dtIVA_088.ChkLst_DocYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Value reaches SetField unchanged, with no trimming and no check of its content.
                ' SetField also receives the cell's current content as its first argument,
                ' alongside the column name.
                SetField(Me(dtIVA_088.ChkLst_DocYesColumn), Value, dtIVA_088.ChkLst_DocYesColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Doc topic uses three columns. A caller that switches an answer from Yes to No has to
        ''' clear ChkLst_DocYes explicitly, because this setter changes only the ChkLst_DocNo cell.
        ''' </summary>
        Public Property ChkLst_DocNo() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_DocNoColumn), dtIVA_088.ChkLst_DocNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_DocNoColumn), Value, dtIVA_088.ChkLst_DocNoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' UnNec is the third answer of each topic. It takes the same route as Yes and No: column
        ''' object, then its ColumnName, then the shared helpers.
        ''' </summary>
        Public Property ChkLst_DocUnNec() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_DocUnNecColumn), dtIVA_088.ChkLst_DocUnNecColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_DocUnNecColumn), Value, dtIVA_088.ChkLst_DocUnNecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Conv topic starts another Yes, No, UnNec triple. The properties differ only in which
        ''' column member of dtIVA_088 they use. Adding a topic therefore needs matching column
        ''' members on that table plus a copy of this three-property block.
        ''' </summary>
        Public Property ChkLst_ConvYes() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_ConvYesColumn), dtIVA_088.ChkLst_ConvYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_ConvYesColumn), Value, dtIVA_088.ChkLst_ConvYesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_ConvNo() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_ConvNoColumn), dtIVA_088.ChkLst_ConvNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_ConvNoColumn), Value, dtIVA_088.ChkLst_ConvNoColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_ConvUnNec() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_ConvUnNecColumn), dtIVA_088.ChkLst_ConvUnNecColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_ConvUnNecColumn), Value, dtIVA_088.ChkLst_ConvUnNecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The column name is read from ColumnName at run time rather than written as text. If a
        ''' column is renamed in the table, the helpers receive the new name with no edit here.
        ''' </summary>
        Public Property ChkLst_AnagYes() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_AnagYesColumn), dtIVA_088.ChkLst_AnagYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_AnagYesColumn), Value, dtIVA_088.ChkLst_AnagYesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_AnagNo() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_AnagNoColumn), dtIVA_088.ChkLst_AnagNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_AnagNoColumn), Value, dtIVA_088.ChkLst_AnagNoColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_AnagUnNec() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_AnagUnNecColumn), dtIVA_088.ChkLst_AnagUnNecColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_AnagUnNecColumn), Value, dtIVA_088.ChkLst_AnagUnNecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Rapp properties follow the same pairing. For example, ChkLst_RappNo reads and writes
        ''' ChkLst_RappNoColumn, and that column's own name goes to the helper.
        ''' </summary>
        Public Property ChkLst_RappYes() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_RappYesColumn), dtIVA_088.ChkLst_RappYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_RappYesColumn), Value, dtIVA_088.ChkLst_RappYesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_RappNo() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_RappNoColumn), dtIVA_088.ChkLst_RappNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_RappNoColumn), Value, dtIVA_088.ChkLst_RappNoColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_RappUnNec() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_RappUnNecColumn), dtIVA_088.ChkLst_RappUnNecColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_RappUnNecColumn), Value, dtIVA_088.ChkLst_RappUnNecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each property name equals its column member's name minus the Column suffix. For example,
        ''' ChkLst_TraDaF24Yes uses ChkLst_TraDaF24YesColumn in three places. The compiler cannot
        ''' tell if one of those three points at another topic's column, so check all three when
        ''' copying a block.
        ''' </summary>
        Public Property ChkLst_TraDaF24Yes() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_TraDaF24YesColumn), dtIVA_088.ChkLst_TraDaF24YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_TraDaF24YesColumn), Value, dtIVA_088.ChkLst_TraDaF24YesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_TraDaF24No() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_TraDaF24NoColumn), dtIVA_088.ChkLst_TraDaF24NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_TraDaF24NoColumn), Value, dtIVA_088.ChkLst_TraDaF24NoColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_TraDaF24UnNec() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_TraDaF24UnNecColumn), dtIVA_088.ChkLst_TraDaF24UnNecColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_TraDaF24UnNecColumn), Value, dtIVA_088.ChkLst_TraDaF24UnNecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The TraCont properties behave like the other triples. Reading one cell never looks at
        ''' its sibling columns, so a row where both Yes and No hold text is returned exactly as
        ''' stored.
        ''' </summary>
        Public Property ChkLst_TraContYes() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_TraContYesColumn), dtIVA_088.ChkLst_TraContYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_TraContYesColumn), Value, dtIVA_088.ChkLst_TraContYesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_TraContNo() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_TraContNoColumn), dtIVA_088.ChkLst_TraContNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_TraContNoColumn), Value, dtIVA_088.ChkLst_TraContNoColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_TraContUnNec() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_TraContUnNecColumn), dtIVA_088.ChkLst_TraContUnNecColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_TraContUnNecColumn), Value, dtIVA_088.ChkLst_TraContUnNecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The TraAnti setters write independently, so a caller setting all three TraAnti
        ''' properties triggers three separate SetField calls. Whatever SetField does per call
        ''' happens three times.
        ''' </summary>
        Public Property ChkLst_TraAntiYes() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_TraAntiYesColumn), dtIVA_088.ChkLst_TraAntiYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_TraAntiYesColumn), Value, dtIVA_088.ChkLst_TraAntiYesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_TraAntiNo() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_TraAntiNoColumn), dtIVA_088.ChkLst_TraAntiNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_TraAntiNoColumn), Value, dtIVA_088.ChkLst_TraAntiNoColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_TraAntiUnNec() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_TraAntiUnNecColumn), dtIVA_088.ChkLst_TraAntiUnNecColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_TraAntiUnNecColumn), Value, dtIVA_088.ChkLst_TraAntiUnNecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CompVO follows the same getter and setter shape. The text stored is whatever the caller
        ''' supplies, since no particular marker value for a ticked answer is enforced in this
        ''' class.
        ''' </summary>
        Public Property ChkLst_CompVOYes() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_CompVOYesColumn), dtIVA_088.ChkLst_CompVOYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_CompVOYesColumn), Value, dtIVA_088.ChkLst_CompVOYesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_CompVONo() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_CompVONoColumn), dtIVA_088.ChkLst_CompVONoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_CompVONoColumn), Value, dtIVA_088.ChkLst_CompVONoColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_CompVOUnNec() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_CompVOUnNecColumn), dtIVA_088.ChkLst_CompVOUnNecColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_CompVOUnNecColumn), Value, dtIVA_088.ChkLst_CompVOUnNecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The ISA properties use ChkLst_ISAYesColumn with the same GetFieldString and SetField
        ''' calls, so they inherit the same handling of empty cells and written values as every
        ''' other topic.
        ''' </summary>
        Public Property ChkLst_ISAYes() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_ISAYesColumn), dtIVA_088.ChkLst_ISAYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_ISAYesColumn), Value, dtIVA_088.ChkLst_ISAYesColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ChkLst_ISANo writes only its own column. Setting it leaves ChkLst_ISAYes untouched, just
        ''' as the other No setters leave their Yes columns as they were.
        ''' </summary>
        Public Property ChkLst_ISANo() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_ISANoColumn), dtIVA_088.ChkLst_ISANoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_ISANoColumn), Value, dtIVA_088.ChkLst_ISANoColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
