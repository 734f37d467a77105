Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760
    Inherits DataSetBase

    Partial Public Class _760_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each checklist item is stored as two separate String columns, one for Yes and one for
        ''' No. Nothing in this class keeps them exclusive: setting one leaves the other untouched,
        ''' so a row can hold both answers or neither. Any rule tying a pair together has to be
        ''' enforced by the caller or the table.
        ''' </summary>
        Public Property ChkLstI_LibroInveYes() As String
            Get
                ' The column name comes from the column object at run time rather than from a
                ' literal. It therefore stays in step with the table definition when the helper
                ' needs the field's name alongside bridator value.
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_LibroInveYesColumn), Me.dt760_088.ChkLstI_LibroInveYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Me.Item(...) passes the row's current value for the column, not the column
                ' object. If SetField declares that parameter ByRef, Visual Basic writes the
                ' result back through the row's Item property after the call, and putting a local
                ' variable in bridator place would then stop the row from changing. Every setter in
                ' this class follows the same pattern, so a change here applies to all of them.
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_LibroInveYesColumn), Value, Me.dt760_088.ChkLstI_LibroInveYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Counterpart of ChkLstI_LibroInveYes, backed by its own column. Reading one of the pair
        ''' tells nothing about the other, so a caller that needs a single answer must read both and
        ''' decide how to treat a pair that is empty or set twice.
        ''' </summary>
        Public Property ChkLstI_LibroInveNo() As String
            Get
                ' Both arguments must come from the same column object. If an edit changes only
                ' one of them, the value is read from one column while the helper is given another
                ' column's name, and the build still succeeds.
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_LibroInveNoColumn), Me.dt760_088.ChkLstI_LibroInveNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Value is passed on as given: the setter neither trims nor maps it, so the column
                ' receives exactly the text the caller uses to mark an answer.
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_LibroInveNoColumn), Value, Me.dt760_088.ChkLstI_LibroInveNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Every checklist item follows the same pattern of a stem ending in Yes or No, each backed
        ''' by a column of the same name on dt760_088. Adding an item therefore means adding two
        ''' properties and two columns in step.
        ''' </summary>
        Public Property ChkLstI_ScritContYes() As String
            Get
                ' With Option Strict Off, the Object returned by Me.Item is converted late to
                ' whatever the helper's parameter expects. A type mismatch therefore surfaces as a
                ' run-time error on this line rather than at build time.
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_ScritContYesColumn), Me.dt760_088.ChkLstI_ScritContYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writing Yes leaves ChkLstI_ScritContNo as it was. If the row already holds a
                ' value in ScritContNo and a caller then sets ScritContYes, both columns now hold
                ' values until the caller also clears the No side.
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_ScritContYesColumn), Value, Me.dt760_088.ChkLstI_ScritContYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_ScritContNo() As String
            Get
                ' The row object keeps no cached copy. Each get reads the column again, so a
                ' change made through the table or through another accessor is visible on the next
                ' read.
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_ScritContNoColumn), Me.dt760_088.ChkLstI_ScritContNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_ScritContNoColumn), Value, Me.dt760_088.ChkLstI_ScritContNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This accessor does not decide what an unset column returns, whether Nothing, an empty
        ''' string or something else; GetFieldString decides it. Callers testing for "no answer"
        ''' should rely on that helper's behaviour, not on anything here.
        ''' </summary>
        Public Property ChkLstI_RegScrittYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_RegScrittYesColumn), Me.dt760_088.ChkLstI_RegScrittYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Setting RegScrittYes and RegScrittNo one after the other makes two separate
                ' writes. Anything that observes the row between the two calls sees a state in
                ' which only one of them has changed.
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_RegScrittYesColumn), Value, Me.dt760_088.ChkLstI_RegScrittYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_RegScrittNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_RegScrittNoColumn), Me.dt760_088.ChkLstI_RegScrittNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_RegScrittNoColumn), Value, Me.dt760_088.ChkLstI_RegScrittNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Nothing in this class links the DepBil pair to neighbouring items. Each item is exposed
        ''' on its own, so a rule across items, such as requiring every item to be answered, would
        ''' have to be enforced by the caller.
        ''' </summary>
        Public Property ChkLstI_DepBilYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_DepBilYesColumn), Me.dt760_088.ChkLstI_DepBilYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_DepBilYesColumn), Value, Me.dt760_088.ChkLstI_DepBilYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_DepBilNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_DepBilNoColumn), Me.dt760_088.ChkLstI_DepBilNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_DepBilNoColumn), Value, Me.dt760_088.ChkLstI_DepBilNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_BilIrapYes() As String
            Get
                ' Each call looks up the column object on dt760_088 twice, once for Item and once
                ' for its name. That member must therefore be available whenever this property is
                ' read or written.
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_BilIrapYesColumn), Me.dt760_088.ChkLstI_BilIrapYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_BilIrapYesColumn), Value, Me.dt760_088.ChkLstI_BilIrapYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_BilIrapNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_BilIrapNoColumn), Me.dt760_088.ChkLstI_BilIrapNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_BilIrapNoColumn), Value, Me.dt760_088.ChkLstI_BilIrapNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The DedIrap pair is independent of the BilIrap pair above it. Writing either side of one
        ''' pair leaves all columns of the other pair untouched.
        ''' </summary>
        Public Property ChkLstI_DedIrapYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_DedIrapYesColumn), Me.dt760_088.ChkLstI_DedIrapYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_DedIrapYesColumn), Value, Me.dt760_088.ChkLstI_DedIrapYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_DedIrapNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_DedIrapNoColumn), Me.dt760_088.ChkLstI_DedIrapNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_DedIrapNoColumn), Value, Me.dt760_088.ChkLstI_DedIrapNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_RettFiscIYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_RettFiscIYesColumn), Me.dt760_088.ChkLstI_RettFiscIYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_RettFiscIYesColumn), Value, Me.dt760_088.ChkLstI_RettFiscIYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_RettFiscINo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_RettFiscINoColumn), Me.dt760_088.ChkLstI_RettFiscINoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_RettFiscINoColumn), Value, Me.dt760_088.ChkLstI_RettFiscINoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Both columns of each pair are typed String, so any text the column accepts can be
        ''' stored, not only a yes/no marker. This accessor passes it through unchanged.
        ''' </summary>
        Public Property ChkLstI_CredEmergYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_CredEmergYesColumn), Me.dt760_088.ChkLstI_CredEmergYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_CredEmergYesColumn), Value, Me.dt760_088.ChkLstI_CredEmergYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_CredEmergNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_CredEmergNoColumn), Me.dt760_088.ChkLstI_CredEmergNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_CredEmergNoColumn), Value, Me.dt760_088.ChkLstI_CredEmergNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_CompAnnoYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_CompAnnoYesColumn), Me.dt760_088.ChkLstI_CompAnnoYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_CompAnnoYesColumn), Value, Me.dt760_088.ChkLstI_CompAnnoYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_CompAnnoNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_CompAnnoNoColumn), Me.dt760_088.ChkLstI_CompAnnoNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_CompAnnoNoColumn), Value, Me.dt760_088.ChkLstI_CompAnnoNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ConF24Sal and ConF24Acc are separate items, each with its own pair, four columns in
        ''' total. Setting ConF24SalYes, for example, leaves the other three of those four columns
        ''' unchanged.
        ''' </summary>
        Public Property ChkLstI_ConF24SalYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_ConF24SalYesColumn), Me.dt760_088.ChkLstI_ConF24SalYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_ConF24SalYesColumn), Value, Me.dt760_088.ChkLstI_ConF24SalYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_ConF24SalNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_ConF24SalNoColumn), Me.dt760_088.ChkLstI_ConF24SalNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_ConF24SalNoColumn), Value, Me.dt760_088.ChkLstI_ConF24SalNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_ConF24AccYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_ConF24AccYesColumn), Me.dt760_088.ChkLstI_ConF24AccYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_ConF24AccYesColumn), Value, Me.dt760_088.ChkLstI_ConF24AccYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_ConF24AccNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_ConF24AccNoColumn), Me.dt760_088.ChkLstI_ConF24AccNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_ConF24AccNoColumn), Value, Me.dt760_088.ChkLstI_ConF24AccNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_ContrPosYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_ContrPosYesColumn), Me.dt760_088.ChkLstI_ContrPosYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_ContrPosYesColumn), Value, Me.dt760_088.ChkLstI_ContrPosYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_ContrPosNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_ContrPosNoColumn), Me.dt760_088.ChkLstI_ContrPosNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_ContrPosNoColumn), Value, Me.dt760_088.ChkLstI_ContrPosNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VistoCon is the last item pair before the checklist date. Like the others, its Yes and
        ''' No columns are written only when the caller sets them explicitly.
        ''' </summary>
        Public Property ChkLstI_VistoConYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_VistoConYesColumn), Me.dt760_088.ChkLstI_VistoConYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_VistoConYesColumn), Value, Me.dt760_088.ChkLstI_VistoConYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_VistoConNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_088.ChkLstI_VistoConNoColumn), Me.dt760_088.ChkLstI_VistoConNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_088.ChkLstI_VistoConNoColumn), Value, Me.dt760_088.ChkLstI_VistoConNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The checklist date is held as a String, so this accessor neither parses nor validates
        ''' it. Whatever text the column accepts is stored and returned as is, and code that
        ''' compares or sorts these dates must convert them itself.
        ''' </summary>
        Public Property DatChkLst_Irap() As String
            Get
                ' The date is read through the same GetFieldString call as every answer column. An
                ' unset date therefore comes back in the same form as an unanswered item.
                Return Me.GetFieldString(Me.Item(Me.dt760_088.DatChkLst_IrapColumn), Me.dt760_088.DatChkLst_IrapColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' No answer setter in this class writes the date, and writing the date touches no
                ' answer column. The date reflects the answers only if the caller updates both.
                Me.SetField(Me.Item(Me.dt760_088.DatChkLst_IrapColumn), Value, Me.dt760_088.DatChkLst_IrapColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
