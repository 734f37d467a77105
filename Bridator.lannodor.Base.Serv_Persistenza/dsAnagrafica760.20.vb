Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Each checklist item is held as three separate string columns, Yes, No and UnNec, with
        ''' one property per column. Nothing in this class ties the three together, so keeping a
        ''' single answer per item is up to the caller.
        ''' </summary>
        Public Property ChkLst_PagheYes() As String
            Get
                ' For a column with no value, Me(column) yields DBNull.Value, not Nothing, so
                ' GetFieldString receives DBNull for an unanswered field. On a deleted row the
                ' indexer throws DeletedRowInaccessibleException before GetFieldString runs.
                Return GetFieldString(Me(dt760_088.ChkLst_PagheYesColumn), dt760_088.ChkLst_PagheYesColumn.ColumnName)
            End Get
            Set
                ' The current stored value is read before writing. Setting a property on a deleted
                ' row therefore also throws DeletedRowInaccessibleException, and SetField is never
                ' reached. Value is passed on unchanged, with no check made here.
                SetField(Me(dt760_088.ChkLst_PagheYesColumn), value, dt760_088.ChkLst_PagheYesColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with ChkLst_PagheYes above. Changing the Paghe answer from Yes to No takes two
        ''' writes: one here, and one that clears the Yes property, since this setter touches only
        ''' its own column.
        ''' </summary>
        Public Property ChkLst_PagheNo() As String
            Get
                ' The value handed to GetFieldString is the raw object taken from the row, so any
                ' conversion to String, including what happens for DBNull, is left to
                ' GetFieldString and not done by this property.
                Return GetFieldString(Me(dt760_088.ChkLst_PagheNoColumn), dt760_088.ChkLst_PagheNoColumn.ColumnName)
            End Get
            Set
                ' Both arguments come from the same column object: the row indexer supplies what
                ' the field holds and ColumnName supplies its label, so SetField receives a stored
                ' value and the name that belong together.
                SetField(Me(dt760_088.ChkLst_PagheNoColumn), value, dt760_088.ChkLst_PagheNoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in this class treats UnNec, or any other answer, as a default when all three
        ''' Paghe columns are empty.
        ''' </summary>
        Public Property ChkLst_PagheUnNec() As String
            Get
                ' The row indexer reads the Default row version, which is the proposed value while
                ' an edit opened with BeginEdit is pending. Inside an edit this getter therefore
                ' sees the uncommitted value, not the one from before BeginEdit.
                Return GetFieldString(Me(dt760_088.ChkLst_PagheUnNecColumn), dt760_088.ChkLst_PagheUnNecColumn.ColumnName)
            End Get
            Set
                ' ColumnName is read from the column object on every call, so renaming the column
                ' on the table changes the name handed to SetField without any edit to this
                ' property.
                SetField(Me(dt760_088.ChkLst_PagheUnNecColumn), value, dt760_088.ChkLst_PagheUnNecColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The same three-column pattern repeats for every item below. A new item needs bridator three
        ''' columns on the table and three properties here. The getter and setter of each property
        ''' must name the same column, since a mismatch reads one field and writes another without
        ''' complaint.
        ''' </summary>
        Public Property ChkLst_TraInF24Yes() As String
            Get
                ' Within one call, the indexer argument and the name argument must refer to the
                ' same column. If they differ, the value read is paired with another field's name.
                Return GetFieldString(Me(dt760_088.ChkLst_TraInF24YesColumn), dt760_088.ChkLst_TraInF24YesColumn.ColumnName)
            End Get
            Set
                ' Writing the Yes column leaves TraInF24No and TraInF24UnNec as they were. For
                ' example, after setting No and then Yes, both columns hold values until the
                ' caller clears No.
                SetField(Me(dt760_088.ChkLst_TraInF24YesColumn), value, dt760_088.ChkLst_TraInF24YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraInF24No() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_TraInF24NoColumn), dt760_088.ChkLst_TraInF24NoColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_088.ChkLst_TraInF24NoColumn), value, dt760_088.ChkLst_TraInF24NoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The three TraInF24 properties differ only in the column they name. A reader that wants
        ''' the chosen answer has to check all three and decide what to do if more than one is
        ''' filled.
        ''' </summary>
        Public Property ChkLst_TraInF24UnNec() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_TraInF24UnNecColumn), dt760_088.ChkLst_TraInF24UnNecColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_088.ChkLst_TraInF24UnNecColumn), value, dt760_088.ChkLst_TraInF24UnNecColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The Yes, No and UnNec suffixes exist only in the column names. This property does not
        ''' compare the stored text with its suffix.
        ''' </summary>
        Public Property ChkLst_ImpTelYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_ImpTelYesColumn), dt760_088.ChkLst_ImpTelYesColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_088.ChkLst_ImpTelYesColumn), value, dt760_088.ChkLst_ImpTelYesColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Every getter goes through the row indexer. If the column no longer belongs to the row's
        ''' table, the indexer throws ArgumentException before GetFieldString is called.
        ''' </summary>
        Public Property ChkLst_ImpTelNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_ImpTelNoColumn), dt760_088.ChkLst_ImpTelNoColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_088.ChkLst_ImpTelNoColumn), value, dt760_088.ChkLst_ImpTelNoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' UnNec has its own column rather than being inferred from Yes and No both being empty. An
        ''' item marked UnNec and one never answered differ only in whether this column holds a
        ''' value.
        ''' </summary>
        Public Property ChkLst_ImpTelUnNec() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_ImpTelUnNecColumn), dt760_088.ChkLst_ImpTelUnNecColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_088.ChkLst_ImpTelUnNecColumn), value, dt760_088.ChkLst_ImpTelUnNecColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' These ImpTel_I columns are distinct from the ImpTel columns above. The two sets are read
        ''' and written independently of each other.
        ''' </summary>
        Public Property ChkLst_ImpTel_IYes() As String
            Get
                ' ImpTel_I is located through its own column objects on dt760_088. Pointing this
                ' property at an ImpTel column would still compile and run, but would read and
                ' write the other item.
                Return GetFieldString(Me(dt760_088.ChkLst_ImpTel_IYesColumn), dt760_088.ChkLst_ImpTel_IYesColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_088.ChkLst_ImpTel_IYesColumn), value, dt760_088.ChkLst_ImpTel_IYesColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The name string is only the second argument. The field itself is located solely by the
        ''' column object, so the name cannot redirect which field is read.
        ''' </summary>
        Public Property ChkLst_ImpTel_INo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_ImpTel_INoColumn), dt760_088.ChkLst_ImpTel_INoColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_088.ChkLst_ImpTel_INoColumn), value, dt760_088.ChkLst_ImpTel_INoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Each assignment performs one indexer read and one SetField call, even when the new value
        ''' equals the old one.
        ''' </summary>
        Public Property ChkLst_ImpTel_IUnNec() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_ImpTel_IUnNecColumn), dt760_088.ChkLst_ImpTel_IUnNecColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_088.ChkLst_ImpTel_IUnNecColumn), value, dt760_088.ChkLst_ImpTel_IUnNecColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' AbLas stands apart from the items before and after it. Setting its answer does not clear
        ''' or change any ImpTel or Lett column.
        ''' </summary>
        Public Property ChkLst_AbLasYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_AbLasYesColumn), dt760_088.ChkLst_AbLasYesColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_088.ChkLst_AbLasYesColumn), value, dt760_088.ChkLst_AbLasYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AbLasNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_AbLasNoColumn), dt760_088.ChkLst_AbLasNoColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_088.ChkLst_AbLasNoColumn), value, dt760_088.ChkLst_AbLasNoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' To mark AbLas as not needed, a caller sets this property and also clears Yes or No if
        ''' either was filled before. Otherwise the row holds two answers for AbLas.
        ''' </summary>
        Public Property ChkLst_AbLasUnNec() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_AbLasUnNecColumn), dt760_088.ChkLst_AbLasUnNecColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_088.ChkLst_AbLasUnNecColumn), value, dt760_088.ChkLst_AbLasUnNecColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The properties use explicit Get and Set blocks with no backing field, so every read and
        ''' write goes through the row indexer and the base methods. No value is cached in this
        ''' class.
        ''' </summary>
        Public Property ChkLst_LettYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_LettYesColumn), dt760_088.ChkLst_LettYesColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_088.ChkLst_LettYesColumn), value, dt760_088.ChkLst_LettYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LettNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_LettNoColumn), dt760_088.ChkLst_LettNoColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_088.ChkLst_LettNoColumn), value, dt760_088.ChkLst_LettNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LettUnNec() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_LettUnNecColumn), dt760_088.ChkLst_LettUnNecColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_088.ChkLst_LettUnNecColumn), value, dt760_088.ChkLst_LettUnNecColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Lett, LettSal and LettAcc each have their own three columns. Setting one of these items
        ''' leaves the other two unchanged.
        ''' </summary>
        Public Property ChkLst_LettSalYes() As String
            Get
                ' The LettSal columns are reached only through these three properties in this
                ' class. Code that fills Lett must set LettSal separately if both items apply.
                Return GetFieldString(Me(dt760_088.ChkLst_LettSalYesColumn), dt760_088.ChkLst_LettSalYesColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_088.ChkLst_LettSalYesColumn), value, dt760_088.ChkLst_LettSalYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LettSalNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_LettSalNoColumn), dt760_088.ChkLst_LettSalNoColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_088.ChkLst_LettSalNoColumn), value, dt760_088.ChkLst_LettSalNoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Example: setting LettSalYes and then LettSalUnNec leaves two filled LettSal columns, and
        ''' reading this property shows only the UnNec one.
        ''' </summary>
        Public Property ChkLst_LettSalUnNec() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_LettSalUnNecColumn), dt760_088.ChkLst_LettSalUnNecColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_088.ChkLst_LettSalUnNecColumn), value, dt760_088.ChkLst_LettSalUnNecColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' LettAcc mirrors LettSal column for column. When a block is copied to make a new item,
        ''' both column references in every getter and setter must be renamed, four per property.
        ''' </summary>
        Public Property ChkLst_LettAccYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_LettAccYesColumn), dt760_088.ChkLst_LettAccYesColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_088.ChkLst_LettAccYesColumn), value, dt760_088.ChkLst_LettAccYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LettAccNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_LettAccNoColumn), dt760_088.ChkLst_LettAccNoColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_088.ChkLst_LettAccNoColumn), value, dt760_088.ChkLst_LettAccNoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Last of the Lett-family columns. Clearing the whole LettAcc item means writing all three
        ''' of its properties, since none of them resets the others.
        ''' </summary>
        Public Property ChkLst_LettAccUnNec() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_LettAccUnNecColumn), dt760_088.ChkLst_LettAccUnNecColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_088.ChkLst_LettAccUnNecColumn), value, dt760_088.ChkLst_LettAccUnNecColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Comp ends the list. A new item added after it takes the same three-property shape, and
        ''' this class has no central list to register it in.
        ''' </summary>
        Public Property ChkLst_CompYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_CompYesColumn), dt760_088.ChkLst_CompYesColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_088.ChkLst_CompYesColumn), value, dt760_088.ChkLst_CompYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_CompNo() As String
            Get
                ' This getter consults only this row's CompNo field. No other row, and no other
                ' column of this row, is read here.
                Return GetFieldString(Me(dt760_088.ChkLst_CompNoColumn), dt760_088.ChkLst_CompNoColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_088.ChkLst_CompNoColumn), value, dt760_088.ChkLst_CompNoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other UnNec properties, this one reads and writes a single column and has no
        ''' knowledge of CompYes or CompNo.
        ''' </summary>
        Public Property ChkLst_CompUnNec() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_CompUnNecColumn), dt760_088.ChkLst_CompUnNecColumn.ColumnName)
            End Get
            Set
                ' The setter returns nothing and reports no change to its caller. No validation of
                ' the new value or the row state is done in this property.
                SetField(Me(dt760_088.ChkLst_CompUnNecColumn), value, dt760_088.ChkLst_CompUnNecColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
