Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_Obbligatori
    Inherits DataSetBase
    Partial Public Class _760_027DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Looks up a row by bridator full composite key; returns Nothing when no row matches.
        ''' </summary>
        Public Overloads Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_027Row
            ' The values must be in the same order as the table's primary key columns, because
            ' DataRowCollection.Find matches by position; it throws if the table has no
            ' primary key.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_027Row)
        End Function

    End Class
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_027Row
        Inherits DataRowBase

        ''' <summary>
        ''' Rows are built only through the table's row builder, so Table is always a
        ''' _760_027DataTable and the cast below holds.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed table once, so every property below gets its column objects through
            ' this field instead of casting Table on each access. MyBase.New has to run first,
            ' because Table is only set once the builder has attached the base row.
            dt760_027 = CType(Table, _760_027DataTable)
        End Sub


        ''' <summary>
        ''' Each string property follows one pattern. On read, the cell value Me(column) and the
        ''' column's name go to GetFieldString. On write, they go to SetField with the new value.
        ''' How a null cell becomes a string is left to those base helpers.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' Me(column) returns the row's default version: the proposed value while an edit
                ' is open, otherwise the current one. On a deleted row this access throws instead
                ' of returning a value.
                Return GetFieldString(Me(dt760_027.FLAGColumn), dt760_027.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The cell's present value is passed alongside the new one, so SetField receives
                ' old value, new value and column name together.
                SetField(Me(dt760_027.FLAGColumn), Value, dt760_027.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The value is kept as text. Nothing here parses or checks it as a date, so any string is
        ''' written unchanged.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_027.DatVarColumn), dt760_027.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_027.DatVarColumn), Value, dt760_027.DatVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like DatVar, this is a plain string with no format check on either read or write.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_027.OraVarColumn), dt760_027.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_027.OraVarColumn), Value, dt760_027.OraVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same string pattern as FLAG, on its own column.
        ''' </summary>
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_027.FlagEditColumn), dt760_027.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_027.FlagEditColumn), Value, dt760_027.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the first of the three values FindByKey expects. Changing it changes the row's
        ''' key, so a later FindByKey with the old value misses this row. A value that duplicates
        ''' another row's full key can be rejected by the table's primary key.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_027.ChiavePadreColumn), dt760_027.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' A write goes through SetField like any other column, so no special key handling
                ' happens here.
                SetField(Me(dt760_027.ChiavePadreColumn), Value, dt760_027.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the second key value, with the same caveats as ChiavePadre. The third key
        ''' column, Sys_NumArc, has no property in this class.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_027.ChiaveCustomColumn), dt760_027.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_027.ChiaveCustomColumn), Value, dt760_027.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calculation mode. The setter only stores 0, 1 or 2; any other value is not written.
        ''' </summary>
        Public Property Calc_N() As Int16
            Get
                ' The getter does no range check. A value that reached the column some other way,
                ' such as a load from the database, comes back as-is even outside 0 to 2. The
                ' check applies only to writes through this property.
                Return GetFieldShort(Me(dt760_027.Calc_NColumn), dt760_027.Calc_NColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Allowed values, separated by "|". The order here does not matter, because
                ' the check below is a substring match.
                Dim strColumnValue As String = "0|2|1"
                ' Because any two adjacent digits in the list are split by "|", no
                ' multi-character value can match. So -1, 10 and 21 are rejected along with 3
                ' and up.
                If (Not strColumnValue.Contains(Value.ToString)) Then
                    ' A rejected value leaves the column unchanged and throws nothing. The
                    ' caller gets no sign of failure apart from this modal message, so code
                    ' that runs without a user interface still stops here until someone
                    ' dismisses the box.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_N della tabella 760_027", Value.ToString))
                Else
                    ' Traced examples: Value = 2 gives "2", which "0|2|1" contains, so it is
                    ' stored. Value = 12 gives "12", which is not in the list, so the column keeps
                    ' its old value.
                    SetField(Me(dt760_027.Calc_NColumn), Value, dt760_027.Calc_NColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike Calc_N, this setter has no allowed-value list, so any Int16 is written.
        ''' </summary>
        Public Property TipoIns() As Int16
            Get
                ' Reads through GetFieldShort, the same helper as Calc_N, so both Int16 columns
                ' share one null/conversion path.
                Return GetFieldShort(Me(dt760_027.TipoInsColumn), dt760_027.TipoInsColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_027.TipoInsColumn), Value, dt760_027.TipoInsColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The numeric totals come in pairs. The plain property reads and writes, and always
        ''' reads with False as the sign argument. The read-only overload with bolNegative lets
        ''' the caller choose that argument.
        ''' </summary>
        Public Property N1Dom() As Long
            Get
                ' The plain getter always passes False. Callers that need the other behaviour must
                ' use the overload with an argument.
                Return GetFieldlong(Me(dt760_027.N1DomColumn), dt760_027.N1DomColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long is stored unchanged. No sign handling happens on write, whatever
                ' bolNegative does when the value is read.
                SetField(Me(dt760_027.N1DomColumn), Value, dt760_027.N1DomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same column as N1Dom above. Only the sign argument passed to GetFieldlong differs,
        ''' and there is no setter, so writes go through the plain property.
        ''' </summary>
        Public ReadOnly Property N1Dom(ByVal bolNegative As Boolean) As Long
            Get
                ' VB picks between the two N1Dom members by argument count. N1Dom with no argument
                ' is the writable property, and N1Dom(x) is this read-only one.
                Return GetFieldlong(Me(dt760_027.N1DomColumn), dt760_027.N1DomColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read/write pair as N1Dom, bound to N1AgrColumn.
        ''' </summary>
        Public Property N1Agr() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N1AgrColumn), dt760_027.N1AgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N1AgrColumn), Value, dt760_027.N1AgrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload for N1Agr. It shares the column with the property above and differs
        ''' only in the sign argument.
        ''' </summary>
        Public ReadOnly Property N1Agr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N1AgrColumn), dt760_027.N1AgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' When copying a pair for a new column, change the column reference and its ColumnName
        ''' together in every getter and setter. Otherwise the helper gets a name that does not
        ''' match the value it is handed.
        ''' </summary>
        Public Property N1() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N1Column), dt760_027.N1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N1Column), Value, dt760_027.N1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' N1 with an argument reads the same cell as N1 without one. Only the sign argument given
        ''' to GetFieldlong differs.
        ''' </summary>
        Public ReadOnly Property N1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N1Column), dt760_027.N1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair pattern on N1TrustDomColumn. The setter stores the Long as given.
        ''' </summary>
        Public Property N1TrustDom() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N1TrustDomColumn), dt760_027.N1TrustDomColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N1TrustDomColumn), Value, dt760_027.N1TrustDomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only sign-aware view of N1TrustDom.
        ''' </summary>
        Public ReadOnly Property N1TrustDom(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N1TrustDomColumn), dt760_027.N1TrustDomColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair pattern on N1TrustAgrColumn.
        ''' </summary>
        Public Property N1TrustAgr() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N1TrustAgrColumn), dt760_027.N1TrustAgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N1TrustAgrColumn), Value, dt760_027.N1TrustAgrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only sign-aware view of N1TrustAgr. There is no setter, so writes go through the
        ''' property above.
        ''' </summary>
        Public ReadOnly Property N1TrustAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N1TrustAgrColumn), dt760_027.N1TrustAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair pattern on N2Column, with False as the fixed sign argument on read.
        ''' </summary>
        Public Property N2() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N2Column), dt760_027.N2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N2Column), Value, dt760_027.N2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload for N2.
        ''' </summary>
        Public ReadOnly Property N2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N2Column), dt760_027.N2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair pattern on N2DaRBColumn.
        ''' </summary>
        Public Property N2DaRB() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N2DaRBColumn), dt760_027.N2DaRBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N2DaRBColumn), Value, dt760_027.N2DaRBColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload for N2DaRB, with the sign argument chosen by the caller.
        ''' </summary>
        Public ReadOnly Property N2DaRB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N2DaRBColumn), dt760_027.N2DaRBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair pattern on N2TrustColumn.
        ''' </summary>
        Public Property N2Trust() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N2TrustColumn), dt760_027.N2TrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N2TrustColumn), Value, dt760_027.N2TrustColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload for N2Trust.
        ''' </summary>
        Public ReadOnly Property N2Trust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N2TrustColumn), dt760_027.N2TrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair pattern on N3Column.
        ''' </summary>
        Public Property N3() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N3Column), dt760_027.N3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N3Column), Value, dt760_027.N3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload for N3.
        ''' </summary>
        Public ReadOnly Property N3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N3Column), dt760_027.N3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair pattern on N4Column.
        ''' </summary>
        Public Property N4() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N4Column), dt760_027.N4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N4Column), Value, dt760_027.N4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload for N4.
        ''' </summary>
        Public ReadOnly Property N4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N4Column), dt760_027.N4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair pattern on N5Column.
        ''' </summary>
        Public Property N5() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N5Column), dt760_027.N5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N5Column), Value, dt760_027.N5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload for N5.
        ''' </summary>
        Public ReadOnly Property N5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N5Column), dt760_027.N5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair pattern on N6DaRFColumn.
        ''' </summary>
        Public Property N6DaRF() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N6DaRFColumn), dt760_027.N6DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N6DaRFColumn), Value, dt760_027.N6DaRFColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload for N6DaRF.
        ''' </summary>
        Public ReadOnly Property N6DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N6DaRFColumn), dt760_027.N6DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair pattern on N6_S184c1Column, the last numeric total in the row.
        ''' </summary>
        Public Property N6_S184c1() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N6_S184c1Column), dt760_027.N6_S184c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As with every setter in this class apart from Calc_N, the value is handed
                ' straight to SetField with no range or sign check.
                SetField(Me(dt760_027.N6_S184c1Column), Value, dt760_027.N6_S184c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload for N6_S184c1. It closes the row's set of paired totals, each of
        ''' which reads one column two ways.
        ''' </summary>
        Public ReadOnly Property N6_S184c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N6_S184c1Column), dt760_027.N6_S184c1Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class
End Class
