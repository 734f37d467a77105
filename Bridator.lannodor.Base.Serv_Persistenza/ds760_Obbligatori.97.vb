' Gives typed Decimal access to the cells of one row of the dt760_032 table, with one property per
' column. Each read/write property fetches the cell through the row indexer, using the column
' object from dt760_032. Its getter hands that object, the same column's name and False to
' GetFieldDec. Its setter hands the cell's current content, the new value and the column name to
' SetField. Most columns also have a read-only overload taking bolNegative, which only replaces
' that False with the caller's flag, so any conversion or sign handling happens inside GetFieldDec
' and not here.
Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Reads the same cell as the other accessors of this column, but forwards bolNegative
        ''' unchanged as GetFieldDec's third argument. It has no setter, so a caller cannot assign
        ''' through it.
        ''' </summary>
        Public ReadOnly Property TR3IIIRataTot_23(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The DataRow indexer yields the raw cell as an Object, so turning it into a
                ' Decimal is left to GetFieldDec rather than done on this line.
                Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_23Column), dt760_032.TR3IIIRataTot_23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write accessor for the TR3IVRataTot_23 column. It and its bolNegative overload
        ''' below must name the same column object, so that a value written here is the one read
        ''' there.
        ''' </summary>
        Public Property TR3IVRataTot_23 As Decimal
            Get
                ' The column object indexes the row and bridator ColumnName goes to GetFieldDec as a
                ' separate argument. Both must come from the same column. When copying a block,
                ' change both references together, or the value of one column is read under the
                ' name of another.
                Return GetFieldDec(Me(dt760_032.TR3IVRataTot_23Column), dt760_032.TR3IVRataTot_23Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The setter neither converts nor checks value itself. It passes the cell's
                ' current content, the new Decimal and the column name to SetField, so whatever
                ' happens to the cell is decided inside SetField.
                SetField(Me(dt760_032.TR3IVRataTot_23Column), value, dt760_032.TR3IVRataTot_23Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload differs from the property above only by bridator parameter. A call that
        ''' supplies an argument binds here and is read-only, so it cannot be the target of an
        ''' assignment; writes must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property TR3IVRataTot_23(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Worked case: TR3IVRataTot_23(False) calls GetFieldDec with exactly the arguments
                ' the parameterless getter uses, so both return the same Decimal for the same
                ' cell. Only passing True can make the two results differ.
                Return GetFieldDec(Me(dt760_032.TR3IVRataTot_23Column), dt760_032.TR3IVRataTot_23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TR3VRataTot_23 follows the same getter, setter and overload layout. To add a column,
        ''' copy one such block and replace every column reference in it, including the ones inside
        ''' the overload.
        ''' </summary>
        Public Property TR3VRataTot_23 As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3VRataTot_23Column), dt760_032.TR3VRataTot_23Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.TR3VRataTot_23Column), value, dt760_032.TR3VRataTot_23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3VRataTot_23(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The column object is read from dt760_032 on every call and nothing is cached in
                ' the row, so each read reflects the cell's content at that moment.
                Return GetFieldDec(Me(dt760_032.TR3VRataTot_23Column), dt760_032.TR3VRataTot_23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _Com_23 accessors run through II, III, IV and V in the same order as the _23 block
        ''' above. The order has no effect on behaviour, because each property reads and writes only
        ''' its own cell.
        ''' </summary>
        Public Property TR3IIRataTot_Com_23 As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IIRataTot_Com_23Column), dt760_032.TR3IIRataTot_Com_23Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The same column object appears twice in this call, once to index the row and
                ' once for its name. Both come from dt760_032 at call time.
                SetField(Me(dt760_032.TR3IIRataTot_Com_23Column), value, dt760_032.TR3IIRataTot_Com_23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IIRataTot_Com_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IIRataTot_Com_23Column), dt760_032.TR3IIRataTot_Com_23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern for the III variant of the _Com_23 group. The getter is the bolNegative
        ''' overload with False fixed in place.
        ''' </summary>
        Public Property TR3IIIRataTot_Com_23 As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_Com_23Column), dt760_032.TR3IIIRataTot_Com_23Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.TR3IIIRataTot_Com_23Column), value, dt760_032.TR3IIIRataTot_Com_23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IIIRataTot_Com_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_Com_23Column), dt760_032.TR3IIIRataTot_Com_23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern for the IV variant of the _Com_23 group. A write here does not touch the
        ''' _23, _InF_23 or _Add_23 cell with the same numeral.
        ''' </summary>
        Public Property TR3IVRataTot_Com_23 As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IVRataTot_Com_23Column), dt760_032.TR3IVRataTot_Com_23Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.TR3IVRataTot_Com_23Column), value, dt760_032.TR3IVRataTot_Com_23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IVRataTot_Com_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IVRataTot_Com_23Column), dt760_032.TR3IVRataTot_Com_23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last member of the _Com_23 group. Its overload below is read-only, so assignments must
        ''' target this parameterless form.
        ''' </summary>
        Public Property TR3VRataTot_Com_23 As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3VRataTot_Com_23Column), dt760_032.TR3VRataTot_Com_23Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.TR3VRataTot_Com_23Column), value, dt760_032.TR3VRataTot_Com_23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3VRataTot_Com_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3VRataTot_Com_23Column), dt760_032.TR3VRataTot_Com_23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _InF_23 group repeats the II to V layout. TR3IIRataTot_InF_23 and
        ''' TR3IIRataTot_Com_23 go through different column objects, so neither reads or writes the
        ''' other's cell.
        ''' </summary>
        Public Property TR3IIRataTot_InF_23 As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IIRataTot_InF_23Column), dt760_032.TR3IIRataTot_InF_23Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.TR3IIRataTot_InF_23Column), value, dt760_032.TR3IIRataTot_InF_23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IIRataTot_InF_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IIRataTot_InF_23Column), dt760_032.TR3IIRataTot_InF_23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern for the III variant of the _InF_23 group.
        ''' </summary>
        Public Property TR3IIIRataTot_InF_23 As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_InF_23Column), dt760_032.TR3IIIRataTot_InF_23Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.TR3IIIRataTot_InF_23Column), value, dt760_032.TR3IIIRataTot_InF_23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IIIRataTot_InF_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_InF_23Column), dt760_032.TR3IIIRataTot_InF_23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern for the IV variant of the _InF_23 group. Both its accessors must keep
        ''' referring to TR3IVRataTot_InF_23Column.
        ''' </summary>
        Public Property TR3IVRataTot_InF_23 As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IVRataTot_InF_23Column), dt760_032.TR3IVRataTot_InF_23Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.TR3IVRataTot_InF_23Column), value, dt760_032.TR3IVRataTot_InF_23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IVRataTot_InF_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IVRataTot_InF_23Column), dt760_032.TR3IVRataTot_InF_23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last member of the _InF_23 group, with the usual setter and read-only overload.
        ''' </summary>
        Public Property TR3VRataTot_InF_23 As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3VRataTot_InF_23Column), dt760_032.TR3VRataTot_InF_23Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.TR3VRataTot_InF_23Column), value, dt760_032.TR3VRataTot_InF_23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3VRataTot_InF_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3VRataTot_InF_23Column), dt760_032.TR3VRataTot_InF_23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _Add_23 group again covers II to V, each backed by its own column in dt760_032.
        ''' </summary>
        Public Property TR3IIRataTot_Add_23 As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IIRataTot_Add_23Column), dt760_032.TR3IIRataTot_Add_23Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.TR3IIRataTot_Add_23Column), value, dt760_032.TR3IIRataTot_Add_23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IIRataTot_Add_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IIRataTot_Add_23Column), dt760_032.TR3IIRataTot_Add_23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern for the III variant of the _Add_23 group.
        ''' </summary>
        Public Property TR3IIIRataTot_Add_23 As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_Add_23Column), dt760_032.TR3IIIRataTot_Add_23Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.TR3IIIRataTot_Add_23Column), value, dt760_032.TR3IIIRataTot_Add_23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IIIRataTot_Add_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_Add_23Column), dt760_032.TR3IIIRataTot_Add_23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern for the IV variant of the _Add_23 group.
        ''' </summary>
        Public Property TR3IVRataTot_Add_23 As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IVRataTot_Add_23Column), dt760_032.TR3IVRataTot_Add_23Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.TR3IVRataTot_Add_23Column), value, dt760_032.TR3IVRataTot_Add_23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IVRataTot_Add_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IVRataTot_Add_23Column), dt760_032.TR3IVRataTot_Add_23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last member of the _Add_23 group. Its getter passes False, while its overload passes the
        ''' caller's flag.
        ''' </summary>
        Public Property TR3VRataTot_Add_23 As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3VRataTot_Add_23Column), dt760_032.TR3VRataTot_Add_23Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.TR3VRataTot_Add_23Column), value, dt760_032.TR3VRataTot_Add_23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3VRataTot_Add_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3VRataTot_Add_23Column), dt760_032.TR3VRataTot_Add_23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Despite the name, the getter only reads its own cell through GetFieldDec and sums
        ''' nothing from the TR3 columns. Any total held here must be written by a caller through
        ''' the setter.
        ''' </summary>
        Public Property TotIIRata_23_2 As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TotIIRata_23_2Column), dt760_032.TotIIRata_23_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.TotIIRata_23_2Column), value, dt760_032.TotIIRata_23_2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload of TotIIRata_23_2. The same worked case applies: passing False gives
        ''' the parameterless getter's result.
        ''' </summary>
        Public ReadOnly Property TotIIRata_23_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TotIIRata_23_2Column), dt760_032.TotIIRata_23_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotIIRata_23_2 and TotIIRata_23_2_2 are separate columns whose names differ only by the
        ''' last suffix. Each accessor must keep to bridator own column.
        ''' </summary>
        Public Property TotIIRata_23_2_2 As Decimal
            Get
                ' Reads TotIIRata_23_2_2Column, not TotIIRata_23_2Column. A value set through
                ' TotIIRata_23_2 does not show up here.
                Return GetFieldDec(Me(dt760_032.TotIIRata_23_2_2Column), dt760_032.TotIIRata_23_2_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_032.TotIIRata_23_2_2Column), value, dt760_032.TotIIRata_23_2_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotIIRata_23_2_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TotIIRata_23_2_2Column), dt760_032.TotIIRata_23_2_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotIIIRata_23_2 is declared without a bolNegative overload, so its getter always passes
        ''' False to GetFieldDec.
        ''' </summary>
        Public Property TotIIIRata_23_2 As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TotIIIRata_23_2Column), dt760_032.TotIIIRata_23_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' As with the other setters, the cell's current content, the new value and the
                ' column name all go to SetField, which decides what is stored.
                SetField(Me(dt760_032.TotIIIRata_23_2Column), value, dt760_032.TotIIIRata_23_2Column.ColumnName)
            End Set
        End Property

    End Class

End Class
