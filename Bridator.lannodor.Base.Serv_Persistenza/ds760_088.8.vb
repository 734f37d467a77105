' Adds typed, per-column read and write properties to the nested row class of the ds760_088
' dataset. Each property is a pass-through: it takes its column object from dt760_088, reads the
' raw cell through the row's default indexer, and hands the cell and the column name to a
' base-class helper. Getters return what GetFieldString or GetFieldShort make of the cell, and
' setters leave the write to SetField, so any conversion or empty-cell handling happens in those
' helpers and not here. The properties keep no state besides the row itself and can be called in
' any order. If dt760_088 were Nothing, every accessor would throw a NullReferenceException before
' reaching a helper.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_088
    Inherits DataSetBase
    
    Partial Public Class _760_088Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' First of the M_Rich group. The M_Rich and M_Comp groups share the suffixes NC, MF, MX,
        ''' MR, ME, MC, CC, CN, CK and CS. When a property is copied between the groups, the column
        ''' reference must be changed in both its getter and its setter, or the two accessors would
        ''' address different cells.
        ''' </summary>
        Public Property M_RichNC() As String
            Get
                ' Both arguments come from the same M_RichNCColumn object, so the raw cell and the
                ' name given to the helper always match. The returned String is whatever
                ' GetFieldString makes of that raw cell, including an empty one.
                Return Me.GetFieldString(Me(Me.dt760_088.M_RichNCColumn), Me.dt760_088.M_RichNCColumn.ColumnName)
            End Get
            Set
                ' The cell's current value is read first and passed ahead of the new value, so
                ' SetField receives the old value, the new value and the column name together.
                ' Nothing here assigns the cell directly.
                Me.SetField(Me(Me.dt760_088.M_RichNCColumn), value, Me.dt760_088.M_RichNCColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same shape as M_RichNC with the MF column. Every accessor in this class repeats the
        ''' column reference three times, once for the indexer and once for the name in each
        ''' accessor.
        ''' </summary>
        Public Property M_RichMF() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_RichMFColumn), Me.dt760_088.M_RichMFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_RichMFColumn), value, Me.dt760_088.M_RichMFColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_RichMX() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_RichMXColumn), Me.dt760_088.M_RichMXColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_RichMXColumn), value, Me.dt760_088.M_RichMXColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_RichMR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_RichMRColumn), Me.dt760_088.M_RichMRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_RichMRColumn), value, Me.dt760_088.M_RichMRColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_RichME() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_RichMEColumn), Me.dt760_088.M_RichMEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_RichMEColumn), value, Me.dt760_088.M_RichMEColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The M-prefixed suffixes (MF, MX, MR, ME, MC) end here for M_Rich. The C-prefixed ones
        ''' follow, matching the order used later in the M_Comp group.
        ''' </summary>
        Public Property M_RichMC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_RichMCColumn), Me.dt760_088.M_RichMCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_RichMCColumn), value, Me.dt760_088.M_RichMCColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Reading this property before any value was set still goes through GetFieldString, so the
        ''' result for an unset cell is decided there and not by this class.
        ''' </summary>
        Public Property M_RichCC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_RichCCColumn), Me.dt760_088.M_RichCCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_RichCCColumn), value, Me.dt760_088.M_RichCCColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_RichCN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_RichCNColumn), Me.dt760_088.M_RichCNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_RichCNColumn), value, Me.dt760_088.M_RichCNColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Identical pattern with the CK column. Only the column object differs from its
        ''' neighbours, so an edit to one accessor does not affect any other.
        ''' </summary>
        Public Property M_RichCK() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_RichCKColumn), Me.dt760_088.M_RichCKColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_RichCKColumn), value, Me.dt760_088.M_RichCKColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_RichCS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_RichCSColumn), Me.dt760_088.M_RichCSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_RichCSColumn), value, Me.dt760_088.M_RichCSColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The M_Comp group begins with NF, NX, NR and NE, which the M_Rich group lacks. Code that
        ''' pairs the two groups by suffix must handle these four without an M_Rich partner.
        ''' </summary>
        Public Property M_CompNF() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompNFColumn), Me.dt760_088.M_CompNFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompNFColumn), value, Me.dt760_088.M_CompNFColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_CompNX() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompNXColumn), Me.dt760_088.M_CompNXColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompNXColumn), value, Me.dt760_088.M_CompNXColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_CompNR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompNRColumn), Me.dt760_088.M_CompNRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompNRColumn), value, Me.dt760_088.M_CompNRColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_CompNE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompNEColumn), Me.dt760_088.M_CompNEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompNEColumn), value, Me.dt760_088.M_CompNEColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' M_CompNC is the only one of the N-prefixed M_Comp suffixes that also exists in M_Rich,
        ''' as M_RichNC.
        ''' </summary>
        Public Property M_CompNC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompNCColumn), Me.dt760_088.M_CompNCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompNCColumn), value, Me.dt760_088.M_CompNCColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The M_Comp members from MF onward mirror the M_Rich suffixes one-to-one, each bound to
        ''' its own M_Comp column.
        ''' </summary>
        Public Property M_CompMF() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompMFColumn), Me.dt760_088.M_CompMFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompMFColumn), value, Me.dt760_088.M_CompMFColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_CompMX() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompMXColumn), Me.dt760_088.M_CompMXColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompMXColumn), value, Me.dt760_088.M_CompMXColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_CompMR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompMRColumn), Me.dt760_088.M_CompMRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompMRColumn), value, Me.dt760_088.M_CompMRColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_CompME() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompMEColumn), Me.dt760_088.M_CompMEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompMEColumn), value, Me.dt760_088.M_CompMEColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Writing through this setter changes only M_CompMCColumn. The same-suffix M_RichMC cell
        ''' is left untouched.
        ''' </summary>
        Public Property M_CompMC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompMCColumn), Me.dt760_088.M_CompMCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompMCColumn), value, Me.dt760_088.M_CompMCColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_CompCC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompCCColumn), Me.dt760_088.M_CompCCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompCCColumn), value, Me.dt760_088.M_CompCCColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_CompCN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompCNColumn), Me.dt760_088.M_CompCNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompCNColumn), value, Me.dt760_088.M_CompCNColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_CompCK() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompCKColumn), Me.dt760_088.M_CompCKColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompCKColumn), value, Me.dt760_088.M_CompCKColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Last String property of the M_Comp group. The group's fourteen properties are all read
        ''' with GetFieldString and written with SetField.
        ''' </summary>
        Public Property M_CompCS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompCSColumn), Me.dt760_088.M_CompCSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompCSColumn), value, Me.dt760_088.M_CompCSColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The one Short property in this class. Under Option Strict Off, assigning a wider number
        ''' such as an Integer compiles and is narrowed at run time, so assigning 40000 throws an
        ''' OverflowException, because a Short only holds -32768 to 32767.
        ''' </summary>
        Public Property NumAmm() As Short
            Get
                ' Uses GetFieldShort instead of GetFieldString, so the conversion of the raw cell
                ' to Short is done by that helper.
                Return Me.GetFieldShort(Me(Me.dt760_088.NumAmmColumn), Me.dt760_088.NumAmmColumn.ColumnName)
            End Get
            Set
                ' The Short value goes to the same SetField used by the String properties, so
                ' reconciling it with the column's storage type is left to SetField.
                Me.SetField(Me(Me.dt760_088.NumAmmColumn), value, Me.dt760_088.NumAmmColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The S_Comp fields end in _F and differ only in the single letter before it. Each one
        ''' maps to bridator own column, so the names cannot be derived from one another in a loop over
        ''' the properties.
        ''' </summary>
        Public Property S_CompF_F() As String
            Get
                ' The getter and setter both name S_CompF_FColumn. Because the S_Comp columns
                ' differ by one letter, a mismatched letter between the two accessors would read
                ' one column and write another without any compile error.
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompF_FColumn), Me.dt760_088.S_CompF_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompF_FColumn), value, Me.dt760_088.S_CompF_FColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The S_Comp letters run F, A, B, H, L, T and are not alphabetical, so no property's
        ''' position here can be worked out from its letter.
        ''' </summary>
        Public Property S_CompA_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompA_FColumn), Me.dt760_088.S_CompA_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompA_FColumn), value, Me.dt760_088.S_CompA_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompB_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompB_FColumn), Me.dt760_088.S_CompB_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompB_FColumn), value, Me.dt760_088.S_CompB_FColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same pass-through as the other S_Comp properties, bound to the H column.
        ''' </summary>
        Public Property S_CompH_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompH_FColumn), Me.dt760_088.S_CompH_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompH_FColumn), value, Me.dt760_088.S_CompH_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompL_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompL_FColumn), Me.dt760_088.S_CompL_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompL_FColumn), value, Me.dt760_088.S_CompL_FColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Last accessor of the row class. A column added to dt760_088 gets no typed property until
        ''' one is written here, though the row's indexer can still reach it by its column object.
        ''' </summary>
        Public Property S_CompT_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompT_FColumn), Me.dt760_088.S_CompT_FColumn.ColumnName)
            End Get
            Set
                ' As in every setter above, the column name is passed with the old and new values,
                ' so SetField can tell which field is being written.
                Me.SetField(Me(Me.dt760_088.S_CompT_FColumn), value, Me.dt760_088.S_CompT_FColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
