' Typed row access for table 760_032 of the ds760_032 dataset, built on the framework's
' DataSetBase and DataRowBase classes. The nested row class exposes each decimal column two ways:
' a read/write property, and a read-only overload that takes a Boolean. Both reach the same cell
' by looking up the DataColumn on dt760_032, reading the cell through the row indexer and handing
' its value and column name to the base class helpers GetFieldDec and SetField. The two Short
' columns, Calc_Cam and TipoSez, go through GetFieldShort instead, and their setters accept only 0
' or 1. Any other value shows a message box and leaves the row unchanged.
Partial Public Class ds760_032
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The Boolean overload has no setter, so writes go through the parameterless property of
        ''' the same name. The flag is passed to GetFieldDec unchanged, so any effect it has on the
        ''' returned amount comes from the base class, not from this row.
        ''' </summary>
        Public ReadOnly Property TR3IVRataTot_Com_23(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Me.Item(column) fetches the raw cell through the DataRow indexer keyed by the
                ' DataColumn object rather than by name. The column name is sent as a separate
                ' string, so both arguments must name the same column if a property is copied for
                ' a new field.
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TR3IVRataTot_Com_23Column), Me.dt760_032.TR3IVRataTot_Com_23Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each decimal column has a parameterless property that reads with bolNegative fixed to
        ''' False, plus the overload below. Both address one cell, so a value set here is what the
        ''' overload reads back.
        ''' </summary>
        Public Property TR3VRataTot_Com_23() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TR3VRataTot_Com_23Column), Me.dt760_032.TR3VRataTot_Com_23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' No range or sign check runs before SetField, unlike the Short setters at the end
                ' of the class. Any Decimal the caller passes is handed to the base class as it
                ' is.
                MyBase.SetField(Me.Item(Me.dt760_032.TR3VRataTot_Com_23Column), Value, Me.dt760_032.TR3VRataTot_Com_23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3VRataTot_Com_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TR3VRataTot_Com_23Column), Me.dt760_032.TR3VRataTot_Com_23Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The InF group repeats the Com pattern exactly. A new column added to it needs its own
        ''' Column member on dt760_032 for both the Item lookup and the ColumnName argument.
        ''' </summary>
        Public Property TR3IIRataTot_InF_23() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TR3IIRataTot_InF_23Column), Me.dt760_032.TR3IIRataTot_InF_23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(Me.dt760_032.TR3IIRataTot_InF_23Column), Value, Me.dt760_032.TR3IIRataTot_InF_23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IIRataTot_InF_23(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Reading TR3IIRataTot_InF_23(False) gives the same call as the parameterless
                ' getter above, because that getter hard-codes False.
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TR3IIRataTot_InF_23Column), Me.dt760_032.TR3IIRataTot_InF_23Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR3IIIRataTot_InF_23() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TR3IIIRataTot_InF_23Column), Me.dt760_032.TR3IIIRataTot_InF_23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(Me.dt760_032.TR3IIIRataTot_InF_23Column), Value, Me.dt760_032.TR3IIIRataTot_InF_23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IIIRataTot_InF_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TR3IIIRataTot_InF_23Column), Me.dt760_032.TR3IIIRataTot_InF_23Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR3IVRataTot_InF_23() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TR3IVRataTot_InF_23Column), Me.dt760_032.TR3IVRataTot_InF_23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(Me.dt760_032.TR3IVRataTot_InF_23Column), Value, Me.dt760_032.TR3IVRataTot_InF_23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IVRataTot_InF_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TR3IVRataTot_InF_23Column), Me.dt760_032.TR3IVRataTot_InF_23Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR3VRataTot_InF_23() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TR3VRataTot_InF_23Column), Me.dt760_032.TR3VRataTot_InF_23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(Me.dt760_032.TR3VRataTot_InF_23Column), Value, Me.dt760_032.TR3VRataTot_InF_23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3VRataTot_InF_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TR3VRataTot_InF_23Column), Me.dt760_032.TR3VRataTot_InF_23Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Add group follows the same two-overload layout as the Com and InF groups. Nothing
        ''' here ties an Add total to its Com or InF counterpart, so keeping them consistent is up
        ''' to the callers.
        ''' </summary>
        Public Property TR3IIRataTot_Add_23() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TR3IIRataTot_Add_23Column), Me.dt760_032.TR3IIRataTot_Add_23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(Me.dt760_032.TR3IIRataTot_Add_23Column), Value, Me.dt760_032.TR3IIRataTot_Add_23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IIRataTot_Add_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TR3IIRataTot_Add_23Column), Me.dt760_032.TR3IIRataTot_Add_23Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR3IIIRataTot_Add_23() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TR3IIIRataTot_Add_23Column), Me.dt760_032.TR3IIIRataTot_Add_23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(Me.dt760_032.TR3IIIRataTot_Add_23Column), Value, Me.dt760_032.TR3IIIRataTot_Add_23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IIIRataTot_Add_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TR3IIIRataTot_Add_23Column), Me.dt760_032.TR3IIIRataTot_Add_23Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR3IVRataTot_Add_23() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TR3IVRataTot_Add_23Column), Me.dt760_032.TR3IVRataTot_Add_23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(Me.dt760_032.TR3IVRataTot_Add_23Column), Value, Me.dt760_032.TR3IVRataTot_Add_23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IVRataTot_Add_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TR3IVRataTot_Add_23Column), Me.dt760_032.TR3IVRataTot_Add_23Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR3VRataTot_Add_23() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TR3VRataTot_Add_23Column), Me.dt760_032.TR3VRataTot_Add_23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(Me.dt760_032.TR3VRataTot_Add_23Column), Value, Me.dt760_032.TR3VRataTot_Add_23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3VRataTot_Add_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TR3VRataTot_Add_23Column), Me.dt760_032.TR3VRataTot_Add_23Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Tot* properties follow the same get/set/overload pattern as the TR3* instalment
        ''' totals. Each one reads and writes only bridator own column, and none of them is computed from
        ''' the others here.
        ''' </summary>
        Public Property TotIIRata_23_2() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TotIIRata_23_2Column), Me.dt760_032.TotIIRata_23_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(Me.dt760_032.TotIIRata_23_2Column), Value, Me.dt760_032.TotIIRata_23_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotIIRata_23_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TotIIRata_23_2Column), Me.dt760_032.TotIIRata_23_2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotIIRata_23_2_2 and TotIIRata_23_2 are separate columns with separate Column members.
        ''' Renaming or removing one does not affect the other.
        ''' </summary>
        Public Property TotIIRata_23_2_2() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TotIIRata_23_2_2Column), Me.dt760_032.TotIIRata_23_2_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(Me.dt760_032.TotIIRata_23_2_2Column), Value, Me.dt760_032.TotIIRata_23_2_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotIIRata_23_2_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TotIIRata_23_2_2Column), Me.dt760_032.TotIIRata_23_2_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotIIIRata_23_2() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TotIIIRata_23_2Column), Me.dt760_032.TotIIIRata_23_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(Me.dt760_032.TotIIIRata_23_2Column), Value, Me.dt760_032.TotIIIRata_23_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotIIIRata_23_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TotIIIRata_23_2Column), Me.dt760_032.TotIIIRata_23_2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Filler02 gets the same Decimal accessors as the amount columns, with no special
        ''' handling, so it can be read and written like any of them.
        ''' </summary>
        Public Property Filler02() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.Filler02Column), Me.dt760_032.Filler02Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(Me.dt760_032.Filler02Column), Value, Me.dt760_032.Filler02Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Filler02(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.Filler02Column), Me.dt760_032.Filler02Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The 107 variants are separate columns from TotIIRata_23_2_2 and TotIIIRata_23_2, and
        ''' they use the same GetFieldDec and SetField calls.
        ''' </summary>
        Public Property TotIIRata107_23_2_2() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TotIIRata107_23_2_2Column), Me.dt760_032.TotIIRata107_23_2_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(Me.dt760_032.TotIIRata107_23_2_2Column), Value, Me.dt760_032.TotIIRata107_23_2_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotIIRata107_23_2_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TotIIRata107_23_2_2Column), Me.dt760_032.TotIIRata107_23_2_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotIIIRata107_23_2() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TotIIIRata107_23_2Column), Me.dt760_032.TotIIIRata107_23_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(Me.dt760_032.TotIIIRata107_23_2Column), Value, Me.dt760_032.TotIIIRata107_23_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotIIIRata107_23_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.TotIIIRata107_23_2Column), Me.dt760_032.TotIIIRata107_23_2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ImpSosResidua is another plain Decimal column. Its setter stores whatever it receives,
        ''' and its Boolean overload forwards the flag the same way the totals do.
        ''' </summary>
        Public Property ImpSosResidua() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.ImpSosResiduaColumn), Me.dt760_032.ImpSosResiduaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(Me.dt760_032.ImpSosResiduaColumn), Value, Me.dt760_032.ImpSosResiduaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSosResidua(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_032.ImpSosResiduaColumn), Me.dt760_032.ImpSosResiduaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Calc_Cam is read with GetFieldShort, which takes no sign flag, so this column has no
        ''' Boolean overload, unlike the Decimal columns.
        ''' </summary>
        Public Property Calc_Cam() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(Me.dt760_032.Calc_CamColumn), Me.dt760_032.Calc_CamColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring test on the text of the value, not a list lookup. For a
                ' Short only 0 and 1 pass, because no other integer's text ("-1", "10", "2")
                ' appears inside "0|1". Adding an allowed value means extending this string, and a
                ' multi-digit value could then let bridator own substrings through as well.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_Cam della tabella 760_032", Value.ToString))
                    ' A rejected value shows a modal message and leaves the setter without
                    ' writing, so the column keeps bridator previous value. The caller gets no
                    ' exception and no return flag, so code that assigns in a loop or batch raises
                    ' one message box per bad value.
                    Return
                End If
                ' This write is reached only for 0 or 1. For any other value the early Return
                ' skips it, and the row never sees a rejected value.
                MyBase.SetField(Me.Item(Me.dt760_032.Calc_CamColumn), Value, Me.dt760_032.Calc_CamColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' TipoSez repeats the Calc_Cam pattern: a Short read through GetFieldShort and a setter
        ''' guarded by the same "0|1" text test.
        ''' </summary>
        Public Property TipoSez() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(Me.dt760_032.TipoSezColumn), Me.dt760_032.TipoSezColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Example trace: Value 1 gives the text "1", which occurs in "0|1", so the check
                ' passes and SetField runs. Value 2 gives "2", which is absent, so execution goes
                ' to the message. A Short's text never contains the "|" separator, so the
                ' separator alone cannot produce a match.
                If Not "0|1".Contains(Value.ToString) Then
                    ' The message names the column and table and inserts the rejected value at
                    ' {0}, so a user can tell which of the two guarded columns refused the value.
                    ' MsgBox is modal and waits for the user before the setter returns.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSez della tabella 760_032", Value.ToString))
                    ' Leaving here means TipoSez keeps whatever it held before the assignment. The
                    ' caller gets no exception or flag and can only detect the rejection by
                    ' reading the property back.
                    Return
                End If
                ' The same Item lookup and ColumnName pairing as the other setters is used here.
                ' Changing the allowed values means updating both the string in the test above and
                ' the wording of the message.
                MyBase.SetField(Me.Item(Me.dt760_032.TipoSezColumn), Value, Me.dt760_032.TipoSezColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
