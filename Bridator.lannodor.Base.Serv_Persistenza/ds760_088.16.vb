Partial Public Class ds760_088
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each checklist question is stored as two separate String columns, one for the yes answer
        ''' and one for the no answer. No accessor here checks or clears the opposite column, so
        ''' both cells of a pair can hold a value at once. Keeping a pair consistent is up to the
        ''' caller; reading one property says nothing about bridator partner.
        ''' </summary>
        Public Property ChkLstI_LibriContNo() As String
            Get
                ' Reading goes through the base-class helper instead of casting Me(column)
                ' directly. Whatever happens when the cell holds DBNull is therefore decided by
                ' GetFieldString for every getter alike. The column name is passed alongside the
                ' column object.
                Return GetFieldString(Me(dt760_088.ChkLstI_LibriContNoColumn), dt760_088.ChkLstI_LibriContNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writing goes through SetField in the base class with the same column and name as
                ' the getter. Assigning Me(column) directly in one setter would make it behave
                ' differently from all the others.
                SetField(Me(dt760_088.ChkLstI_LibriContNoColumn), value, dt760_088.ChkLstI_LibriContNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' To add a checklist item, copy one of these pairs and change all four column references
        ''' together. The getter and setter must name the same column object; otherwise the property
        ''' would read one cell and write another without raising any error.
        ''' </summary>
        Public Property ChkLstI_LibroGiorYes() As String
            Get
                ' The indexer Me(column) reads the cell's current version, so the column object
                ' must belong to this row's table. A column from another table makes the indexer
                ' raise ArgumentException before GetFieldString is ever called.
                Return GetFieldString(Me(dt760_088.ChkLstI_LibroGiorYesColumn), dt760_088.ChkLstI_LibroGiorYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Arguments are evaluated before SetField runs, so every write first reads the
                ' present cell through Me(column). On a row already marked deleted, that read
                ' throws and the new value is never stored.
                SetField(Me(dt760_088.ChkLstI_LibroGiorYesColumn), value, dt760_088.ChkLstI_LibroGiorYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the No half of the LibroGior pair. It is written independently of
        ''' ChkLstI_LibroGiorYes, so withdrawing a yes answer needs a separate write to that
        ''' property as well.
        ''' </summary>
        Public Property ChkLstI_LibroGiorNo() As String
            Get
                ' The name argument is taken at run time from the column's ColumnName rather than
                ' from a literal. If the column is renamed in the table, the name passed here
                ' follows it without any edit to this line.
                Return GetFieldString(Me(dt760_088.ChkLstI_LibroGiorNoColumn), dt760_088.ChkLstI_LibroGiorNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Worked case: to turn a LibroGior answer from yes to no, a caller sets this
                ' property and then separately overwrites ChkLstI_LibroGiorYes. That makes two
                ' SetField calls on two different columns, and stopping after the first leaves
                ' both cells filled.
                SetField(Me(dt760_088.ChkLstI_LibroGiorNoColumn), value, dt760_088.ChkLstI_LibroGiorNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every accessor in this row, RegBeniYes is typed String and passes any text on to
        ''' SetField. Nothing in this class limits the value to a fixed set of markers.
        ''' </summary>
        Public Property ChkLstI_RegBeniYes() As String
            Get
                ' The column object is looked up through dt760_088 on each call, both for the cell
                ' and for its name. No column reference is cached in the row itself.
                Return GetFieldString(Me(dt760_088.ChkLstI_RegBeniYesColumn), dt760_088.ChkLstI_RegBeniYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLstI_RegBeniYesColumn), value, dt760_088.ChkLstI_RegBeniYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RegBeniNo pairs with RegBeniYes above. Because the two go to distinct columns, one row
        ''' can hold four combinations for this item: yes only, no only, both, or neither.
        ''' </summary>
        Public Property ChkLstI_RegBeniNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLstI_RegBeniNoColumn), dt760_088.ChkLstI_RegBeniNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLstI_RegBeniNoColumn), value, dt760_088.ChkLstI_RegBeniNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The LibroInve pair follows the same Get/Set pattern as the pairs around it. Its two
        ''' columns are reached only through these two properties in this class.
        ''' </summary>
        Public Property ChkLstI_LibroInveYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLstI_LibroInveYesColumn), dt760_088.ChkLstI_LibroInveYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' A value written here is what the next read of ChkLstI_LibroInveYes on the same
                ' row goes through GetFieldString with, since both name LibroInveYesColumn.
                SetField(Me(dt760_088.ChkLstI_LibroInveYesColumn), value, dt760_088.ChkLstI_LibroInveYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_LibroInveNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLstI_LibroInveNoColumn), dt760_088.ChkLstI_LibroInveNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter hands value on unchanged. Any trimming, conversion or handling of
                ' Nothing happens inside SetField, not in this property.
                SetField(Me(dt760_088.ChkLstI_LibroInveNoColumn), value, dt760_088.ChkLstI_LibroInveNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_ScritContYes() As String
            Get
                ' Each getter returns String, so a caller testing an answer compares text. This
                ' row offers no Boolean view of a yes or no cell.
                Return GetFieldString(Me(dt760_088.ChkLstI_ScritContYesColumn), dt760_088.ChkLstI_ScritContYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLstI_ScritContYesColumn), value, dt760_088.ChkLstI_ScritContYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_ScritContNo() As String
            Get
                ' Reading ScritContNo never consults ScritContYesColumn. A caller that needs the
                ' item's overall state must read both properties and combine them itself.
                Return GetFieldString(Me(dt760_088.ChkLstI_ScritContNoColumn), dt760_088.ChkLstI_ScritContNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLstI_ScritContNoColumn), value, dt760_088.ChkLstI_ScritContNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_RegScrittYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLstI_RegScrittYesColumn), dt760_088.ChkLstI_RegScrittYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Each setter writes exactly one column. Assigning RegScrittYes leaves every other
                ' property in this class as it was.
                SetField(Me(dt760_088.ChkLstI_RegScrittYesColumn), value, dt760_088.ChkLstI_RegScrittYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_RegScrittNo() As String
            Get
                ' RegScrittNo reads only its own column, through the same helper and column-name
                ' pairing as every getter here.
                Return GetFieldString(Me(dt760_088.ChkLstI_RegScrittNoColumn), dt760_088.ChkLstI_RegScrittNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLstI_RegScrittNoColumn), value, dt760_088.ChkLstI_RegScrittNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_DepBilYes() As String
            Get
                ' DepBil is handled like the items above. The getter returns whatever
                ' GetFieldString yields for DepBilYesColumn, with no extra checks in this
                ' property.
                Return GetFieldString(Me(dt760_088.ChkLstI_DepBilYesColumn), dt760_088.ChkLstI_DepBilYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLstI_DepBilYesColumn), value, dt760_088.ChkLstI_DepBilYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_DepBilNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLstI_DepBilNoColumn), dt760_088.ChkLstI_DepBilNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Setting DepBilNo does not clear DepBilYes. Both writes go through SetField but
                ' touch different columns.
                SetField(Me(dt760_088.ChkLstI_DepBilNoColumn), value, dt760_088.ChkLstI_DepBilNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_BilIrapYes() As String
            Get
                ' BilIrap and DedIrap share part of their names but use separate pairs of columns.
                ' Setting one pair leaves the other untouched.
                Return GetFieldString(Me(dt760_088.ChkLstI_BilIrapYesColumn), dt760_088.ChkLstI_BilIrapYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLstI_BilIrapYesColumn), value, dt760_088.ChkLstI_BilIrapYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_BilIrapNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLstI_BilIrapNoColumn), dt760_088.ChkLstI_BilIrapNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLstI_BilIrapNoColumn), value, dt760_088.ChkLstI_BilIrapNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_DedIrapYes() As String
            Get
                ' This reads DedIrapYesColumn alone. Its value is not derived from the BilIrap
                ' pair above.
                Return GetFieldString(Me(dt760_088.ChkLstI_DedIrapYesColumn), dt760_088.ChkLstI_DedIrapYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLstI_DedIrapYesColumn), value, dt760_088.ChkLstI_DedIrapYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_DedIrapNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLstI_DedIrapNoColumn), dt760_088.ChkLstI_DedIrapNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLstI_DedIrapNoColumn), value, dt760_088.ChkLstI_DedIrapNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_RettFiscIYes() As String
            Get
                ' RettFiscI follows the same single-column read. Its Yes and No cells are fetched
                ' by two separate property calls.
                Return GetFieldString(Me(dt760_088.ChkLstI_RettFiscIYesColumn), dt760_088.ChkLstI_RettFiscIYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLstI_RettFiscIYesColumn), value, dt760_088.ChkLstI_RettFiscIYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_RettFiscINo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLstI_RettFiscINoColumn), dt760_088.ChkLstI_RettFiscINoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' RettFiscINo is written through SetField with its own column and name. The
                ' matching Yes cell keeps its prior content.
                SetField(Me(dt760_088.ChkLstI_RettFiscINoColumn), value, dt760_088.ChkLstI_RettFiscINoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_CredEmergYes() As String
            Get
                ' CredEmerg is read through GetFieldString like every other item. How an empty
                ' cell comes back is therefore the same here as in the pairs above.
                Return GetFieldString(Me(dt760_088.ChkLstI_CredEmergYesColumn), dt760_088.ChkLstI_CredEmergYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLstI_CredEmergYesColumn), value, dt760_088.ChkLstI_CredEmergYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_CredEmergNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLstI_CredEmergNoColumn), dt760_088.ChkLstI_CredEmergNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' A write here changes CredEmergNoColumn only. A caller recording a no answer must
                ' decide separately what to store in CredEmergYes.
                SetField(Me(dt760_088.ChkLstI_CredEmergNoColumn), value, dt760_088.ChkLstI_CredEmergNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_CompAnnoYes() As String
            Get
                ' CompAnnoYes reads its own column. Nothing in this row compares it with
                ' CompAnnoNo.
                Return GetFieldString(Me(dt760_088.ChkLstI_CompAnnoYesColumn), dt760_088.ChkLstI_CompAnnoYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLstI_CompAnnoYesColumn), value, dt760_088.ChkLstI_CompAnnoYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_CompAnnoNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLstI_CompAnnoNoColumn), dt760_088.ChkLstI_CompAnnoNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' CompAnnoNo is the last plain pair before the ConF24 items. Its setter has the
                ' same shape as every setter above.
                SetField(Me(dt760_088.ChkLstI_CompAnnoNoColumn), value, dt760_088.ChkLstI_CompAnnoNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The two ConF24 pairs differ only by the Sal and Acc parts of their names. Each pair has
        ''' bridator own columns, so an answer set on one never shows up on the other.
        ''' </summary>
        Public Property ChkLstI_ConF24SalYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLstI_ConF24SalYesColumn), dt760_088.ChkLstI_ConF24SalYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLstI_ConF24SalYesColumn), value, dt760_088.ChkLstI_ConF24SalYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_ConF24SalNo() As String
            Get
                ' Together with the Acc pair, the ConF24 items use four columns, one per property,
                ' each read by its own getter.
                Return GetFieldString(Me(dt760_088.ChkLstI_ConF24SalNoColumn), dt760_088.ChkLstI_ConF24SalNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLstI_ConF24SalNoColumn), value, dt760_088.ChkLstI_ConF24SalNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_ConF24AccYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLstI_ConF24AccYesColumn), dt760_088.ChkLstI_ConF24AccYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Setting ConF24AccYes writes that one column through SetField, with the name
                ' taken from its ColumnName.
                SetField(Me(dt760_088.ChkLstI_ConF24AccYesColumn), value, dt760_088.ChkLstI_ConF24AccYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_ConF24AccNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLstI_ConF24AccNoColumn), dt760_088.ChkLstI_ConF24AccNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' ConF24AccNo completes the Acc pair. Keeping its value consistent with
                ' ConF24AccYes is left to the caller, as for every pair.
                SetField(Me(dt760_088.ChkLstI_ConF24AccNoColumn), value, dt760_088.ChkLstI_ConF24AccNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This value is set on bridator own column like every other answer; nothing in this row derives
        ''' it from the other items.
        ''' </summary>
        Public Property ChkLstI_ContrPosYes() As String
            Get
                ' This is the last accessor in the row. Like the others, it reads a single column
                ' through GetFieldString, passing the column object and its ColumnName.
                Return GetFieldString(Me(dt760_088.ChkLstI_ContrPosYesColumn), dt760_088.ChkLstI_ContrPosYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writing here changes ContrPosYesColumn alone. The checklist answers above keep
                ' whatever values they already hold.
                SetField(Me(dt760_088.ChkLstI_ContrPosYesColumn), value, dt760_088.ChkLstI_ContrPosYesColumn.ColumnName)
            End Set
        End Property

    End Class


End Class
