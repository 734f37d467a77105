Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Every property in this class uses one pattern: the column object selects the stored
        ''' value, and the column's name goes to the base method as a separate argument. A new field
        ''' needs bridator column in the table and the same four references in bridator getter and setter.
        ''' </summary>
        Public Property S_CompGC_F() As String
            Get
                ' Me(column) returns the raw stored object, which is DBNull.Value when the field
                ' holds no data. Turning it into a String is left to GetFieldString, because a
                ' plain CStr on DBNull throws InvalidCastException. On a row in the Deleted state,
                ' the indexer throws before GetFieldString runs.
                Return GetFieldString(Me(dt760_088.S_CompGC_FColumn), dt760_088.S_CompGC_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The first argument is evaluated before SetField is entered, so it holds the
                ' value stored before this assignment, and Value holds the incoming one. The
                ' column name passed last must belong to the same column as the first argument.
                SetField(Me(dt760_088.S_CompGC_FColumn), Value, dt760_088.S_CompGC_FColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This and every property below repeat the S_CompGC_F pattern. All four column references
        ''' in a getter and setter pair must name the same column. A mismatch left by copying one
        ''' block to make another still compiles, but it quietly reads one field and writes another.
        ''' </summary>
        Public Property S_CompOP_F() As String
            Get
                Return GetFieldString(Me(dt760_088.S_CompOP_FColumn), dt760_088.S_CompOP_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' When the field is empty, the first argument is DBNull.Value rather than Nothing,
                ' so SetField sees DBNull as the prior value. Example: the field is empty and "A"
                ' is assigned, so SetField receives DBNull.Value, "A" and this column's name.
                SetField(Me(dt760_088.S_CompOP_FColumn), Value, dt760_088.S_CompOP_FColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each property touches only its own column, so assigning one leaves every other field of
        ''' the row alone as far as this class is concerned.
        ''' </summary>
        Public Property S_CompPN_F() As String
            Get
                ' The name string is read from the column object on every call, so a change to
                ' this column's ColumnName reaches this argument with no edit here.
                Return GetFieldString(Me(dt760_088.S_CompPN_FColumn), dt760_088.S_CompPN_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The first argument reads the row before SetField runs, so on a Deleted row this
                ' setter also throws at the indexer, just like the getter, and SetField is never
                ' reached.
                SetField(Me(dt760_088.S_CompPN_FColumn), Value, dt760_088.S_CompPN_FColumn.ColumnName)
            End Set
        End Property
        Public Property S_CompNI_F() As String
            Get
                ' The indexer is given the column object rather than its name, so the row needs no
                ' lookup by name. The separate name string is passed only so the base method can
                ' use it.
                Return GetFieldString(Me(dt760_088.S_CompNI_FColumn), dt760_088.S_CompNI_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Inside a pending BeginEdit, Me(column) returns the proposed value. The prior
                ' value handed to SetField is then the one written earlier in the same edit, not
                ' the value originally loaded.
                SetField(Me(dt760_088.S_CompNI_FColumn), Value, dt760_088.S_CompNI_FColumn.ColumnName)
            End Set
        End Property
        Public Property S_CompIC_F() As String
            Get
                ' The property type is String whatever the column's DataType is. Any conversion of
                ' the stored object happens inside GetFieldString, not in this getter.
                Return GetFieldString(Me(dt760_088.S_CompIC_FColumn), dt760_088.S_CompIC_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' A Nothing assigned here goes to SetField unchanged. This setter makes no null or
                ' empty-string check of its own, so how Nothing is handled rests with SetField.
                SetField(Me(dt760_088.S_CompIC_FColumn), Value, dt760_088.S_CompIC_FColumn.ColumnName)
            End Set
        End Property
        Public Property S_CompIR_F() As String
            Get
                ' A read goes through the indexer only, which does not change the row's RowState.
                ' Reading any of these properties never marks the row as modified by itself.
                Return GetFieldString(Me(dt760_088.S_CompIR_FColumn), dt760_088.S_CompIR_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Assigning the value the field already holds still calls SetField. No equality
                ' check is made here, so any effect SetField has on an unchanged value still
                ' happens.
                SetField(Me(dt760_088.S_CompIR_FColumn), Value, dt760_088.S_CompIR_FColumn.ColumnName)
            End Set
        End Property
        Public Property S_CompIS_F() As String
            Get
                ' S_CompIS_F closes the S_ group. A new S_ field can follow it in the same shape,
                ' backed by its own column in dt760_088.
                Return GetFieldString(Me(dt760_088.S_CompIS_FColumn), dt760_088.S_CompIS_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.S_CompIS_FColumn), Value, dt760_088.S_CompIS_FColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The E_ properties keep the same pairing of column object and column name as the S_
        ''' properties. Nothing in this class treats the two groups differently, so the base layer's
        ''' formatting and validation apply the same way to both.
        ''' </summary>
        Public Property E_CompA_F() As String
            Get
                ' This getter matches the S_ getters argument for argument. Only the column it
                ' names differs.
                Return GetFieldString(Me(dt760_088.E_CompA_FColumn), dt760_088.E_CompA_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.E_CompA_FColumn), Value, dt760_088.E_CompA_FColumn.ColumnName)
            End Set
        End Property
        Public Property E_CompB_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompB_FColumn), dt760_088.E_CompB_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.E_CompB_FColumn), Value, dt760_088.E_CompB_FColumn.ColumnName)
            End Set
        End Property
        Public Property E_CompC_F() As String
            Get
                ' If the column object came from a different table than this row's, the indexer
                ' throws ArgumentException before GetFieldString runs. This can happen when the
                ' same accessor is copied into another row class.
                Return GetFieldString(Me(dt760_088.E_CompC_FColumn), dt760_088.E_CompC_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.E_CompC_FColumn), Value, dt760_088.E_CompC_FColumn.ColumnName)
            End Set
        End Property
        Public Property E_CompD_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompD_FColumn), dt760_088.E_CompD_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.E_CompD_FColumn), Value, dt760_088.E_CompD_FColumn.ColumnName)
            End Set
        End Property
        Public Property E_CompE_F() As String
            Get
                ' Each read goes back to the row through the indexer, and nothing is cached in the
                ' property. A value written elsewhere through Me(column) is returned by the very
                ' next read.
                Return GetFieldString(Me(dt760_088.E_CompE_FColumn), dt760_088.E_CompE_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.E_CompE_FColumn), Value, dt760_088.E_CompE_FColumn.ColumnName)
            End Set
        End Property
        Public Property E_CompF_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompF_FColumn), dt760_088.E_CompF_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.E_CompF_FColumn), Value, dt760_088.E_CompF_FColumn.ColumnName)
            End Set
        End Property
        Public Property E_CompG_F() As String
            Get
                ' The order of properties in this class has no effect on column order or position
                ' in the table. Lookups go through the column object alone.
                Return GetFieldString(Me(dt760_088.E_CompG_FColumn), dt760_088.E_CompG_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.E_CompG_FColumn), Value, dt760_088.E_CompG_FColumn.ColumnName)
            End Set
        End Property
        Public Property E_CompH_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompH_FColumn), dt760_088.E_CompH_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.E_CompH_FColumn), Value, dt760_088.E_CompH_FColumn.ColumnName)
            End Set
        End Property
        Public Property E_CompI_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompI_FColumn), dt760_088.E_CompI_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.E_CompI_FColumn), Value, dt760_088.E_CompI_FColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' E_CompK_F follows E_CompI_F directly. This group has no J property, and there is also no
        ''' P, R, V, W or Y, so do not assume every letter has a property.
        ''' </summary>
        Public Property E_CompK_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompK_FColumn), dt760_088.E_CompK_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.E_CompK_FColumn), Value, dt760_088.E_CompK_FColumn.ColumnName)
            End Set
        End Property
        Public Property E_CompL_F() As String
            Get
                ' Like every getter here, this one makes two references to the same column object:
                ' one is indexed for the value and one is asked for its name. Both must stay on
                ' E_CompL_FColumn.
                Return GetFieldString(Me(dt760_088.E_CompL_FColumn), dt760_088.E_CompL_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.E_CompL_FColumn), Value, dt760_088.E_CompL_FColumn.ColumnName)
            End Set
        End Property
        Public Property E_CompM_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompM_FColumn), dt760_088.E_CompM_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.E_CompM_FColumn), Value, dt760_088.E_CompM_FColumn.ColumnName)
            End Set
        End Property
        Public Property E_CompN_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompN_FColumn), dt760_088.E_CompN_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.E_CompN_FColumn), Value, dt760_088.E_CompN_FColumn.ColumnName)
            End Set
        End Property
        Public Property E_CompO_F() As String
            Get
                ' The result is whatever GetFieldString builds from the stored object. This
                ' property adds no trimming, padding or case change of its own.
                Return GetFieldString(Me(dt760_088.E_CompO_FColumn), dt760_088.E_CompO_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.E_CompO_FColumn), Value, dt760_088.E_CompO_FColumn.ColumnName)
            End Set
        End Property
        Public Property E_CompQ_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompQ_FColumn), dt760_088.E_CompQ_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.E_CompQ_FColumn), Value, dt760_088.E_CompQ_FColumn.ColumnName)
            End Set
        End Property
        Public Property E_CompS_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompS_FColumn), dt760_088.E_CompS_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter returns nothing and makes no check on Value's length or content here.
                ' Any limit on what this column may hold is enforced outside this property, if at
                ' all.
                SetField(Me(dt760_088.E_CompS_FColumn), Value, dt760_088.E_CompS_FColumn.ColumnName)
            End Set
        End Property
        Public Property E_CompT_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompT_FColumn), dt760_088.E_CompT_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.E_CompT_FColumn), Value, dt760_088.E_CompT_FColumn.ColumnName)
            End Set
        End Property
        Public Property E_CompU_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompU_FColumn), dt760_088.E_CompU_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.E_CompU_FColumn), Value, dt760_088.E_CompU_FColumn.ColumnName)
            End Set
        End Property
        Public Property E_CompX_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompX_FColumn), dt760_088.E_CompX_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.E_CompX_FColumn), Value, dt760_088.E_CompX_FColumn.ColumnName)
            End Set
        End Property
        Public Property E_CompZ_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompZ_FColumn), dt760_088.E_CompZ_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.E_CompZ_FColumn), Value, dt760_088.E_CompZ_FColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' E_CompFC_F and E_CompDI_F switch to two-letter suffixes like the S_ group. They keep the
        ''' E_ prefix and the same getter and setter shape.
        ''' </summary>
        Public Property E_CompFC_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompFC_FColumn), dt760_088.E_CompFC_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.E_CompFC_FColumn), Value, dt760_088.E_CompFC_FColumn.ColumnName)
            End Set
        End Property
        Public Property E_CompDI_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompDI_FColumn), dt760_088.E_CompDI_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' This is the last setter in the class. As in every setter here, the indexed
                ' column and the column whose ColumnName is passed must both be E_CompDI_FColumn.
                SetField(Me(dt760_088.E_CompDI_FColumn), Value, dt760_088.E_CompDI_FColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
