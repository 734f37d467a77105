' Exposes typed properties over the columns of one row of the ds760_088 data set, through a
' partial row class nested in a partial data set class. Every getter hands the row's current value
' for a column, together with that column's name, to GetFieldString or GetFieldShort inherited
' from DataRowBase. Every setter hands the new value and the column name to SetField(Of T). Column
' objects are read from dt760_088 on each access, so the properties share no state beyond the row
' itself. Three Short setters (ChkLst_TraImpCalc, Infedele and Infedele_Irap) first test the value
' against a fixed list, and on a miss they show a message box instead of writing.
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_088
    Inherits DataSetBase

#Region "Row Class"
    Partial Public Class _760_088Row
        Inherits DataRowBase

#Region "Private Members"

#End Region

        ''' <summary>
        ''' Text column with no validation in either accessor, so any String is passed straight to
        ''' SetField.
        ''' </summary>
        Public Property PeriodoUtAl() As String
            Get
                ' Both the indexed value and the column's name go to the inherited helper, which
                ' does the conversion to String. How a DBNull value is treated is decided in that
                ' helper, not in this getter.
                Return Me.GetFieldString(Me(dt760_088.PeriodoUtAlColumn), dt760_088.PeriodoUtAlColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writes in this class go only through SetField(Of T) and never assign through the
                ' row indexer directly, so whatever that helper does on a write applies to every
                ' column here.
                Me.SetField(Of String)(Me(dt760_088.PeriodoUtAlColumn), value, dt760_088.PeriodoUtAlColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short column that the setter limits to 0, 1 or 2. The getter applies no such check, so a
        ''' value stored by any other route is returned as it is.
        ''' </summary>
        Public Property ChkLst_TraImpCalc() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_088.ChkLst_TraImpCalcColumn), dt760_088.ChkLst_TraImpCalcColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The test looks for a substring in the text "0|1|2". A value of 2 gives "2",
                ' which is found, so it is stored. A value of 12 gives "12", which is not found
                ' because bars separate the digits, and -1 gives "-1", which is also not found.
                ' The only all-digit substrings are single digits, so exactly 0, 1 and 2 pass.
                If Not ("0|1|2").Contains(value.ToString) Then
                    ' On a rejected value the column keeps bridator previous content and no exception
                    ' is raised, so the caller cannot tell that the assignment was dropped. The
                    ' message box is modal and waits for the user before the setter returns.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ChkLst_TraImpCalc della tabella 760_088", value.ToString))
                Else
                    ' Reached only for an accepted value, which is written to the column
                    ' unchanged.
                    Me.SetField(Of Short)(Me(dt760_088.ChkLst_TraImpCalcColumn), value, dt760_088.ChkLst_TraImpCalcColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Short column with no range check in its setter, so any Short, including zero and
        ''' negatives, is written.
        ''' </summary>
        Public Property NumE_TSezT50() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_088.NumE_TSezT50Column), dt760_088.NumE_TSezT50Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(dt760_088.NumE_TSezT50Column), value, dt760_088.NumE_TSezT50Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Follows the same unchecked Short pattern as NumE_TSezT50.
        ''' </summary>
        Public Property Num_TerRF() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_088.Num_TerRFColumn), dt760_088.Num_TerRFColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(dt760_088.Num_TerRFColumn), value, dt760_088.Num_TerRFColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Also unchecked. It is written independently of Num_TerRF, and neither setter reads or
        ''' adjusts the other column.
        ''' </summary>
        Public Property Num_FabRF() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_088.Num_FabRFColumn), dt760_088.Num_FabRFColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(dt760_088.Num_FabRFColumn), value, dt760_088.Num_FabRFColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' StabOrg and the SocNoRes property below are free-text columns with no validation in
        ''' either accessor.
        ''' </summary>
        Public Property StabOrg() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.StabOrgColumn), dt760_088.StabOrgColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_088.StabOrgColumn), value, dt760_088.StabOrgColumn.ColumnName)
            End Set
        End Property

        Public Property SocNoRes() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.SocNoResColumn), dt760_088.SocNoResColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_088.SocNoResColumn), value, dt760_088.SocNoResColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DicCompilata and DicCompilata_Irap are separate columns, and setting one never changes
        ''' the other.
        ''' </summary>
        Public Property DicCompilata() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.DicCompilataColumn), dt760_088.DicCompilataColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_088.DicCompilataColumn), value, dt760_088.DicCompilataColumn.ColumnName)
            End Set
        End Property

        Public Property DicCompilata_Irap() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.DicCompilata_IrapColumn), dt760_088.DicCompilata_IrapColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_088.DicCompilata_IrapColumn), value, dt760_088.DicCompilata_IrapColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Accepts 0 to 3. The list "0|1|2|3" gives a match only for 0, 1, 2 and 3, so 4 or -3 is
        ''' refused with a message and the column keeps its old value.
        ''' </summary>
        Public Property Infedele() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_088.InfedeleColumn), dt760_088.InfedeleColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1|2|3").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Infedele della tabella 760_088", value.ToString))
                Else
                    Me.SetField(Of Short)(Me(dt760_088.InfedeleColumn), value, dt760_088.InfedeleColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same four-value rule as Infedele, applied to its own column. The message text names
        ''' Infedele_Irap rather than Infedele.
        ''' </summary>
        Public Property Infedele_Irap() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_088.Infedele_IrapColumn), dt760_088.Infedele_IrapColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1|2|3").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Infedele_Irap della tabella 760_088", value.ToString))
                Else
                    Me.SetField(Of Short)(Me(dt760_088.Infedele_IrapColumn), value, dt760_088.Infedele_IrapColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Plain String column with no check. It is independent of the other columns.
        ''' </summary>
        Public Property CollegamentoStudi() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.CollegamentoStudiColumn), dt760_088.CollegamentoStudiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_088.CollegamentoStudiColumn), value, dt760_088.CollegamentoStudiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' StatoMessaggiRedd and StatoMessaggiIrap are Short columns written without any range
        ''' check, unlike the Infedele pair.
        ''' </summary>
        Public Property StatoMessaggiRedd() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_088.StatoMessaggiReddColumn), dt760_088.StatoMessaggiReddColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(dt760_088.StatoMessaggiReddColumn), value, dt760_088.StatoMessaggiReddColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiIrap() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_088.StatoMessaggiIrapColumn), dt760_088.StatoMessaggiIrapColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(dt760_088.StatoMessaggiIrapColumn), value, dt760_088.StatoMessaggiIrapColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The ChkLst_...Yes and ChkLst_...No properties come in pairs backed by separate String
        ''' columns. The setters keep no link within a pair, so storing a value in one leaves its
        ''' partner as it was. Any rule that the two exclude each other must be kept by the caller.
        ''' </summary>
        Public Property ChkLst_LibriContYes() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_LibriContYesColumn), dt760_088.ChkLst_LibriContYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_088.ChkLst_LibriContYesColumn), value, dt760_088.ChkLst_LibriContYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_LibriContNo() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_LibriContNoColumn), dt760_088.ChkLst_LibriContNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_088.ChkLst_LibriContNoColumn), value, dt760_088.ChkLst_LibriContNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same unlinked Yes and No arrangement as the LibriCont pair. Each accessor touches only
        ''' its own column.
        ''' </summary>
        Public Property ChkLst_LibroGiorYes() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_LibroGiorYesColumn), dt760_088.ChkLst_LibroGiorYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_088.ChkLst_LibroGiorYesColumn), value, dt760_088.ChkLst_LibroGiorYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_LibroGiorNo() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_LibroGiorNoColumn), dt760_088.ChkLst_LibroGiorNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_088.ChkLst_LibroGiorNoColumn), value, dt760_088.ChkLst_LibroGiorNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' These hold text, not Booleans. A caller testing for a ticked box has to compare the
        ''' returned String itself.
        ''' </summary>
        Public Property ChkLst_RegBeniYes() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_RegBeniYesColumn), dt760_088.ChkLst_RegBeniYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_088.ChkLst_RegBeniYesColumn), value, dt760_088.ChkLst_RegBeniYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RegBeniNo() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_RegBeniNoColumn), dt760_088.ChkLst_RegBeniNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_088.ChkLst_RegBeniNoColumn), value, dt760_088.ChkLst_RegBeniNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same getter and setter pattern, reading and writing only the LibroInve columns.
        ''' </summary>
        Public Property ChkLst_LibroInveYes() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_LibroInveYesColumn), dt760_088.ChkLst_LibroInveYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_088.ChkLst_LibroInveYesColumn), value, dt760_088.ChkLst_LibroInveYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_LibroInveNo() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_LibroInveNoColumn), dt760_088.ChkLst_LibroInveNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_088.ChkLst_LibroInveNoColumn), value, dt760_088.ChkLst_LibroInveNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The ScritCont pair follows the same rules. Clearing one side requires an explicit
        ''' assignment to that property.
        ''' </summary>
        Public Property ChkLst_ScritContYes() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_ScritContYesColumn), dt760_088.ChkLst_ScritContYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_088.ChkLst_ScritContYesColumn), value, dt760_088.ChkLst_ScritContYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ScritContNo() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_ScritContNoColumn), dt760_088.ChkLst_ScritContNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_088.ChkLst_ScritContNoColumn), value, dt760_088.ChkLst_ScritContNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each accessor names its column twice, once in the indexer and once through ColumnName.
        ''' Both must refer to the same column.
        ''' </summary>
        Public Property ChkLst_RegScrittYes() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_RegScrittYesColumn), dt760_088.ChkLst_RegScrittYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_088.ChkLst_RegScrittYesColumn), value, dt760_088.ChkLst_RegScrittYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RegScrittNo() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_RegScrittNoColumn), dt760_088.ChkLst_RegScrittNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_088.ChkLst_RegScrittNoColumn), value, dt760_088.ChkLst_RegScrittNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last pair of the row. A new column added here needs the same getter and setter shape,
        ''' with the matching column taken from dt760_088.
        ''' </summary>
        Public Property ChkLst_DepBilYes() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_DepBilYesColumn), dt760_088.ChkLst_DepBilYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_088.ChkLst_DepBilYesColumn), value, dt760_088.ChkLst_DepBilYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_DepBilNo() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_DepBilNoColumn), dt760_088.ChkLst_DepBilNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' If the indexer and the name argument referred to different columns, SetField
                ' would receive one column's value with another column's name.
                Me.SetField(Of String)(Me(dt760_088.ChkLst_DepBilNoColumn), value, dt760_088.ChkLst_DepBilNoColumn.ColumnName)
            End Set
        End Property

    End Class
#End Region

End Class
