' Gives typed Long access to a fixed set of columns of one row of the 760_178 table, as a partial
' class of a dataset that derives from DataSetBase. Each column gets a read/write property and a
' ReadOnly overload of the same name. The read/write getter passes the column's current cell value
' and its column name to GetFieldlong with the flag False. The setter hands the current cell
' value, the new value and the column name to SetField. The overload forwards a caller-chosen
' bolNegative flag instead of False. All column objects come from the row's dt760_178 reference,
' and any conversion, null handling or sign handling is left to GetFieldlong and SetField.
Partial Public Class ds760_178
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " _760_178Row "

    Partial Public Class _760_178Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " Properties "

        ''' <summary>
        ''' The getter reads the raw cell through the row indexer with the column object, then
        ''' passes that value and the column name to GetFieldlong with bolNegative fixed to False.
        ''' Every column below repeats this call shape, so a change to one accessor should be copied
        ''' to all of them.
        ''' </summary>
        Public Property S92ImmImmat() As Long
            Get
                ' One column object supplies both the indexer key and the name, so both arguments
                ' always refer to the same column.
                Return Me.GetFieldlong(Me(Me.dt760_178.S92ImmImmatColumn), Me.dt760_178.S92ImmImmatColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField gets the current cell value first, the new Value second and the column
                ' name third. The setter never writes the indexer directly, so any rule SetField
                ' applies covers every assignment made through these properties.
                Me.SetField(Me(Me.dt760_178.S92ImmImmatColumn), Value, Me.dt760_178.S92ImmImmatColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The ReadOnly overload differs only in forwarding the caller's bolNegative. VB picks the
        ''' overload by its argument list, so S92ImmImmat(False) returns exactly what the
        ''' parameterless getter returns, while S92ImmImmat(True) makes a different request of
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S92ImmImmat(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S92ImmImmatColumn), Me.dt760_178.S92ImmImmatColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read/write pattern for S93_c1FdoAmmortColumn: the plain getter passes False, and
        ''' the setter goes through SetField.
        ''' </summary>
        Public Property S93_c1FdoAmmort() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S93_c1FdoAmmortColumn), Me.dt760_178.S93_c1FdoAmmortColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_178.S93_c1FdoAmmortColumn), Value, Me.dt760_178.S93_c1FdoAmmortColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' There is no setter that takes the flag, so writes to this column always use the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property S93_c1FdoAmmort(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S93_c1FdoAmmortColumn), Me.dt760_178.S93_c1FdoAmmortColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The property name and the column object must stay paired. If the wrong column were named
        ''' here, the code would still compile but would read and write another cell.
        ''' </summary>
        Public Property S93_c2ImmMat() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S93_c2ImmMatColumn), Me.dt760_178.S93_c2ImmMatColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_178.S93_c2ImmMatColumn), Value, Me.dt760_178.S93_c2ImmMatColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing False here yields the same Long as the parameterless S93_c2ImmMat getter,
        ''' because both calls to GetFieldlong then carry identical arguments.
        ''' </summary>
        Public ReadOnly Property S93_c2ImmMat(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S93_c2ImmMatColumn), Me.dt760_178.S93_c2ImmMatColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter adds no default of its own. Whatever GetFieldlong returns for an empty cell
        ''' is what callers of S94ImmFin see.
        ''' </summary>
        Public Property S94ImmFin() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S94ImmFinColumn), Me.dt760_178.S94ImmFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value goes to SetField unchanged: this setter does no range or sign check, so
                ' any rejection or adjustment of negative numbers is up to SetField.
                Me.SetField(Me(Me.dt760_178.S94ImmFinColumn), Value, Me.dt760_178.S94ImmFinColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the only way to read S94ImmFin with bolNegative set to True.
        ''' </summary>
        Public ReadOnly Property S94ImmFin(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S94ImmFinColumn), Me.dt760_178.S94ImmFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S95Rimanenze accessors follow the same scheme: the column is looked up on dt760_178
        ''' at each call, not cached in the row.
        ''' </summary>
        Public Property S95Rimanenze() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S95RimanenzeColumn), Me.dt760_178.S95RimanenzeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_178.S95RimanenzeColumn), Value, Me.dt760_178.S95RimanenzeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A flag-driven read-only view of S95RimanenzeColumn; it delegates entirely to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S95Rimanenze(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S95RimanenzeColumn), Me.dt760_178.S95RimanenzeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S96CrClienti reads and writes S96CrClientiColumn only; no other column is touched by
        ''' either accessor.
        ''' </summary>
        Public Property S96CrClienti() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S96CrClientiColumn), Me.dt760_178.S96CrClientiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_178.S96CrClientiColumn), Value, Me.dt760_178.S96CrClientiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' True here asks GetFieldlong for its alternate treatment of the same cell.
        ''' </summary>
        Public ReadOnly Property S96CrClienti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S96CrClientiColumn), Me.dt760_178.S96CrClientiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write access to S97AltriCredColumn, with bolNegative fixed to False on read.
        ''' </summary>
        Public Property S97AltriCred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S97AltriCredColumn), Me.dt760_178.S97AltriCredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_178.S97AltriCredColumn), Value, Me.dt760_178.S97AltriCredColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag overload for S97AltriCred; like the others, it has no Set block.
        ''' </summary>
        Public ReadOnly Property S97AltriCred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S97AltriCredColumn), Me.dt760_178.S97AltriCredColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S98AttFinNoImm getter and setter both take the column name from the column object,
        ''' so they stay consistent if the column is renamed in the table.
        ''' </summary>
        Public Property S98AttFinNoImm() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S98AttFinNoImmColumn), Me.dt760_178.S98AttFinNoImmColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_178.S98AttFinNoImmColumn), Value, Me.dt760_178.S98AttFinNoImmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Returns Long as GetFieldlong produces it for S98AttFinNoImmColumn under the given flag.
        ''' </summary>
        Public ReadOnly Property S98AttFinNoImm(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S98AttFinNoImmColumn), Me.dt760_178.S98AttFinNoImmColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S99DispLiq maps onto S99DispLiqColumn through the same indexer, name and SetField
        ''' triple.
        ''' </summary>
        Public Property S99DispLiq() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S99DispLiqColumn), Me.dt760_178.S99DispLiqColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_178.S99DispLiqColumn), Value, Me.dt760_178.S99DispLiqColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag overload for S99DispLiq; False matches the plain getter.
        ''' </summary>
        Public ReadOnly Property S99DispLiq(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S99DispLiqColumn), Me.dt760_178.S99DispLiqColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S100RatRiscAtt reads with False and writes via SetField like every column in this row
        ''' class.
        ''' </summary>
        Public Property S100RatRiscAtt() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S100RatRiscAttColumn), Me.dt760_178.S100RatRiscAttColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_178.S100RatRiscAttColumn), Value, Me.dt760_178.S100RatRiscAttColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only access to S100RatRiscAttColumn with the caller's bolNegative.
        ''' </summary>
        Public ReadOnly Property S100RatRiscAtt(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S100RatRiscAttColumn), Me.dt760_178.S100RatRiscAttColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S101TotAttivo is stored like any other column: nothing here sums other properties, so
        ''' the stored value is whatever was last set.
        ''' </summary>
        Public Property S101TotAttivo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S101TotAttivoColumn), Me.dt760_178.S101TotAttivoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_178.S101TotAttivoColumn), Value, Me.dt760_178.S101TotAttivoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag overload reads the stored S101TotAttivo cell and does no calculation of its
        ''' own.
        ''' </summary>
        Public ReadOnly Property S101TotAttivo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S101TotAttivoColumn), Me.dt760_178.S101TotAttivoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write accessor for S102PNColumn.
        ''' </summary>
        Public Property S102PN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S102PNColumn), Me.dt760_178.S102PNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_178.S102PNColumn), Value, Me.dt760_178.S102PNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S102PN with the caller's bolNegative passed through to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S102PN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S102PNColumn), Me.dt760_178.S102PNColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S103FdoRisc keeps the standard pair: False on read, SetField on write.
        ''' </summary>
        Public Property S103FdoRisc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S103FdoRiscColumn), Me.dt760_178.S103FdoRiscColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_178.S103FdoRiscColumn), Value, Me.dt760_178.S103FdoRiscColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag overload for S103FdoRiscColumn.
        ''' </summary>
        Public ReadOnly Property S103FdoRisc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S103FdoRiscColumn), Me.dt760_178.S103FdoRiscColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write accessor for S104TFRColumn; the setter's argument order matches every other
        ''' SetField call here.
        ''' </summary>
        Public Property S104TFR() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S104TFRColumn), Me.dt760_178.S104TFRColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_178.S104TFRColumn), Value, Me.dt760_178.S104TFRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S104TFR read with the caller's flag.
        ''' </summary>
        Public ReadOnly Property S104TFR(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S104TFRColumn), Me.dt760_178.S104TFRColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S105DebEntro12 and S106DebOltre12 are separate columns; each property touches only its
        ''' own cell.
        ''' </summary>
        Public Property S105DebEntro12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S105DebEntro12Column), Me.dt760_178.S105DebEntro12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_178.S105DebEntro12Column), Value, Me.dt760_178.S105DebEntro12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag overload for S105DebEntro12Column.
        ''' </summary>
        Public ReadOnly Property S105DebEntro12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S105DebEntro12Column), Me.dt760_178.S105DebEntro12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write accessor for S106DebOltre12Column.
        ''' </summary>
        Public Property S106DebOltre12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S106DebOltre12Column), Me.dt760_178.S106DebOltre12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_178.S106DebOltre12Column), Value, Me.dt760_178.S106DebOltre12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S106DebOltre12 read with the caller's bolNegative.
        ''' </summary>
        Public ReadOnly Property S106DebOltre12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S106DebOltre12Column), Me.dt760_178.S106DebOltre12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S107DebFor reads with False and writes through SetField.
        ''' </summary>
        Public Property S107DebFor() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S107DebForColumn), Me.dt760_178.S107DebForColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_178.S107DebForColumn), Value, Me.dt760_178.S107DebForColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag overload for S107DebForColumn.
        ''' </summary>
        Public ReadOnly Property S107DebFor(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S107DebForColumn), Me.dt760_178.S107DebForColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write accessor for S108AltriDebColumn.
        ''' </summary>
        Public Property S108AltriDeb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S108AltriDebColumn), Me.dt760_178.S108AltriDebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_178.S108AltriDebColumn), Value, Me.dt760_178.S108AltriDebColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S108AltriDeb read with the caller's flag.
        ''' </summary>
        Public ReadOnly Property S108AltriDeb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S108AltriDebColumn), Me.dt760_178.S108AltriDebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The last column pair in the row. Any new column added to the table needs both accessors
        ''' written in this same form.
        ''' </summary>
        Public Property S109RatRiscPass() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S109RatRiscPassColumn), Me.dt760_178.S109RatRiscPassColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_178.S109RatRiscPassColumn), Value, Me.dt760_178.S109RatRiscPassColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag overload for S109RatRiscPassColumn; as with all the others, it has no setter.
        ''' </summary>
        Public ReadOnly Property S109RatRiscPass(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S109RatRiscPassColumn), Me.dt760_178.S109RatRiscPassColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region    'Properties

    End Class    '_760_178Row

#End Region    ' _760_178Row

End Class    'ds760_178
