Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_088
    Inherits DataSetBase
    
    Partial Public Class _760_088Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' All thirty properties follow this shape: the cell value and that column's ColumnName go
        ''' to the shared base-row helper, and the column object comes from dt760_088. A new column
        ''' needs bridator own ...Column member on the table and a copy of this shape. The column used
        ''' for the cell and the one used for the name must match, or one column's value is reported
        ''' under another column's name.
        ''' </summary>
        Public Property S_CompI_F() As String
            Get
                ' Me(column) uses the DataRow default indexer, which returns the current value as
                ' Object. Under Option Strict Off that Object is handed to the helper without a
                ' cast. On a deleted row, reading the current version throws
                ' DeletedRowInaccessibleException here, before the helper runs.
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompI_FColumn), Me.dt760_088.S_CompI_FColumn.ColumnName)
            End Get
            Set
                ' The first argument is the cell expression Me(column), not a copy held in a
                ' local. If SetField declares that parameter ByRef, Visual Basic writes whatever
                ' is left in it back through the row indexer once the call returns. Swapping the
                ' expression for a local variable would drop that write-back. The current value is
                ' read before the call, so on a deleted row this throws before SetField runs.
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompI_FColumn), value, Me.dt760_088.S_CompI_FColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' S_CompK_F is bound to its column only by the S_CompK_FColumn member named in its getter
        ''' and setter; the property's own name is never looked up, so renaming the property leaves
        ''' the binding unchanged.
        ''' </summary>
        Public Property S_CompK_F() As String
            Get
                ' Indexing by the DataColumn object rather than by a name string skips a name
                ' lookup. If that column object belonged to a different table, the DataRow indexer
                ' would throw ArgumentException.
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompK_FColumn), Me.dt760_088.S_CompK_FColumn.ColumnName)
            End Get
            Set
                ' For example, assigning "abc" to S_CompK_F reads the cell of S_CompK_FColumn
                ' first, then calls SetField(Of String) with that cell, "abc" and the column's
                ' ColumnName, in that argument order.
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompK_FColumn), value, Me.dt760_088.S_CompK_FColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Each getter and setter pair must name the same column member; otherwise a value written
        ''' through one column is read back from another.
        ''' </summary>
        Public Property S_CompM_F() As String
            Get
                ' The indexer reads the Default row version. While the row is between BeginEdit
                ' and EndEdit, that version is the proposed value, so the getter returns the
                ' pending edit rather than the committed value.
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompM_FColumn), Me.dt760_088.S_CompM_FColumn.ColumnName)
            End Get
            Set
                ' The type argument is written out as String. The helper is therefore used with
                ' String whatever DataType the table gives this column.
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompM_FColumn), value, Me.dt760_088.S_CompM_FColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Nothing to this property passes Nothing on as the value argument. Nothing here
        ''' replaces it with a default, so SetField alone decides what is stored.
        ''' </summary>
        Public Property S_CompN_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompN_FColumn), Me.dt760_088.S_CompN_FColumn.ColumnName)
            End Get
            Set
                ' ColumnName is read at call time rather than held in the row, so a column renamed
                ' on the table is reported under its new name.
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompN_FColumn), value, Me.dt760_088.S_CompN_FColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The row reaches its table through dt760_088 on every access and keeps no copy of a
        ''' column. If dt760_088 is Nothing, the member access throws NullReferenceException before
        ''' either helper runs.
        ''' </summary>
        Public Property S_CompO_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompO_FColumn), Me.dt760_088.S_CompO_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompO_FColumn), value, Me.dt760_088.S_CompO_FColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' These are instance members of the nested row class, so every read and write touches only
        ''' the cells of Me and never another row of the same table.
        ''' </summary>
        Public Property S_CompQ_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompQ_FColumn), Me.dt760_088.S_CompQ_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompQ_FColumn), value, Me.dt760_088.S_CompQ_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompS_F() As String
            Get
                ' Reading through the DataRow indexer does not change RowState; any effect of the
                ' getter on the row comes only from GetFieldString.
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompS_FColumn), Me.dt760_088.S_CompS_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompS_FColumn), value, Me.dt760_088.S_CompS_FColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' S_CompJ_F is declared after S_CompS_F rather than in letter order. Declaration order has
        ''' no effect on binding, which comes only from the column member inside each accessor.
        ''' </summary>
        Public Property S_CompJ_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompJ_FColumn), Me.dt760_088.S_CompJ_FColumn.ColumnName)
            End Get
            Set
                ' The write-back described on S_CompI_F applies here too, because the first
                ' argument is again the indexer expression.
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompJ_FColumn), value, Me.dt760_088.S_CompJ_FColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Like every property in this class, S_CompU_F is typed String, matching the helper's
        ''' String type argument in the setter.
        ''' </summary>
        Public Property S_CompU_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompU_FColumn), Me.dt760_088.S_CompU_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompU_FColumn), value, Me.dt760_088.S_CompU_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompV_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompV_FColumn), Me.dt760_088.S_CompV_FColumn.ColumnName)
            End Get
            Set
                ' Both the cell read and the name read go through the same column member; changing
                ' only one of them breaks the pairing described above.
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompV_FColumn), value, Me.dt760_088.S_CompV_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompX_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompX_FColumn), Me.dt760_088.S_CompX_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompX_FColumn), value, Me.dt760_088.S_CompX_FColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A new property added in this shape needs its column member on dt760_088 first, or the
        ''' class no longer compiles.
        ''' </summary>
        Public Property S_CompZ_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompZ_FColumn), Me.dt760_088.S_CompZ_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompZ_FColumn), value, Me.dt760_088.S_CompZ_FColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The two-letter suffixes from here on are used the same way as the one-letter ones. The
        ''' suffix only selects which column member the accessors name.
        ''' </summary>
        Public Property S_CompCE_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompCE_FColumn), Me.dt760_088.S_CompCE_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompCE_FColumn), value, Me.dt760_088.S_CompCE_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompFC_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompFC_FColumn), Me.dt760_088.S_CompFC_FColumn.ColumnName)
            End Get
            Set
                ' The old cell value is passed ahead of the new one, so the helper receives both
                ' and can compare them.
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompFC_FColumn), value, Me.dt760_088.S_CompFC_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompDI_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompDI_FColumn), Me.dt760_088.S_CompDI_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompDI_FColumn), value, Me.dt760_088.S_CompDI_FColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Every getter has the same single-expression form, so a property can be checked by
        ''' confirming that both of its expressions name one column.
        ''' </summary>
        Public Property S_CompVO_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompVO_FColumn), Me.dt760_088.S_CompVO_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompVO_FColumn), value, Me.dt760_088.S_CompVO_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompTR_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompTR_FColumn), Me.dt760_088.S_CompTR_FColumn.ColumnName)
            End Get
            Set
                ' On a row whose current version cannot be read, the setter fails on the indexer
                ' read before SetField can act, in the same way as the getter.
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompTR_FColumn), value, Me.dt760_088.S_CompTR_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompTN_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompTN_FColumn), Me.dt760_088.S_CompTN_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompTN_FColumn), value, Me.dt760_088.S_CompTN_FColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The accessors hold no state of their own; each call goes straight to the row's cell and
        ''' the helper.
        ''' </summary>
        Public Property S_CompGN_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompGN_FColumn), Me.dt760_088.S_CompGN_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompGN_FColumn), value, Me.dt760_088.S_CompGN_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompGC_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompGC_FColumn), Me.dt760_088.S_CompGC_FColumn.ColumnName)
            End Get
            Set
                ' The column name string is passed on unchanged, so whatever the helper records
                ' under a field name is this column's ColumnName.
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompGC_FColumn), value, Me.dt760_088.S_CompGC_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompOP_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompOP_FColumn), Me.dt760_088.S_CompOP_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompOP_FColumn), value, Me.dt760_088.S_CompOP_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompPN_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompPN_FColumn), Me.dt760_088.S_CompPN_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompPN_FColumn), value, Me.dt760_088.S_CompPN_FColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Adding or removing a property here does not change the table's columns; the columns are
        ''' defined by the members on dt760_088.
        ''' </summary>
        Public Property S_CompNI_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompNI_FColumn), Me.dt760_088.S_CompNI_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompNI_FColumn), value, Me.dt760_088.S_CompNI_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompIC_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompIC_FColumn), Me.dt760_088.S_CompIC_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompIC_FColumn), value, Me.dt760_088.S_CompIC_FColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' S_CompIR_F differs from its neighbours only in the column member it names.
        ''' </summary>
        Public Property S_CompIR_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompIR_FColumn), Me.dt760_088.S_CompIR_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompIR_FColumn), value, Me.dt760_088.S_CompIR_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompIS_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompIS_FColumn), Me.dt760_088.S_CompIS_FColumn.ColumnName)
            End Get
            Set
                ' S_CompIS_F is the last of the S_ properties; the E_ group below follows the same
                ' pairing rule.
                Me.SetField(Of String)(Me(Me.dt760_088.S_CompIS_FColumn), value, Me.dt760_088.S_CompIS_FColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The E_ fields use the same helpers and the same pattern as the S_ fields above; only the
        ''' column members differ.
        ''' </summary>
        Public Property E_CompA_F() As String
            Get
                ' E_CompA_F opens the E_ group. The E_ and S_ properties share only the two
                ' helpers, so writing one E_ property never reads or writes an S_ column.
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompA_FColumn), Me.dt760_088.E_CompA_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.E_CompA_FColumn), value, Me.dt760_088.E_CompA_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompB_F() As String
            Get
                ' As in the S_ group, the getter returns the helper's result directly without a
                ' conversion of its own.
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompB_FColumn), Me.dt760_088.E_CompB_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_088.E_CompB_FColumn), value, Me.dt760_088.E_CompB_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompC_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompC_FColumn), Me.dt760_088.E_CompC_FColumn.ColumnName)
            End Get
            Set
                ' Setting E_CompC_F to "x" sends the current E_CompC_FColumn cell, "x" and that
                ' column's name to SetField(Of String).
                Me.SetField(Of String)(Me(Me.dt760_088.E_CompC_FColumn), value, Me.dt760_088.E_CompC_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompD_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompD_FColumn), Me.dt760_088.E_CompD_FColumn.ColumnName)
            End Get
            Set
                ' This is the last setter in the row class, and it follows the same cell, value
                ' and name argument order as every setter above.
                Me.SetField(Of String)(Me(Me.dt760_088.E_CompD_FColumn), value, Me.dt760_088.E_CompD_FColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
