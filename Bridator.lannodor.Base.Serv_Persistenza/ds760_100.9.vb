' Adds to the typed dataset class ds760_100 a nested row type whose 29 public Int16 properties
' each map one column of the table reached through dt760_100. A read goes from the row indexer,
' which yields the stored object, into GetFieldShort together with the column name; a write hands
' the current cell, the new Int16 and the column name to SetField. Both the column objects and
' their names are taken from dt760_100, so that member must not be Nothing when any property is
' used, or the access fails with a NullReferenceException. No property calls another or touches a
' second column, so callers may use them in any order.
Partial Public Class ds760_100
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_100Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' All properties below follow one pattern. The getter passes the raw cell value and the
        ''' column name to GetFieldShort, and the setter passes the current cell value, the new
        ''' value and the column name to SetField. Missing values are handled only inside those base
        ''' helpers, never in this class. Each property touches only bridator own column, and no count
        ''' here is derived from another.
        ''' </summary>
        Public Property NumM_CS() As Int16
            Get
                ' Me(column) returns the stored object for this row, which can be DBNull. The cast
                ' to Int16 is left to GetFieldShort, so the getter adds no default or conversion
                ' of bridator own.
                Return GetFieldShort(Me(dt760_100.NumM_CSColumn), dt760_100.NumM_CSColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Me(column) is evaluated before SetField runs, so SetField receives what the row
                ' holds now alongside value; whether the row is updated through that first
                ' argument rests on SetField, because Visual Basic copies a property argument back
                ' into the row only when the matching parameter is declared ByRef.
                SetField(Me(dt760_100.NumM_CSColumn), value, dt760_100.NumM_CSColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each property hands the same DataColumn to the indexer and, through ColumnName, to the
        ''' helper, so renaming the column in the table keeps both in step; a property copied from
        ''' this pattern that changes only one of the two references would read one column while
        ''' passing the name of another.
        ''' </summary>
        Public Property NumM_CS_SezIII() As Int16
            Get
                ' The DataRow indexer throws if the row has been deleted or if the column does not
                ' belong to this row's table, so a getter can fail before GetFieldShort is
                ' reached.
                Return GetFieldShort(Me(dt760_100.NumM_CS_SezIIIColumn), dt760_100.NumM_CS_SezIIIColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' value is already an Int16 when the setter runs, so a caller assigning an Integer
                ' such as 40000 (outside -32768 to 32767) fails at the call site with an
                ' OverflowException under Option Strict Off, or does not compile under Option
                ' Strict On; SetField never sees such a value.
                SetField(Me(dt760_100.NumM_CS_SezIIIColumn), value, dt760_100.NumM_CS_SezIIIColumn.ColumnName)
            End Set
        End Property
        Public Property NumM_CS_SezIV() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_CS_SezIVColumn), dt760_100.NumM_CS_SezIVColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_CS_SezIVColumn), value, dt760_100.NumM_CS_SezIVColumn.ColumnName)
            End Set
        End Property
        Public Property NumM_CS19() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_CS19Column), dt760_100.NumM_CS19Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_CS19Column), value, dt760_100.NumM_CS19Column.ColumnName)
            End Set
        End Property
        Public Property NumM_CS23() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_CS23Column), dt760_100.NumM_CS23Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_CS23Column), value, dt760_100.NumM_CS23Column.ColumnName)
            End Set
        End Property
        Public Property NumM_CS25() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_CS25Column), dt760_100.NumM_CS25Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_CS25Column), value, dt760_100.NumM_CS25Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reading a cell through the DataRow indexer does not change the row's RowState by itself,
        ''' so any change of state on a read could come only from GetFieldShort.
        ''' </summary>
        Public Property NumM_CSNumDichInt() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_CSNumDichIntColumn), dt760_100.NumM_CSNumDichIntColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_CSNumDichIntColumn), value, dt760_100.NumM_CSNumDichIntColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The setter's parameter is a plain Int16, so this property offers no way to put DBNull
        ''' back into the cell; clearing it has to go through the DataRow indexer directly, for
        ''' example Me(dt760_100.NumM_NEColumn) = DBNull.Value.
        ''' </summary>
        Public Property NumM_NE() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_NEColumn), dt760_100.NumM_NEColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_NEColumn), value, dt760_100.NumM_NEColumn.ColumnName)
            End Set
        End Property
        Public Property NumM_ME() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_MEColumn), dt760_100.NumM_MEColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_MEColumn), value, dt760_100.NumM_MEColumn.ColumnName)
            End Set
        End Property
        Public Property NumM_CC() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_CCColumn), dt760_100.NumM_CCColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_CCColumn), value, dt760_100.NumM_CCColumn.ColumnName)
            End Set
        End Property
        Public Property NumM_CK() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_CKColumn), dt760_100.NumM_CKColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_CKColumn), value, dt760_100.NumM_CKColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' When a new property of this kind is added, the dt760_100 member must already expose a
        ''' matching column accessor, since the getter and setter each reference it three times in
        ''' total and compile only if it exists.
        ''' </summary>
        Public Property NumM_NC() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_NCColumn), dt760_100.NumM_NCColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_NCColumn), value, dt760_100.NumM_NCColumn.ColumnName)
            End Set
        End Property
        Public Property NumM_MC() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_MCColumn), dt760_100.NumM_MCColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_MCColumn), value, dt760_100.NumM_MCColumn.ColumnName)
            End Set
        End Property
        Public Property NumM_NE_SezIA() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_NE_SezIAColumn), dt760_100.NumM_NE_SezIAColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_NE_SezIAColumn), value, dt760_100.NumM_NE_SezIAColumn.ColumnName)
            End Set
        End Property
        Public Property NumM_NE_SezIB() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_NE_SezIBColumn), dt760_100.NumM_NE_SezIBColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_NE_SezIBColumn), value, dt760_100.NumM_NE_SezIBColumn.ColumnName)
            End Set
        End Property
        Public Property NumM_NE_SezIC() As Int16
            Get
                ' The column accessor is read on every call, not cached in the row, so each get
                ' and set reflects whichever column object dt760_100 returns at that moment.
                Return GetFieldShort(Me(dt760_100.NumM_NE_SezICColumn), dt760_100.NumM_NE_SezICColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_NE_SezICColumn), value, dt760_100.NumM_NE_SezICColumn.ColumnName)
            End Set
        End Property
        Public Property NumM_NF_SezI() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_NF_SezIColumn), dt760_100.NumM_NF_SezIColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_NF_SezIColumn), value, dt760_100.NumM_NF_SezIColumn.ColumnName)
            End Set
        End Property
        Public Property NumM_NF_SezIII() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_NF_SezIIIColumn), dt760_100.NumM_NF_SezIIIColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_NF_SezIIIColumn), value, dt760_100.NumM_NF_SezIIIColumn.ColumnName)
            End Set
        End Property
        Public Property NumM_NF_SezIV() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_NF_SezIVColumn), dt760_100.NumM_NF_SezIVColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_NF_SezIVColumn), value, dt760_100.NumM_NF_SezIVColumn.ColumnName)
            End Set
        End Property
        Public Property NumM_NF_SezV_Naz() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_NF_SezV_NazColumn), dt760_100.NumM_NF_SezV_NazColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_NF_SezV_NazColumn), value, dt760_100.NumM_NF_SezV_NazColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' To tell an empty cell from a stored number, check IsNull(dt760_100.NumM_NR_SezIColumn)
        ''' on the row before reading, because the Int16 result carries no empty state of its own.
        ''' </summary>
        Public Property NumM_NR_SezI() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_NR_SezIColumn), dt760_100.NumM_NR_SezIColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_NR_SezIColumn), value, dt760_100.NumM_NR_SezIColumn.ColumnName)
            End Set
        End Property
        Public Property NumM_NR_SezII() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_NR_SezIIColumn), dt760_100.NumM_NR_SezIIColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_NR_SezIIColumn), value, dt760_100.NumM_NR_SezIIColumn.ColumnName)
            End Set
        End Property
        Public Property NumM_NX() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_NXColumn), dt760_100.NumM_NXColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_NXColumn), value, dt760_100.NumM_NXColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The NX properties sit in seven separate columns; setting one of the section properties
        ''' leaves NumM_NX and the other sections as they were.
        ''' </summary>
        Public Property NumM_NX_SezI() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_NX_SezIColumn), dt760_100.NumM_NX_SezIColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_NX_SezIColumn), value, dt760_100.NumM_NX_SezIColumn.ColumnName)
            End Set
        End Property
        Public Property NumM_NX_SezII() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_NX_SezIIColumn), dt760_100.NumM_NX_SezIIColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_NX_SezIIColumn), value, dt760_100.NumM_NX_SezIIColumn.ColumnName)
            End Set
        End Property
        Public Property NumM_NX_SezIII() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_NX_SezIIIColumn), dt760_100.NumM_NX_SezIIIColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_NX_SezIIIColumn), value, dt760_100.NumM_NX_SezIIIColumn.ColumnName)
            End Set
        End Property
        Public Property NumM_NX_SezIV() As Int16
            Get
                ' Reading a value right after setting it returns the current version of the cell,
                ' since the DataRow indexer with only a column argument reads the current version;
                ' the original version stays available until AcceptChanges on the row or table.
                Return GetFieldShort(Me(dt760_100.NumM_NX_SezIVColumn), dt760_100.NumM_NX_SezIVColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_NX_SezIVColumn), value, dt760_100.NumM_NX_SezIVColumn.ColumnName)
            End Set
        End Property
        Public Property NumM_NX_SezV() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_NX_SezVColumn), dt760_100.NumM_NX_SezVColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_100.NumM_NX_SezVColumn), value, dt760_100.NumM_NX_SezVColumn.ColumnName)
            End Set
        End Property
        Public Property NumM_NX_SezVI() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumM_NX_SezVIColumn), dt760_100.NumM_NX_SezVIColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Separate setters are separate writes; to apply several as one edit, so that the
                ' table's change events and constraint checks run together, wrap the assignments
                ' in the row's BeginEdit and EndEdit, which DataRow provides.
                SetField(Me(dt760_100.NumM_NX_SezVIColumn), value, dt760_100.NumM_NX_SezVIColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
