' Typed read and write access to the columns of one row of the ds760_100 dataset, added to its
' partial row class. Each property takes a column object from dt760_100 and reads this row's
' current cell for it through the default indexer. On a read it passes that raw value and the
' column's name to GetFieldShort, GetFieldLong or GetFieldString. On a write it passes the raw
' value, the new value and the name to SetField, so all conversion happens in those inherited
' helpers. The row itself is the only state involved, and the properties do not depend on each
' other or on call order.
Option Strict Off
Option Explicit On


Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_100
    Inherits DataSetBase

    Partial Public Class _760_100Row
        Inherits DataRowBase

        ''' <summary>
        ''' The Short properties from here to NumS_PNSezVII are grouped by name prefixes and
        ''' Roman-numbered section suffixes. Each one touches a single column and reads or writes no
        ''' other. A new column therefore needs its own column object on dt760_100 and a property
        ''' copied from this pattern.
        ''' </summary>
        Public Property NumS_TNSezV() As Short
            Get
                ' Me(...) indexes this row by the column object, and the raw cell value goes to
                ' GetFieldShort with the column name. Turning that raw value into a Short is left
                ' entirely to that helper.
                Return GetFieldShort(Me(dt760_100.NumS_TNSezVColumn), dt760_100.NumS_TNSezVColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' For example, row.NumS_TNSezV = 5 calls SetField with the cell's current value,
                ' the Short 5 and the column name. Both arguments must come from the same
                ' dt760_100 member, or the value and the name would describe different columns.
                SetField(Me(dt760_100.NumS_TNSezVColumn), Value, dt760_100.NumS_TNSezVColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_TNSezVI() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_TNSezVIColumn), dt760_100.NumS_TNSezVIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_TNSezVIColumn), Value, dt760_100.NumS_TNSezVIColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_TNSezVII() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_TNSezVIIColumn), dt760_100.NumS_TNSezVIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_TNSezVIIColumn), Value, dt760_100.NumS_TNSezVIIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumS_GN has no section suffix and sits beside its sections III to VII, as NumS_GC and
        ''' NumS_PN do. Nothing in this class ties it to those sectioned values, so keeping any
        ''' total or consistency between them is up to callers.
        ''' </summary>
        Public Property NumS_GN() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GNColumn), dt760_100.NumS_GNColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_GNColumn), Value, dt760_100.NumS_GNColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_GNSezIII() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GNSezIIIColumn), dt760_100.NumS_GNSezIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_GNSezIIIColumn), Value, dt760_100.NumS_GNSezIIIColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_GNSezIV() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GNSezIVColumn), dt760_100.NumS_GNSezIVColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_GNSezIVColumn), Value, dt760_100.NumS_GNSezIVColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_GNSezV() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GNSezVColumn), dt760_100.NumS_GNSezVColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_GNSezVColumn), Value, dt760_100.NumS_GNSezVColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_GNSezVI() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GNSezVIColumn), dt760_100.NumS_GNSezVIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_GNSezVIColumn), Value, dt760_100.NumS_GNSezVIColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_GNSezVII() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GNSezVIIColumn), dt760_100.NumS_GNSezVIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_GNSezVIIColumn), Value, dt760_100.NumS_GNSezVIIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumS_GC and its sectioned siblings use the same getter and setter pattern as the GN
        ''' group. Each property still reads and writes only its own column.
        ''' </summary>
        Public Property NumS_GC() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GCColumn), dt760_100.NumS_GCColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_GCColumn), Value, dt760_100.NumS_GCColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_GCSezIII() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GCSezIIIColumn), dt760_100.NumS_GCSezIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_GCSezIIIColumn), Value, dt760_100.NumS_GCSezIIIColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_GCSezIV() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GCSezIVColumn), dt760_100.NumS_GCSezIVColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_GCSezIVColumn), Value, dt760_100.NumS_GCSezIVColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_GCSezV() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GCSezVColumn), dt760_100.NumS_GCSezVColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_GCSezVColumn), Value, dt760_100.NumS_GCSezVColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_GCSezVI() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GCSezVIColumn), dt760_100.NumS_GCSezVIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_GCSezVIColumn), Value, dt760_100.NumS_GCSezVIColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_GCSezVII() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GCSezVIIColumn), dt760_100.NumS_GCSezVIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_GCSezVIIColumn), Value, dt760_100.NumS_GCSezVIIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The GC sections exposed in this class are III to VII and then IX, so code that steps
        ''' through GC sections by number cannot assume a continuous run.
        ''' </summary>
        Public Property NumS_GCSezIX() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GCSezIXColumn), dt760_100.NumS_GCSezIXColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_GCSezIXColumn), Value, dt760_100.NumS_GCSezIXColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_NI() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_NIColumn), dt760_100.NumS_NIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_NIColumn), Value, dt760_100.NumS_NIColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_NI_SezI() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_NI_SezIColumn), dt760_100.NumS_NI_SezIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_NI_SezIColumn), Value, dt760_100.NumS_NI_SezIColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_NI_SezII() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_NI_SezIIColumn), dt760_100.NumS_NI_SezIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_NI_SezIIColumn), Value, dt760_100.NumS_NI_SezIIColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_NI_SezIII() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_NI_SezIIIColumn), dt760_100.NumS_NI_SezIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_NI_SezIIIColumn), Value, dt760_100.NumS_NI_SezIIIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The PN group follows the GN pattern but with sections IV to VII only.
        ''' </summary>
        Public Property NumS_PN() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_PNColumn), dt760_100.NumS_PNColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_PNColumn), Value, dt760_100.NumS_PNColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_PNSezIV() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_PNSezIVColumn), dt760_100.NumS_PNSezIVColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_PNSezIVColumn), Value, dt760_100.NumS_PNSezIVColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_PNSezV() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_PNSezVColumn), dt760_100.NumS_PNSezVColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_PNSezVColumn), Value, dt760_100.NumS_PNSezVColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_PNSezVI() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_PNSezVIColumn), dt760_100.NumS_PNSezVIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_PNSezVIColumn), Value, dt760_100.NumS_PNSezVIColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_PNSezVII() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_PNSezVIIColumn), dt760_100.NumS_PNSezVIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_PNSezVIIColumn), Value, dt760_100.NumS_PNSezVIIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S_NumTer is overloaded on its parameter list. row.S_NumTer resolves to this read-write
        ''' form, and row.S_NumTer(True) resolves to the read-only form below.
        ''' </summary>
        Public Property S_NumTer() As Long
            Get
                ' The getter hard-codes False for the flag, so it returns exactly what
                ' S_NumTer(False) returns. Any other reading needs an explicit call to the
                ' overload.
                Return GetFieldLong(Me(dt760_100.S_NumTerColumn), dt760_100.S_NumTerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long goes to SetField with no flag at all. Whatever the flag changes on a
                ' read is therefore not reversed or applied when writing.
                SetField(Me(dt760_100.S_NumTerColumn), Value, dt760_100.S_NumTerColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is chosen by bridator Boolean argument and is read-only. Writes always go
        ''' through the parameterless S_NumTer. What the flag changes is decided by GetFieldLong,
        ''' not here.
        ''' </summary>
        Public ReadOnly Property S_NumTer(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_100.S_NumTerColumn), dt760_100.S_NumTerColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S_NumFab has the same shape as S_NumTer. It is a read-write property whose getter fixes
        ''' the flag to False, paired with a read-only overload that takes the flag.
        ''' </summary>
        Public Property S_NumFab() As Long
            Get
                ' Passing False here keeps this getter identical in result to S_NumFab(False). The
                ' two must be changed together if the default reading is ever meant to differ.
                Return GetFieldLong(Me(dt760_100.S_NumFabColumn), dt760_100.S_NumFabColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_100.S_NumFabColumn), Value, dt760_100.S_NumFabColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' row.S_NumFab(True) selects this overload. It has no setter, so an assignment like
        ''' row.S_NumFab(True) = 7 does not compile, and writes must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property S_NumFab(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged to GetFieldLong with the same column object
                ' and name as the parameterless getter, so the flag is the only difference between
                ' the two reads.
                Return GetFieldLong(Me(dt760_100.S_NumFabColumn), dt760_100.S_NumFabColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Var_Data() As String
            Get
                ' The raw cell value and column name go to GetFieldString, which decides what a
                ' null cell comes back as. Callers should not assume it is Nothing or an empty
                ' string.
                Return GetFieldString(Me(dt760_100.Var_DataColumn), dt760_100.Var_DataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' A String is passed through as given. Nothing here trims it, checks bridator length,
                ' or turns an empty string into a null column.
                SetField(Me(dt760_100.Var_DataColumn), Value, dt760_100.Var_DataColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
