Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase
    
    Partial Public Class _760_005Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' The bolNegative flag is handed to GetFieldlong unchanged. How negative amounts are
        ''' treated is decided there, so every column in this row follows the same rule.
        ''' </summary>
        Public ReadOnly Property S10PresPer(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell is read through the DataRow indexer before GetFieldlong runs. On a
                ' deleted row this throws DeletedRowInaccessibleException, so none of these
                ' getters can be used on rows already marked for deletion.
                Return GetFieldlong(Me(Me.dt760_005.S10PresPerColumn), Me.dt760_005.S10PresPerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The parameterless getter always passes False, so S10LimMan gives the same result as
        ''' S10LimMan(False). Callers that want the other handling of negatives must use the
        ''' overload.
        ''' </summary>
        Public Property S10LimMan() As Long
            Get
                ' Me(column) returns Object, so a null cell reaches GetFieldlong as DBNull.Value
                ' rather than Nothing, and turning that into a Long is left to the helper.
                Return GetFieldlong(Me(Me.dt760_005.S10LimManColumn), Me.dt760_005.S10LimManColumn.ColumnName, False)
            End Get
            Set
                ' The property type is Long and Option Strict is Off, so a caller may assign a
                ' Double or a String and VB converts it implicitly. Doubles are rounded to the
                ' nearest even value, so 2.5 is stored as 2 and 3.5 as 4. Values outside the Long
                ' range raise OverflowException before SetField is reached.
                Me.SetField(Me(Me.dt760_005.S10LimManColumn), value, Me.dt760_005.S10LimManColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The two S10LimMan properties differ only in their parameter list. A bare reference
        ''' without arguments binds to the read/write version, and only that version can be
        ''' assigned.
        ''' </summary>
        Public ReadOnly Property S10LimMan(ByVal bolNegative As Boolean) As Long
            Get
                ' This reads the same cell as the parameterless getter and only the flag differs,
                ' so S10LimMan and S10LimMan(False) read one value and cannot disagree.
                Return GetFieldlong(Me(Me.dt760_005.S10LimManColumn), Me.dt760_005.S10LimManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S10Lim() As Long
            Get
                ' The indexer is called without a DataRowVersion, so while BeginEdit is open on
                ' the row it returns the proposed value; otherwise it returns the current value. A
                ' read in the middle of an edit therefore sees the uncommitted number.
                Return GetFieldlong(Me(Me.dt760_005.S10LimColumn), Me.dt760_005.S10LimColumn.ColumnName, False)
            End Get
            Set
                ' SetField gets three arguments in this order: the value now in the cell, the new
                ' value, and the column name. Both the old and the new value reach the helper in
                ' one call.
                Me.SetField(Me(Me.dt760_005.S10LimColumn), value, Me.dt760_005.S10LimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S10Lim(ByVal bolNegative As Boolean) As Long
            Get
                ' This takes no part in writing. An assignment always goes through the
                ' parameterless S10Lim, whatever flag a reader later passes here.
                Return GetFieldlong(Me(Me.dt760_005.S10LimColumn), Me.dt760_005.S10LimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S11PresPer() As Long
            Get
                ' No row field holds a copy of the value, so each read of S11PresPer goes back to
                ' the DataRow cell and sees any change made since the last read.
                Return GetFieldlong(Me(Me.dt760_005.S11PresPerColumn), Me.dt760_005.S11PresPerColumn.ColumnName, False)
            End Get
            Set
                ' Option Strict is Off, so assigning the String "12" gives 12 before SetField
                ' runs. A String such as "abc" raises InvalidCastException, and SetField is never
                ' called.
                Me.SetField(Me(Me.dt760_005.S11PresPerColumn), value, Me.dt760_005.S11PresPerColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S11PresPer(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S11PresPerColumn), Me.dt760_005.S11PresPerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S11PienaMan() As Long
            Get
                ' S11PienaMan and S11Piena use separate columns. Setting one leaves the other
                ' unchanged in this code.
                Return GetFieldlong(Me(Me.dt760_005.S11PienaManColumn), Me.dt760_005.S11PienaManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.S11PienaManColumn), value, Me.dt760_005.S11PienaManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S11PienaMan(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is evaluated by the caller and passed through, so one call site can
                ' pick either handling at run time without a second property.
                Return GetFieldlong(Me(Me.dt760_005.S11PienaManColumn), Me.dt760_005.S11PienaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S11Piena() As Long
            Get
                ' The getter only reads. Nothing here writes to the row when a value is fetched,
                ' so reading S11Piena never changes the row's RowState.
                Return GetFieldlong(Me(Me.dt760_005.S11PienaColumn), Me.dt760_005.S11PienaColumn.ColumnName, False)
            End Get
            Set
                ' Assigning Nothing to this Long property gives 0, so SetField receives 0 and not
                ' DBNull. These setters cannot put a null into the cell.
                Me.SetField(Me(Me.dt760_005.S11PienaColumn), value, Me.dt760_005.S11PienaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S11Piena(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S11PienaColumn), Me.dt760_005.S11PienaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each call names bridator column twice: once as the column object and once as ColumnName. When
        ''' copying this pattern for a new field, change both together, or the helper will be given
        ''' a value from one column under the name of another.
        ''' </summary>
        Public Property RF_Z() As Long
            Get
                ' The DataRow indexer requires the column object to belong to this row's table. A
                ' column taken from another table raises ArgumentException before GetFieldlong
                ' runs.
                Return GetFieldlong(Me(Me.dt760_005.RF_ZColumn), Me.dt760_005.RF_ZColumn.ColumnName, False)
            End Get
            Set
                ' The old value is read with the default version. Two assignments to RF_Z inside
                ' one BeginEdit therefore pass the first assigned number as the old value to the
                ' second SetField call.
                Me.SetField(Me(Me.dt760_005.RF_ZColumn), value, Me.dt760_005.RF_ZColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RF_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.RF_ZColumn), Me.dt760_005.RF_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RG_Z() As Long
            Get
                ' RG_Z follows RF_Z exactly and differs only in its column, so every rule for RF_Z
                ' holds here.
                Return GetFieldlong(Me(Me.dt760_005.RG_ZColumn), Me.dt760_005.RG_ZColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.RG_ZColumn), value, Me.dt760_005.RG_ZColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RG_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.RG_ZColumn), Me.dt760_005.RG_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DiCuiIll_Z() As Long
            Get
                ' The default getter passes the literal False. A caller that needs the other
                ' handling of negatives for DiCuiIll_Z must call DiCuiIll_Z(True).
                Return GetFieldlong(Me(Me.dt760_005.DiCuiIll_ZColumn), Me.dt760_005.DiCuiIll_ZColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.DiCuiIll_ZColumn), value, Me.dt760_005.DiCuiIll_ZColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DiCuiIll_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.DiCuiIll_ZColumn), Me.dt760_005.DiCuiIll_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotAgevAcc_Z() As Long
            Get
                ' The column is looked up through dt760_005 twice on each call: once for the cell
                ' and once for its name. The two lookups must name the same column.
                Return GetFieldlong(Me(Me.dt760_005.TotAgevAcc_ZColumn), Me.dt760_005.TotAgevAcc_ZColumn.ColumnName, False)
            End Get
            Set
                ' If a Double such as 1.5 is assigned, it becomes 2 before it reaches SetField.
                ' The helper only ever sees the converted Long.
                Me.SetField(Me(Me.dt760_005.TotAgevAcc_ZColumn), value, Me.dt760_005.TotAgevAcc_ZColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotAgevAcc_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.TotAgevAcc_ZColumn), Me.dt760_005.TotAgevAcc_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RH16_Z() As Long
            Get
                ' RH16_Z is read from its own column. The ReddEsRH_Z and ReddEsRH_ZTrust
                ' properties further down use different columns.
                Return GetFieldlong(Me(Me.dt760_005.RH16_ZColumn), Me.dt760_005.RH16_ZColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.RH16_ZColumn), value, Me.dt760_005.RH16_ZColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RH16_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.RH16_ZColumn), Me.dt760_005.RH16_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotDiff_Z() As Long
            Get
                ' TotDiff_Z and TotDiffTrust_Z are separate columns. Writing one does not update
                ' the other here, so keeping them consistent is up to the callers.
                Return GetFieldlong(Me(Me.dt760_005.TotDiff_ZColumn), Me.dt760_005.TotDiff_ZColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.TotDiff_ZColumn), value, Me.dt760_005.TotDiff_ZColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotDiff_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.TotDiff_ZColumn), Me.dt760_005.TotDiff_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotDiffTrust_Z() As Long
            Get
                ' The Trust suffix sits after _Z in some names and before it in others, for
                ' example TotDiffTrust_Z and ReddEsRF_ZTrust. Match each name exactly as written.
                Return GetFieldlong(Me(Me.dt760_005.TotDiffTrust_ZColumn), Me.dt760_005.TotDiffTrust_ZColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.TotDiffTrust_ZColumn), value, Me.dt760_005.TotDiffTrust_ZColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotDiffTrust_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.TotDiffTrust_ZColumn), Me.dt760_005.TotDiffTrust_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddEsRF_Z() As Long
            Get
                ' ReddEsRF_Z reads its own column, separate from RF_Z. Setting RF_Z does not
                ' change this value in this code.
                Return GetFieldlong(Me(Me.dt760_005.ReddEsRF_ZColumn), Me.dt760_005.ReddEsRF_ZColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.ReddEsRF_ZColumn), value, Me.dt760_005.ReddEsRF_ZColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddEsRF_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.ReddEsRF_ZColumn), Me.dt760_005.ReddEsRF_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddEsRF_ZTrust() As Long
            Get
                ' The read/write and flagged forms of ReddEsRF_ZTrust both read
                ' ReddEsRF_ZTrustColumn, so only the flag sets them apart.
                Return GetFieldlong(Me(Me.dt760_005.ReddEsRF_ZTrustColumn), Me.dt760_005.ReddEsRF_ZTrustColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.ReddEsRF_ZTrustColumn), value, Me.dt760_005.ReddEsRF_ZTrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddEsRF_ZTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.ReddEsRF_ZTrustColumn), Me.dt760_005.ReddEsRF_ZTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddEsRG_Z() As Long
            Get
                ' ReddEsRG_Z comes in the same read/write plus flagged pair as the other columns,
                ' and the same indexer and version rules apply.
                Return GetFieldlong(Me(Me.dt760_005.ReddEsRG_ZColumn), Me.dt760_005.ReddEsRG_ZColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.ReddEsRG_ZColumn), value, Me.dt760_005.ReddEsRG_ZColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddEsRG_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.ReddEsRG_ZColumn), Me.dt760_005.ReddEsRG_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddEsRG_ZTrust() As Long
            Get
                ' This property reads only the Trust column for RG. It has no link to ReddEsRG_Z.
                Return GetFieldlong(Me(Me.dt760_005.ReddEsRG_ZTrustColumn), Me.dt760_005.ReddEsRG_ZTrustColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.ReddEsRG_ZTrustColumn), value, Me.dt760_005.ReddEsRG_ZTrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddEsRG_ZTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.ReddEsRG_ZTrustColumn), Me.dt760_005.ReddEsRG_ZTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddEsRH_Z() As Long
            Get
                ' ReddEsRH_Z has its own column. Its flagged overload below reads the same cell
                ' and passes the caller's flag.
                Return GetFieldlong(Me(Me.dt760_005.ReddEsRH_ZColumn), Me.dt760_005.ReddEsRH_ZColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.ReddEsRH_ZColumn), value, Me.dt760_005.ReddEsRH_ZColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddEsRH_Z(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged overload is ReadOnly, so an assignment with an argument, such as
                ' ReddEsRH_Z(True) = 5, does not compile.
                Return GetFieldlong(Me(Me.dt760_005.ReddEsRH_ZColumn), Me.dt760_005.ReddEsRH_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This read/write pair follows the same rules as the others. The cell is read before
        ''' writing, so a deleted row fails here as well.
        ''' </summary>
        Public Property ReddEsRH_ZTrust() As Long
            Get
                ' As with the other parameterless getters, False is fixed here, so the result
                ' matches what a flagged call with False would give.
                Return GetFieldlong(Me(Me.dt760_005.ReddEsRH_ZTrustColumn), Me.dt760_005.ReddEsRH_ZTrustColumn.ColumnName, False)
            End Get
            Set
                ' The new value reaches SetField together with the column name taken from
                ' ReddEsRH_ZTrustColumn. The helper is told which column it is writing only
                ' through that name.
                Me.SetField(Me(Me.dt760_005.ReddEsRH_ZTrustColumn), value, Me.dt760_005.ReddEsRH_ZTrustColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
