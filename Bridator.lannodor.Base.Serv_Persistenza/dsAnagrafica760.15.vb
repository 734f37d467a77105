Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' All properties in this class follow one pattern: the getter hands the raw cell and the
        ''' column name to GetFieldString, and the setter hands the current cell, the new value and
        ''' the column name to SetField. Any change to how a field converts or stores bridator text
        ''' belongs in those helpers, not here.
        ''' </summary>
        Public Property S_CompQ() As String
            Get
                ' The raw cell may hold DBNull, and it goes to GetFieldString unchanged. Turning
                ' it into a String, and choosing what a null cell yields, is left entirely to that
                ' helper; the property adds no default of bridator own. Reading a row whose state is
                ' Deleted throws, because the indexer reads the current version.
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompQColumn), Me.dt760_088.S_CompQColumn.ColumnName)
            End Get
            Set
                ' The current cell is read before the write, so setting a value on a Deleted row
                ' throws, just as reading does. Whether the cell actually changes, and what an
                ' empty or Nothing value becomes, is decided by SetField.
                Me.SetField(Me(Me.dt760_088.S_CompQColumn), value, Me.dt760_088.S_CompQColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' S_CompU resolves its column through dt760_088 on every access, with no cached reference.
        ''' If that member were Nothing, the access would throw NullReferenceException before
        ''' GetFieldString or SetField runs.
        ''' </summary>
        Public Property S_CompU() As String
            Get
                ' The indexer takes the DataColumn object rather than a name string, so no name
                ' lookup happens here. A column object from a different table makes the indexer
                ' throw ArgumentException.
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompUColumn), Me.dt760_088.S_CompUColumn.ColumnName)
            End Get
            Set
                ' In a VB property, value is the implicit String parameter of Set. It is passed on
                ' as received, so Nothing reaches SetField unchanged.
                Me.SetField(Me(Me.dt760_088.S_CompUColumn), value, Me.dt760_088.S_CompUColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Between BeginEdit and EndEdit the row indexer returns the proposed version, so S_CompV
        ''' reads back values written in the same edit before they are committed.
        ''' </summary>
        Public Property S_CompV() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompVColumn), Me.dt760_088.S_CompVColumn.ColumnName)
            End Get
            Set
                ' The setter reads the existing cell, passes it, then the new value, then the
                ' name. With Option Strict Off, swapping the first two could still compile, so
                ' check argument order by eye.
                Me.SetField(Me(Me.dt760_088.S_CompVColumn), value, Me.dt760_088.S_CompVColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The _2 suffix marks a separate column with bridator own ColumnName, not a second value of
        ''' S_CompV. Writing one leaves the other untouched.
        ''' </summary>
        Public Property S_CompV_2() As String
            Get
                ' Because ColumnName is read on every call instead of being stored, renaming
                ' S_CompV_2Column at runtime changes the name the helpers receive from the next
                ' access onward.
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompV_2Column), Me.dt760_088.S_CompV_2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompV_2Column), value, Me.dt760_088.S_CompV_2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' S_CompZ, like its neighbours, has no validation of its own. Any length or format rule
        ''' for this field has to live in SetField or in the table's column definition.
        ''' </summary>
        Public Property S_CompZ() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompZColumn), Me.dt760_088.S_CompZColumn.ColumnName)
            End Get
            Set
                ' A row that has been removed from its table, or never added to one, still reaches
                ' this indexer. What it returns then depends on the row's state, not on this
                ' property.
                Me.SetField(Me(Me.dt760_088.S_CompZColumn), value, Me.dt760_088.S_CompZColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompAC() As String
            Get
                ' The getter returns whatever type GetFieldString produces. Option Strict Off
                ' means any narrowing to String is left to implicit conversion at runtime.
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompACColumn), Me.dt760_088.S_CompACColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompACColumn), value, Me.dt760_088.S_CompACColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompFC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompFCColumn), Me.dt760_088.S_CompFCColumn.ColumnName)
            End Get
            Set
                ' S_CompFC's setter does not call AcceptChanges or EndEdit. The write stays a
                ' pending change on the row until the caller commits or rejects it.
                Me.SetField(Me(Me.dt760_088.S_CompFCColumn), value, Me.dt760_088.S_CompFCColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompTN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompTNColumn), Me.dt760_088.S_CompTNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompTNColumn), value, Me.dt760_088.S_CompTNColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompGN() As String
            Get
                ' Each getter call indexes the row twice through dt760_088, once for the cell and
                ' once for the name. Both must refer to the same column, S_CompGNColumn here.
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompGNColumn), Me.dt760_088.S_CompGNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompGNColumn), value, Me.dt760_088.S_CompGNColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompGC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompGCColumn), Me.dt760_088.S_CompGCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompGCColumn), value, Me.dt760_088.S_CompGCColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompRJ() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompRJColumn), Me.dt760_088.S_CompRJColumn.ColumnName)
            End Get
            Set
                ' The row's RowState changes only as a side effect of whatever SetField writes.
                ' This setter itself never touches RowState.
                Me.SetField(Me(Me.dt760_088.S_CompRJColumn), value, Me.dt760_088.S_CompRJColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompCE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompCEColumn), Me.dt760_088.S_CompCEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompCEColumn), value, Me.dt760_088.S_CompCEColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompNI() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompNIColumn), Me.dt760_088.S_CompNIColumn.ColumnName)
            End Get
            Set
                ' Reading S_CompNI from a row that is being edited gives the proposed value. After
                ' CancelEdit the same getter returns the earlier value again.
                Me.SetField(Me(Me.dt760_088.S_CompNIColumn), value, Me.dt760_088.S_CompNIColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompOS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompOSColumn), Me.dt760_088.S_CompOSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompOSColumn), value, Me.dt760_088.S_CompOSColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompSColumn), Me.dt760_088.S_CompSColumn.ColumnName)
            End Get
            Set
                ' S_CompS is written the same way as the other S_Comp fields. Two consecutive sets
                ' with different values leave only the second one in the row's current version.
                Me.SetField(Me(Me.dt760_088.S_CompSColumn), value, Me.dt760_088.S_CompSColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompOP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompOPColumn), Me.dt760_088.S_CompOPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompOPColumn), value, Me.dt760_088.S_CompOPColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompVO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompVOColumn), Me.dt760_088.S_CompVOColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompVOColumn), value, Me.dt760_088.S_CompVOColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompDI() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompDIColumn), Me.dt760_088.S_CompDIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompDIColumn), value, Me.dt760_088.S_CompDIColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompAcconti() As String
            Get
                ' S_CompAcconti's column name has a long suffix, but it is read and written
                ' through the same two helpers. The helpers see nothing of the property name, only
                ' ColumnName.
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompAccontiColumn), Me.dt760_088.S_CompAccontiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompAccontiColumn), value, Me.dt760_088.S_CompAccontiColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompComp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompCompColumn), Me.dt760_088.S_CompCompColumn.ColumnName)
            End Get
            Set
                ' The setter passes S_CompCompColumn twice, once to fetch the old cell and once
                ' for its name. Changing one reference without the other splits value and name.
                Me.SetField(Me(Me.dt760_088.S_CompCompColumn), value, Me.dt760_088.S_CompCompColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompEC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompECColumn), Me.dt760_088.S_CompECColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompECColumn), value, Me.dt760_088.S_CompECColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompDirCam() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompDirCamColumn), Me.dt760_088.S_CompDirCamColumn.ColumnName)
            End Get
            Set
                ' S_CompDirCam follows the same setter sequence: read the old cell, then delegate.
                ' An exception thrown by SetField leaves the cell as it was before this setter
                ' ran.
                Me.SetField(Me(Me.dt760_088.S_CompDirCamColumn), value, Me.dt760_088.S_CompDirCamColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompSocNoOp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompSocNoOpColumn), Me.dt760_088.S_CompSocNoOpColumn.ColumnName)
            End Get
            Set
                ' S_CompSocNoOp is the last S_Comp field. New S_Comp fields go above the E_Rich
                ' summary so that comment keeps marking where the second group begins.
                Me.SetField(Me(Me.dt760_088.S_CompSocNoOpColumn), value, Me.dt760_088.S_CompSocNoOpColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The E_Rich properties from here on use the same read and write pattern as the S_Comp
        ''' group above. When adding a column, pair bridator Column accessor with that same column's
        ''' ColumnName in both the getter and the setter. A mismatch would send the helpers one
        ''' column's name together with another column's value.
        ''' </summary>
        Public Property E_RichIE() As String
            Get
                ' E_RichIE reads through the same indexer. On a row in Deleted state it throws
                ' DeletedRowInaccessibleException before GetFieldString is reached.
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichIEColumn), Me.dt760_088.E_RichIEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_RichIEColumn), value, Me.dt760_088.E_RichIEColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_RichA() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichAColumn), Me.dt760_088.E_RichAColumn.ColumnName)
            End Get
            Set
                ' E_RichA's setter gives SetField the previous cell so that the helper can see
                ' both old and new values. The property itself makes no comparison.
                Me.SetField(Me(Me.dt760_088.E_RichAColumn), value, Me.dt760_088.E_RichAColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_RichB() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichBColumn), Me.dt760_088.E_RichBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_RichBColumn), value, Me.dt760_088.E_RichBColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_RichC() As String
            Get
                ' E_RichC, like every property here, is typed String. Callers get no separate
                ' signal for a null cell beyond what GetFieldString returns.
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichCColumn), Me.dt760_088.E_RichCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_RichCColumn), value, Me.dt760_088.E_RichCColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_RichD() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichDColumn), Me.dt760_088.E_RichDColumn.ColumnName)
            End Get
            Set
                ' The row indexer throws for a column that is read-only or that rejects the value
                ' only when something actually writes through it. This setter writes nothing
                ' directly, only through SetField.
                Me.SetField(Me(Me.dt760_088.E_RichDColumn), value, Me.dt760_088.E_RichDColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_RichE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichEColumn), Me.dt760_088.E_RichEColumn.ColumnName)
            End Get
            Set
                ' E_RichE uses E_RichEColumn for both the cell and the name. Copying this block
                ' for a new field means replacing the column in all four places across getter and
                ' setter.
                Me.SetField(Me(Me.dt760_088.E_RichEColumn), value, Me.dt760_088.E_RichEColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_RichF() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichFColumn), Me.dt760_088.E_RichFColumn.ColumnName)
            End Get
            Set
                ' E_RichF is the last property of the nested row class. A new column added after
                ' it needs the matching Column accessor on dt760_088 for both calls to compile.
                Me.SetField(Me(Me.dt760_088.E_RichFColumn), value, Me.dt760_088.E_RichFColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
