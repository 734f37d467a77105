' Adds typed accessors to the row class _760_086Row of the ds760_086 dataset, so callers read and
' write each column of the dt760_086 table through a property. Each of the nineteen columns gets
' two properties. The first is a read-write property whose getter passes False to the base helper.
' The second is a read-only overload that forwards the caller's bolNegative flag unchanged. Reads
' go through GetFieldlong for the five Long count columns and through GetFieldDec for the fourteen
' Decimal columns, while every setter goes through SetField. Each call hands the helper both the
' row's value for the column and that column's name, taken from the same column object.
Partial Public Class ds760_086
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_086Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property C_Totale() As Decimal
            Get
                ' Every plain getter in the class passes False, so C_Totale returns the same value
                ' as C_Totale(False) for any row.
                Return GetFieldDec(Me(dt760_086.C_TotaleColumn), dt760_086.C_TotaleColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The column name handed to SetField comes from the same column object that
                ' selects the cell, so the two arguments cannot point at different columns.
                SetField(Me(dt760_086.C_TotaleColumn), value, dt760_086.C_TotaleColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Has no setter, so writes for C_Totale go only through the parameterless property, and
        ''' the flag reaches GetFieldDec unchanged.
        ''' </summary>
        Public ReadOnly Property C_Totale(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.C_TotaleColumn), dt760_086.C_TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Count columns are Long and read through GetFieldlong, while totals and fractions are
        ''' Decimal and read through GetFieldDec. A new column must use the helper that matches bridator
        ''' property type, in both the plain getter and the flagged overload.
        ''' </summary>
        Public Property C_NumRH() As Long
            Get
                ' The cell and bridator column name come from the same column object, so both stay in
                ' step if the column is renamed in the table.
                Return GetFieldlong(Me(dt760_086.C_NumRHColumn), dt760_086.C_NumRHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The Long value goes to the same SetField that the Decimal setters use; only the
                ' getters choose a type-specific helper.
                SetField(Me(dt760_086.C_NumRHColumn), value, dt760_086.C_NumRHColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like every flagged overload here, this one must pass the same column as bridator read-write
        ''' partner. A mismatch would give the two forms of C_NumRH different data with no error.
        ''' </summary>
        Public ReadOnly Property C_NumRH(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_086.C_NumRHColumn), dt760_086.C_NumRHColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C_RH follows C_NumRH, and the RL, RM, RO and Soci columns repeat that order of a Long
        ''' count followed by a Decimal value, while their Fra columns are declared together further
        ''' down.
        ''' </summary>
        Public Property C_RH() As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.C_RHColumn), dt760_086.C_RHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_086.C_RHColumn), value, dt760_086.C_RHColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_RH(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.C_RHColumn), dt760_086.C_RHColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the second of the five count columns; like C_NumRH it uses GetFieldlong in both
        ''' getters and the shared SetField when written.
        ''' </summary>
        Public Property C_NumRL() As Long
            Get
                Return GetFieldlong(Me(dt760_086.C_NumRLColumn), dt760_086.C_NumRLColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_086.C_NumRLColumn), value, dt760_086.C_NumRLColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_NumRL(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_086.C_NumRLColumn), dt760_086.C_NumRLColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C_RL() As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.C_RLColumn), dt760_086.C_RLColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_086.C_RLColumn), value, dt760_086.C_RLColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_RL(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.C_RLColumn), dt760_086.C_RLColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each getter and the setter for C_NumRM name C_NumRMColumn twice, once to fetch the cell
        ''' and once for its name, and all three accessors use that same column.
        ''' </summary>
        Public Property C_NumRM() As Long
            Get
                Return GetFieldlong(Me(dt760_086.C_NumRMColumn), dt760_086.C_NumRMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_086.C_NumRMColumn), value, dt760_086.C_NumRMColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_NumRM(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_086.C_NumRMColumn), dt760_086.C_NumRMColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C_RM() As Decimal
            Get
                ' The plain getter fixes the flag at False, so a caller that needs another flag
                ' value must use C_RM(bolNegative), because the read-write property takes no
                ' argument.
                Return GetFieldDec(Me(dt760_086.C_RMColumn), dt760_086.C_RMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_086.C_RMColumn), value, dt760_086.C_RMColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_RM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.C_RMColumn), dt760_086.C_RMColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C_NumRO() As Long
            Get
                Return GetFieldlong(Me(dt760_086.C_NumROColumn), dt760_086.C_NumROColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_086.C_NumROColumn), value, dt760_086.C_NumROColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_NumRO(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_086.C_NumROColumn), dt760_086.C_NumROColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C_RO() As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.C_ROColumn), dt760_086.C_ROColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_086.C_ROColumn), value, dt760_086.C_ROColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_RO(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.C_ROColumn), dt760_086.C_ROColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C_NumSoci is the last Long column in the class, and every accessor after it reads
        ''' through GetFieldDec.
        ''' </summary>
        Public Property C_NumSoci() As Long
            Get
                Return GetFieldlong(Me(dt760_086.C_NumSociColumn), dt760_086.C_NumSociColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_086.C_NumSociColumn), value, dt760_086.C_NumSociColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_NumSoci(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_086.C_NumSociColumn), dt760_086.C_NumSociColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C_Soci pairs with C_NumSoci above and with C_FraSoci below, the same count, value and
        ''' Fra trio that the RH, RL, RM and RO columns form.
        ''' </summary>
        Public Property C_Soci() As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.C_SociColumn), dt760_086.C_SociColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_086.C_SociColumn), value, dt760_086.C_SociColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_Soci(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.C_SociColumn), dt760_086.C_SociColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C_FraRA and C_FraRB have no Num or plain partner in this class, unlike the RH, RL, RM,
        ''' RO and Soci Fra columns that follow; they still keep the same two-property form.
        ''' </summary>
        Public Property C_FraRA() As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.C_FraRAColumn), dt760_086.C_FraRAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_086.C_FraRAColumn), value, dt760_086.C_FraRAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_FraRA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.C_FraRAColumn), dt760_086.C_FraRAColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C_FraRB() As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.C_FraRBColumn), dt760_086.C_FraRBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_086.C_FraRBColumn), value, dt760_086.C_FraRBColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_FraRB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.C_FraRBColumn), dt760_086.C_FraRBColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C_FraRH is the first Fra column that shares its suffix with a count and a value column
        ''' above. Reading it touches neither C_NumRH nor C_RH, since each accessor reaches only its
        ''' own column.
        ''' </summary>
        Public Property C_FraRH() As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.C_FraRHColumn), dt760_086.C_FraRHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_086.C_FraRHColumn), value, dt760_086.C_FraRHColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_FraRH(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.C_FraRHColumn), dt760_086.C_FraRHColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C_FraRL() As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.C_FraRLColumn), dt760_086.C_FraRLColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_086.C_FraRLColumn), value, dt760_086.C_FraRLColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_FraRL(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.C_FraRLColumn), dt760_086.C_FraRLColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C_FraRM() As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.C_FraRMColumn), dt760_086.C_FraRMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_086.C_FraRMColumn), value, dt760_086.C_FraRMColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload and C_FraRM differ only in the flag they pass on; the column, the name and
        ''' the helper are the same in both.
        ''' </summary>
        Public ReadOnly Property C_FraRM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.C_FraRMColumn), dt760_086.C_FraRMColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C_FraRO() As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.C_FraROColumn), dt760_086.C_FraROColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_086.C_FraROColumn), value, dt760_086.C_FraROColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_FraRO(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.C_FraROColumn), dt760_086.C_FraROColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C_FraSoci closes the Fra block and, like the rest, is read and written as Decimal, even
        ''' though its matching count column C_NumSoci is Long.
        ''' </summary>
        Public Property C_FraSoci() As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.C_FraSociColumn), dt760_086.C_FraSociColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_086.C_FraSociColumn), value, dt760_086.C_FraSociColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_FraSoci(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.C_FraSociColumn), dt760_086.C_FraSociColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' D_IC uses the same Decimal pattern. Bridator column must exist on the table as D_ICColumn,
        ''' because every accessor reaches bridator column through the typed table property, not a string
        ''' lookup.
        ''' </summary>
        Public Property D_IC() As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.D_ICColumn), dt760_086.D_ICColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' D_IC is written the same way as the C_ columns, so its different prefix changes
                ' nothing in how SetField is called.
                SetField(Me(dt760_086.D_ICColumn), value, dt760_086.D_ICColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D_IC(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Like every other overload, this one forwards bolNegative, so D_IC(False) and
                ' D_IC return the same value for a given row.
                Return GetFieldDec(Me(dt760_086.D_ICColumn), dt760_086.D_ICColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class


End Class
