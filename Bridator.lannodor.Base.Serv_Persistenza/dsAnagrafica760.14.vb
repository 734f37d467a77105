' Adds typed String accessors to the row class of a dataset by passing every read and write
' through two helpers of the base row class. Each getter takes the current cell value from the
' row's DataColumn indexer and hands it, with the column's name, to GetFieldString. Each setter
' hands SetField the same cell value, the incoming value and the column name. The column objects
' come from dt760_088, and the row keeps no other state here, so the properties can be read or
' written in any order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Every property in this class uses the column member whose name is the property name plus
        ''' "Column". S_RichFC reads and writes S_RichFCColumn, so the column behind any property
        ''' can be found from its name alone.
        ''' </summary>
        Public Property S_RichFC() As String
            Get
                ' The indexer with a DataColumn returns the stored object for the row's default
                ' version. DataRow raises an exception here if the row has been deleted, before
                ' GetFieldString is ever reached. What string comes back for an empty or null cell
                ' is decided inside GetFieldString, not in this class.
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichFCColumn), Me.dt760_088.S_RichFCColumn.ColumnName)
            End Get
            Set
                ' Visual Basic evaluates arguments left to right, so the present cell value is
                ' read through the indexer before SetField runs. SetField therefore receives the
                ' old value, the new value and the column name together, and a deleted row fails
                ' at that read, as in the getter.
                Me.SetField(Me(Me.dt760_088.S_RichFCColumn), value, Me.dt760_088.S_RichFCColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Each accessor names bridator column twice, once for the indexer and once for ColumnName.
        ''' When copying or editing a property, change both together, or the cell written and
        ''' the name given to the base logic will refer to different columns.
        ''' </summary>
        Public Property S_RichTN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichTNColumn), Me.dt760_088.S_RichTNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_RichTNColumn), value, Me.dt760_088.S_RichTNColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Each setter writes exactly one column. No property here validates its input or derives a
        ''' value from another property, so any rule that ties several columns together has to be
        ''' enforced by the callers.
        ''' </summary>
        Public Property S_RichGN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichGNColumn), Me.dt760_088.S_RichGNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_RichGNColumn), value, Me.dt760_088.S_RichGNColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Every property is typed String whatever the column stores. Any conversion between the
        ''' column's storage and text happens inside GetFieldString and SetField.
        ''' </summary>
        Public Property S_RichGC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichGCColumn), Me.dt760_088.S_RichGCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_RichGCColumn), value, Me.dt760_088.S_RichGCColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Nothing is not intercepted here. The Nothing reaches SetField unchanged, and
        ''' that method decides how it is stored.
        ''' </summary>
        Public Property S_RichRJ() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichRJColumn), Me.dt760_088.S_RichRJColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_RichRJColumn), value, Me.dt760_088.S_RichRJColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichCE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichCEColumn), Me.dt760_088.S_RichCEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_RichCEColumn), value, Me.dt760_088.S_RichCEColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The row class holds no cached copy of any value. Each read goes back to the row through
        ''' the indexer, so it reflects the latest write made by any code path.
        ''' </summary>
        Public Property S_RichNI() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichNIColumn), Me.dt760_088.S_RichNIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_RichNIColumn), value, Me.dt760_088.S_RichNIColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichOP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichOPColumn), Me.dt760_088.S_RichOPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_RichOPColumn), value, Me.dt760_088.S_RichOPColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' If two properties are pointed at each other's columns by mistake, the code still
        ''' compiles. The compiler only catches a column member that no longer exists on dt760_088,
        ''' not a wrong but valid one.
        ''' </summary>
        Public Property S_RichVO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichVOColumn), Me.dt760_088.S_RichVOColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_RichVOColumn), value, Me.dt760_088.S_RichVOColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichDI() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichDIColumn), Me.dt760_088.S_RichDIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_RichDIColumn), value, Me.dt760_088.S_RichDIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Reading S_RichAcconti after setting it uses the same column. The value returned is
        ''' whatever GetFieldString produces from what SetField stored, which may differ from the
        ''' string that was assigned.
        ''' </summary>
        Public Property S_RichAcconti() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichAccontiColumn), Me.dt760_088.S_RichAccontiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_RichAccontiColumn), value, Me.dt760_088.S_RichAccontiColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Like the others, this accessor relies entirely on the base helpers. Changing how values
        ''' are read or written means changing GetFieldString or SetField, and that changes every
        ''' property in this class at once.
        ''' </summary>
        Public Property S_RichDirCam() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichDirCamColumn), Me.dt760_088.S_RichDirCamColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_RichDirCamColumn), value, Me.dt760_088.S_RichDirCamColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichSocNoOp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichSocNoOpColumn), Me.dt760_088.S_RichSocNoOpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_RichSocNoOpColumn), value, Me.dt760_088.S_RichSocNoOpColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The S_Comp properties use the same read and write path as the S_Rich ones. Only the
        ''' column differs, so code can treat both groups alike.
        ''' </summary>
        Public Property S_CompIC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompICColumn), Me.dt760_088.S_CompICColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompICColumn), value, Me.dt760_088.S_CompICColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompF() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompFColumn), Me.dt760_088.S_CompFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompFColumn), value, Me.dt760_088.S_CompFColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompA() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompAColumn), Me.dt760_088.S_CompAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompAColumn), value, Me.dt760_088.S_CompAColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompB() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompBColumn), Me.dt760_088.S_CompBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompBColumn), value, Me.dt760_088.S_CompBColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' To add a property, copy one of these blocks and replace the column member in all four
        ''' places, two in the getter and two in the setter.
        ''' </summary>
        Public Property S_CompH() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompHColumn), Me.dt760_088.S_CompHColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompHColumn), value, Me.dt760_088.S_CompHColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompL() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompLColumn), Me.dt760_088.S_CompLColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompLColumn), value, Me.dt760_088.S_CompLColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompT() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompTColumn), Me.dt760_088.S_CompTColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompTColumn), value, Me.dt760_088.S_CompTColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompTR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompTRColumn), Me.dt760_088.S_CompTRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompTRColumn), value, Me.dt760_088.S_CompTRColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' S_CompI reads only S_CompIColumn and never looks at S_CompI_2Column, even when its own
        ''' cell is empty.
        ''' </summary>
        Public Property S_CompI() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompIColumn), Me.dt760_088.S_CompIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompIColumn), value, Me.dt760_088.S_CompIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' S_CompI_2 has bridator own column, separate from S_CompI. Setting one never changes the
        ''' other, so code that must keep them consistent has to write both.
        ''' </summary>
        Public Property S_CompI_2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompI_2Column), Me.dt760_088.S_CompI_2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompI_2Column), value, Me.dt760_088.S_CompI_2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Every property has both Get and Set, so no column in this class is read-only at this
        ''' level. Any restriction on writes would have to come from SetField or the column
        ''' definition.
        ''' </summary>
        Public Property S_CompK() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompKColumn), Me.dt760_088.S_CompKColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompKColumn), value, Me.dt760_088.S_CompKColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompMColumn), Me.dt760_088.S_CompMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompMColumn), value, Me.dt760_088.S_CompMColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompNColumn), Me.dt760_088.S_CompNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompNColumn), value, Me.dt760_088.S_CompNColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompPN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompPNColumn), Me.dt760_088.S_CompPNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompPNColumn), value, Me.dt760_088.S_CompPNColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Column members are resolved through dt760_088 on every call. If that reference is not
        ''' set, both the getter and the setter fail before any base helper runs.
        ''' </summary>
        Public Property S_CompX() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompXColumn), Me.dt760_088.S_CompXColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompXColumn), value, Me.dt760_088.S_CompXColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' S_CompO and S_CompO_2 are separate properties backed by separate columns, each read and
        ''' written only through its own column member.
        ''' </summary>
        Public Property S_CompO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompOColumn), Me.dt760_088.S_CompOColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompOColumn), value, Me.dt760_088.S_CompOColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The getter reads only S_CompO_2Column and does not fall back to S_CompO. Code that wants
        ''' one value from the pair must choose between them itself.
        ''' </summary>
        Public Property S_CompO_2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompO_2Column), Me.dt760_088.S_CompO_2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompO_2Column), value, Me.dt760_088.S_CompO_2Column.ColumnName)
            End Set
        End Property
    End Class
    
End Class
