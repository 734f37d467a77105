' Exposes each column of one table row as a typed property on the nested row class. Each getter
' looks up the cell through the column object held by the row's table member dt760_088. It then
' passes the raw cell value and the column's name to a typed reader inherited from the base row
' class. Each setter passes the current cell value, the new value and the column name to SetField.
' No state is kept beyond the row itself, so properties can be read or written in any order. With
' Option Strict Off, Object and typed values move between the row indexer and these helpers
' without explicit casts.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760
    Inherits DataSetBase

    Partial Public Class _760_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' All properties share one pattern. The column object comes from this row's own table,
        ''' and bridator ColumnName is passed alongside, so the base helper can name the column in
        ''' what it reports. Keep the column and the name taken from the same member when adding
        ''' a field.
        ''' </summary>
        Public Property M_CompCN() As String
            Get
                ' The DataRow indexer runs first and returns the cell's current value as an
                ' Object, which is DBNull when the column is empty. Turning that into a String,
                ' including what an empty cell yields, is left entirely to GetFieldString.
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompCNColumn), Me.dt760_088.M_CompCNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Me(column) here reads the existing cell before SetField is called. SetField
                ' therefore receives the old value, the new value and the column name. It does not
                ' receive the column object, so the name string is the only thing passed that
                ' identifies the target column.
                Me.SetField(Me(Me.dt760_088.M_CompCNColumn), Value, Me.dt760_088.M_CompCNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The properties are declared in a different order from the table's columns. Each one
        ''' reaches its column through a named member, never by position, so reordering or inserting
        ''' properties here does not shift which cell a property touches.
        ''' </summary>
        Public Property M_CompCK() As String
            Get
                ' Both dt760_088 references must resolve to the same table that owns this row.
                ' Indexing a DataRow with a column from another table throws ArgumentException
                ' before GetFieldString runs.
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompCKColumn), Me.dt760_088.M_CompCKColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Assigning this property on a row whose state is Deleted throws inside Me(...).
                ' The exception is raised while the old value is being read, so SetField is never
                ' reached and nothing is written.
                Me.SetField(Me(Me.dt760_088.M_CompCKColumn), Value, Me.dt760_088.M_CompCKColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompCS() As String
            Get
                ' ColumnName is read from the live DataColumn on every call rather than copied
                ' into a constant. If the table's column is renamed at run time, the name passed
                ' to the helper follows it.
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompCSColumn), Me.dt760_088.M_CompCSColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.M_CompCSColumn), Value, Me.dt760_088.M_CompCSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumAmm is the only property in the class that is not a String. It is read through
        ''' GetFieldShort rather than GetFieldString, and any new numeric column needs the matching
        ''' typed reader.
        ''' </summary>
        Public Property NumAmm() As Short
            Get
                ' Whatever GetFieldShort returns is handed back as a Short, so callers get values
                ' only in the range -32768 to 32767.
                Return Me.GetFieldShort(Me(Me.dt760_088.NumAmmColumn), Me.dt760_088.NumAmmColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Because Value is declared Short, a caller that assigns an Integer relies on the
                ' implicit narrowing allowed by Option Strict Off. For example, 40000 does not fit
                ' and fails the conversion at the call site, before this setter starts.
                Me.SetField(Me(Me.dt760_088.NumAmmColumn), Value, Me.dt760_088.NumAmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The S_Comp…_F fields from here on are all strings and follow the same pattern as
        ''' M_CompCN. Each must stay paired with bridator own table column. Copying a block and
        ''' leaving the old column name in it makes two properties write the same column.
        ''' </summary>
        Public Property S_CompF_F() As String
            Get
                ' The getter's result is exactly what GetFieldString produces for this cell, and
                ' the setter adds no checks of its own. Length limits or formats for this field
                ' are therefore not enforced here.
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompF_FColumn), Me.dt760_088.S_CompF_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.S_CompF_FColumn), Value, Me.dt760_088.S_CompF_FColumn.ColumnName)
            End Set
        End Property

        Public Property S_CompA_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompA_FColumn), Me.dt760_088.S_CompA_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.S_CompA_FColumn), Value, Me.dt760_088.S_CompA_FColumn.ColumnName)
            End Set
        End Property

        Public Property S_CompB_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompB_FColumn), Me.dt760_088.S_CompB_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.S_CompB_FColumn), Value, Me.dt760_088.S_CompB_FColumn.ColumnName)
            End Set
        End Property

        Public Property S_CompH_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompH_FColumn), Me.dt760_088.S_CompH_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.S_CompH_FColumn), Value, Me.dt760_088.S_CompH_FColumn.ColumnName)
            End Set
        End Property

        Public Property S_CompL_F() As String
            Get
                ' Reading a property never changes the row. Only the setters call SetField, so
                ' merely reading a value does not alter the row's state or version.
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompL_FColumn), Me.dt760_088.S_CompL_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.S_CompL_FColumn), Value, Me.dt760_088.S_CompL_FColumn.ColumnName)
            End Set
        End Property

        Public Property S_CompT_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompT_FColumn), Me.dt760_088.S_CompT_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.S_CompT_FColumn), Value, Me.dt760_088.S_CompT_FColumn.ColumnName)
            End Set
        End Property

        Public Property S_CompI_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompI_FColumn), Me.dt760_088.S_CompI_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.S_CompI_FColumn), Value, Me.dt760_088.S_CompI_FColumn.ColumnName)
            End Set
        End Property

        Public Property S_CompK_F() As String
            Get
                ' As in every String property, the setter passes Value through unchanged.
                ' Trimming, Nothing or an empty string reach SetField exactly as the caller
                ' supplied them.
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompK_FColumn), Me.dt760_088.S_CompK_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.S_CompK_FColumn), Value, Me.dt760_088.S_CompK_FColumn.ColumnName)
            End Set
        End Property

        Public Property S_CompM_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompM_FColumn), Me.dt760_088.S_CompM_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.S_CompM_FColumn), Value, Me.dt760_088.S_CompM_FColumn.ColumnName)
            End Set
        End Property

        Public Property S_CompN_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompN_FColumn), Me.dt760_088.S_CompN_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.S_CompN_FColumn), Value, Me.dt760_088.S_CompN_FColumn.ColumnName)
            End Set
        End Property

        Public Property S_CompO_F() As String
            Get
                ' The property name and its column member differ only by the Column suffix. When
                ' adding a field, search for the exact member name so the getter and setter both
                ' point to it.
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompO_FColumn), Me.dt760_088.S_CompO_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.S_CompO_FColumn), Value, Me.dt760_088.S_CompO_FColumn.ColumnName)
            End Set
        End Property

        Public Property S_CompQ_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompQ_FColumn), Me.dt760_088.S_CompQ_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.S_CompQ_FColumn), Value, Me.dt760_088.S_CompQ_FColumn.ColumnName)
            End Set
        End Property

        Public Property S_CompS_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompS_FColumn), Me.dt760_088.S_CompS_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.S_CompS_FColumn), Value, Me.dt760_088.S_CompS_FColumn.ColumnName)
            End Set
        End Property

        Public Property S_CompJ_F() As String
            Get
                ' The getter and the setter each name the column member twice, four references per
                ' property in total. All four must be edited together, or reads and writes will go
                ' to different columns.
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompJ_FColumn), Me.dt760_088.S_CompJ_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.S_CompJ_FColumn), Value, Me.dt760_088.S_CompJ_FColumn.ColumnName)
            End Set
        End Property

        Public Property S_CompU_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompU_FColumn), Me.dt760_088.S_CompU_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.S_CompU_FColumn), Value, Me.dt760_088.S_CompU_FColumn.ColumnName)
            End Set
        End Property

        Public Property S_CompV_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompV_FColumn), Me.dt760_088.S_CompV_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.S_CompV_FColumn), Value, Me.dt760_088.S_CompV_FColumn.ColumnName)
            End Set
        End Property

        Public Property S_CompX_F() As String
            Get
                ' Each access goes through the table member again instead of caching the column in
                ' the row. A single row object therefore always follows the column objects of its
                ' current table.
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompX_FColumn), Me.dt760_088.S_CompX_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.S_CompX_FColumn), Value, Me.dt760_088.S_CompX_FColumn.ColumnName)
            End Set
        End Property

        Public Property S_CompZ_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompZ_FColumn), Me.dt760_088.S_CompZ_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.S_CompZ_FColumn), Value, Me.dt760_088.S_CompZ_FColumn.ColumnName)
            End Set
        End Property

        Public Property S_CompCE_F() As String
            Get
                ' Properties with two-letter suffixes follow the same accessor shape as the
                ' single-letter ones. Nothing in the row treats them differently.
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompCE_FColumn), Me.dt760_088.S_CompCE_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.S_CompCE_FColumn), Value, Me.dt760_088.S_CompCE_FColumn.ColumnName)
            End Set
        End Property

        Public Property S_CompFC_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompFC_FColumn), Me.dt760_088.S_CompFC_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.S_CompFC_FColumn), Value, Me.dt760_088.S_CompFC_FColumn.ColumnName)
            End Set
        End Property

        Public Property S_CompDI_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompDI_FColumn), Me.dt760_088.S_CompDI_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.S_CompDI_FColumn), Value, Me.dt760_088.S_CompDI_FColumn.ColumnName)
            End Set
        End Property

        Public Property S_CompVO_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompVO_FColumn), Me.dt760_088.S_CompVO_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.S_CompVO_FColumn), Value, Me.dt760_088.S_CompVO_FColumn.ColumnName)
            End Set
        End Property

        Public Property S_CompTR_F() As String
            Get
                ' Setting one property touches only its own cell. Related fields are not updated
                ' together, so callers must keep any cross-field consistency themselves.
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompTR_FColumn), Me.dt760_088.S_CompTR_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.S_CompTR_FColumn), Value, Me.dt760_088.S_CompTR_FColumn.ColumnName)
            End Set
        End Property

        Public Property S_CompTN_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompTN_FColumn), Me.dt760_088.S_CompTN_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.S_CompTN_FColumn), Value, Me.dt760_088.S_CompTN_FColumn.ColumnName)
            End Set
        End Property

        Public Property S_CompGN_F() As String
            Get
                ' Every property references a column member on dt760_088, so a new property
                ' compiles only after the table exposes the matching column member.
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompGN_FColumn), Me.dt760_088.S_CompGN_FColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' This is the last accessor. Any field appended after it must follow the same
                ' shape: the column object from dt760_088 and the name from that same column's
                ' ColumnName.
                Me.SetField(Me(Me.dt760_088.S_CompGN_FColumn), Value, Me.dt760_088.S_CompGN_FColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
