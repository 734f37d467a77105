' Extends the dataset class ds760_Obbligatori with typed accessors for the row type _760_032Row.
' Each accessor maps to a single column of the dt760_032 table. Reads go through the base row
' helpers GetFieldDec, GetFieldlong and GetFieldShort. Writes go through SetField, and every
' helper is given the column's current cell and its column name. Decimal and Long columns come in
' pairs: a read-write property whose getter passes False as the sign flag, and a read-only
' overload that forwards the caller's flag; Short columns have one read-write property, and only
' ModCompInt checks the value before storing it.
Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-only. With bolNegative set to True, GetFieldDec returns the amount with bridator sign
        ''' turned, and the stored value is not changed. This overload can only read; nothing here
        ''' writes the column.
        ''' </summary>
        Public ReadOnly Property DetraInvStartUp(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Me(column) is the row's indexer on the DataColumn, so the helper receives the
                ' raw cell value, which is DBNull.Value for a column never set; turning that case
                ' into a Decimal is left to GetFieldDec.
                Return GetFieldDec(Me(Me.dt760_032.DetraInvStartUpColumn), dt760_032.DetraInvStartUpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' In the default read-write form, the getter always passes False, so it returns the stored
        ''' amount with its sign as is. The setter hands the value and column name to SetField,
        ''' which performs the write on the row.
        ''' </summary>
        Public Property IntUtiInvStartUp() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.IntUtiInvStartUpColumn), dt760_032.IntUtiInvStartUpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_032.IntUtiInvStartUpColumn), value, dt760_032.IntUtiInvStartUpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This uses the same column as the parameterless IntUtiInvStartUp. VB picks between them
        ''' by argument count, so IntUtiInvStartUp(True) resolves to this read-only form and cannot
        ''' be the target of an assignment.
        ''' </summary>
        Public ReadOnly Property IntUtiInvStartUp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.IntUtiInvStartUpColumn), dt760_032.IntUtiInvStartUpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Ires_TotIV_Rid follows the same pair pattern: this property for reading and writing, and
        ''' the overload below for reading with a caller-chosen sign flag.
        ''' </summary>
        Public Property Ires_TotIV_Rid() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ires_TotIV_RidColumn), dt760_032.Ires_TotIV_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_032.Ires_TotIV_RidColumn), value, dt760_032.Ires_TotIV_RidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ires_TotIV_Rid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ires_TotIV_RidColumn), dt760_032.Ires_TotIV_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A calculation mode read through GetFieldShort, which takes no sign flag, so there is no
        ''' overload with bridator sign turned.
        ''' </summary>
        Public Property ModCompInt() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_032.ModCompIntColumn), dt760_032.ModCompIntColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring test of the value's text against the literal 0|1|2.
                ' Short.ToString never yields a pipe, so the only digit-only substrings are the
                ' single digits, and exactly 0, 1 and 2 pass. For example, 2 gives "2", which is
                ' found and written, while 12 gives "12" and -1 gives "-1", and neither is found,
                ' so both are refused.
                If Not "0|1|2".Contains(value.ToString) Then
                    ' The refusal is reported through a modal MsgBox naming the value, column and
                    ' table. The setter waits until the user closes it, and nothing is thrown back
                    ' to the caller.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ModCompInt della tabella 760_032", value.ToString))
                    ' The setter leaves without writing, so the column keeps bridator previous value. A
                    ' caller can tell the value was refused only by reading it back.
                    Exit Property
                End If
                ' Reached only for 0, 1 or 2, so this property never writes any other value into
                ' the column.
                SetField(Me(Me.dt760_032.ModCompIntColumn), value, dt760_032.ModCompIntColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Ac1_Ires20, Ac2_Ires20, Ac1_Irap20 and Ac2_Irap20 are four separate Decimal columns with
        ''' the same getter, setter and sign-flag overload. Each names its own column object, so
        ''' editing one accessor leaves the others unaffected.
        ''' </summary>
        Public Property Ac1_Ires20() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac1_Ires20Column), dt760_032.Ac1_Ires20Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_032.Ac1_Ires20Column), value, dt760_032.Ac1_Ires20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac1_Ires20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac1_Ires20Column), dt760_032.Ac1_Ires20Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2_Ires20() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac2_Ires20Column), dt760_032.Ac2_Ires20Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_032.Ac2_Ires20Column), value, dt760_032.Ac2_Ires20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2_Ires20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac2_Ires20Column), dt760_032.Ac2_Ires20Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac1_Irap20() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac1_Irap20Column), dt760_032.Ac1_Irap20Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_032.Ac1_Irap20Column), value, dt760_032.Ac1_Irap20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac1_Irap20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac1_Irap20Column), dt760_032.Ac1_Irap20Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2_Irap20() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac2_Irap20Column), dt760_032.Ac2_Irap20Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_032.Ac2_Irap20Column), value, dt760_032.Ac2_Irap20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2_Irap20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac2_Irap20Column), dt760_032.Ac2_Irap20Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQ10 repeats the Decimal pair: False on the plain getter, and the caller's flag on
        ''' the read-only overload.
        ''' </summary>
        Public Property ImpSosQ10() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSosQ10Column), dt760_032.ImpSosQ10Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_032.ImpSosQ10Column), value, dt760_032.ImpSosQ10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosQ10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSosQ10Column), dt760_032.ImpSosQ10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SezIITotComp is a Long column, so it is read through GetFieldlong, which takes the same
        ''' sign flag as GetFieldDec. The setter calls the same SetField used for Decimal and Short
        ''' columns, here with a Long value.
        ''' </summary>
        Public Property SezIITotComp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.SezIITotCompColumn), dt760_032.SezIITotCompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_032.SezIITotCompColumn), value, dt760_032.SezIITotCompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passes bolNegative through to GetFieldlong, so the Long total can also be returned with
        ''' bridator sign turned, and the column is left as it is.
        ''' </summary>
        Public ReadOnly Property SezIITotComp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.SezIITotCompColumn), dt760_032.SezIITotCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' NumRighi_SezII is a Short column like ModCompInt but has no allowed-value check: any
        ''' Short, including zero or a negative number, goes straight to SetField. There is no
        ''' sign-flag overload because GetFieldShort takes none.
        ''' </summary>
        Public Property NumRighi_SezII() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_032.NumRighi_SezIIColumn), dt760_032.NumRighi_SezIIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_032.NumRighi_SezIIColumn), value, dt760_032.NumRighi_SezIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From here to the end, eight Long columns ending in _DI each repeat the SezIITotComp
        ''' layout: a read-write property passing False, and a read-only overload taking
        ''' bolNegative.
        ''' </summary>
        Public Property Irpeg_DI() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Irpeg_DIColumn), dt760_032.Irpeg_DIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_032.Irpeg_DIColumn), value, dt760_032.Irpeg_DIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Irpeg_DI(False) makes the same GetFieldlong call as the parameterless Irpeg_DI and
        ''' returns the same value; only True can change the result.
        ''' </summary>
        Public ReadOnly Property Irpeg_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Irpeg_DIColumn), dt760_032.Irpeg_DIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I1_DI() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.I1_DIColumn), dt760_032.I1_DIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_032.I1_DIColumn), value, dt760_032.I1_DIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I1_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.I1_DIColumn), dt760_032.I1_DIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M_DI() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.M_DIColumn), dt760_032.M_DIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_032.M_DIColumn), value, dt760_032.M_DIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.M_DIColumn), dt760_032.M_DIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11BS_DI() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q11BS_DIColumn), dt760_032.Q11BS_DIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_032.Q11BS_DIColumn), value, dt760_032.Q11BS_DIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11BS_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q11BS_DIColumn), dt760_032.Q11BS_DIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q12S_DI() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q12S_DIColumn), dt760_032.Q12S_DIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_032.Q12S_DIColumn), value, dt760_032.Q12S_DIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q12S_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q12S_DIColumn), dt760_032.Q12S_DIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q18S_DI() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q18S_DIColumn), dt760_032.Q18S_DIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_032.Q18S_DIColumn), value, dt760_032.Q18S_DIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q18S_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q18S_DIColumn), dt760_032.Q18S_DIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T_DI() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.T_DIColumn), dt760_032.T_DIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_032.T_DIColumn), value, dt760_032.T_DIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.T_DIColumn), dt760_032.T_DIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' M2_DI and M_DI map to different columns of dt760_032 despite their similar names, and
        ''' swapping them would read or write the wrong cell.
        ''' </summary>
        Public Property M2_DI() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.M2_DIColumn), dt760_032.M2_DIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_032.M2_DIColumn), value, dt760_032.M2_DIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M2_DI(ByVal bolNegative As Boolean) As Long
            Get
                ' Like every bolNegative overload in this class, this one only reads. A caller
                ' that needs the turned-sign value stored must work it out and assign it through
                ' the parameterless M2_DI.
                Return GetFieldlong(Me(Me.dt760_032.M2_DIColumn), dt760_032.M2_DIColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
