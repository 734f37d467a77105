' Adds typed accessors for rows of table _760_032 to the partial ds760_Obbligatori data set,
' inside the nested _760_032Row class derived from DataRowBase. Every property reads its cell by
' handing the row indexer result Me(column) and the column name to an inherited GetFieldDec,
' GetFieldShort, GetFieldlong or GetFieldString helper. It writes through the inherited SetField
' with the same cell, the new value and the name. Column objects come from dt760_032, so each
' accessor needs that object to expose the matching Column member. Decimal and Long columns pair a
' read-write property, which passes False as the helper's last argument, with a read-only overload
' that forwards a caller's bolNegative flag. Only the X46EsoneroGar setter checks a value before
' writing it.
Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Table: _760_032"

    Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        '''<summary>
        '''Represents the column ImpSosMRataI_2 in Table _760_032
        '''[DATA_TYPE] = NUMBER
        '''[IDC] = 0
        '''</summary>
        Public Overloads Property ImpSosMRataI_2() As Decimal
            Get
                ' The flag is fixed at False here, so callers who need the other behaviour of
                ' GetFieldDec must use the Boolean overload below, which reads this same column.
                Return Me.GetFieldDec(Me(dt760_032.ImpSosMRataI_2Column), dt760_032.ImpSosMRataI_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The write is unconditional: unlike X46EsoneroGar there is no check, so any
                ' Decimal, zero and negative amounts included, is handed to SetField.
                Me.SetField(Me(dt760_032.ImpSosMRataI_2Column), Value, dt760_032.ImpSosMRataI_2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload has no setter, so every assignment must go through the parameterless
        ''' property. Both forms read one cell and differ only in the flag given to GetFieldDec.
        ''' </summary>
        Overloads ReadOnly Property ImpSosMRataI_2(ByVal bolNegative As Boolean) As Decimal
            Get
                ' bolNegative is forwarded unchanged as the helper's third argument; the property
                ' adds no logic of its own.
                Return Me.GetFieldDec(Me(dt760_032.ImpSosMRataI_2Column), dt760_032.ImpSosMRataI_2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the column ImpSos20_RT_2_2 in Table _760_032
        '''[DATA_TYPE] = NUMBER
        '''[IDC] = 0
        '''</summary>
        Public Overloads Property ImpSos20_RT_2_2() As Decimal
            Get
                ' Same pattern as ImpSosMRataI_2, bound to ImpSos20_RT_2_2Column, which supplies
                ' both the row lookup and the name passed to the helper.
                Return Me.GetFieldDec(Me(dt760_032.ImpSos20_RT_2_2Column), dt760_032.ImpSos20_RT_2_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The name argument is read from the column object at run time, so it always
                ' matches the cell being written.
                Me.SetField(Me(dt760_032.ImpSos20_RT_2_2Column), Value, dt760_032.ImpSos20_RT_2_2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload reads exactly the cell the parameterless getter reads, with the caller's
        ''' flag in place of False.
        ''' </summary>
        Overloads ReadOnly Property ImpSos20_RT_2_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos20_RT_2_2Column), dt760_032.ImpSos20_RT_2_2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the column ImpSos20_RT_3_2 in Table _760_032
        '''[DATA_TYPE] = NUMBER
        '''[IDC] = 0
        '''</summary>
        Public Overloads Property ImpSos20_RT_3_2() As Decimal
            Get
                ' ImpSos20_RT_3_2 is a different column from ImpSos20_RT_2_2. Each accessor pair
                ' must reference its own Column member, or reads and writes land in another cell.
                Return Me.GetFieldDec(Me(dt760_032.ImpSos20_RT_3_2Column), dt760_032.ImpSos20_RT_3_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_032.ImpSos20_RT_3_2Column), Value, dt760_032.ImpSos20_RT_3_2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is passed straight through, as in the other Decimal overloads.
        ''' </summary>
        Overloads ReadOnly Property ImpSos20_RT_3_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos20_RT_3_2Column), dt760_032.ImpSos20_RT_3_2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the column X46EsoneroGar in Table _760_032
        '''[DATA_TYPE] = NUMBER
        '''[COMBO] = &quot;0;Pari a 12 mensilita&#39;;1;Tra 6 e 11 mensilita&#39;;2;Inferiore a 6 mensilita&#39;;&quot;
        '''</summary>
        Public Property X46EsoneroGar() As Short
            Get
                ' Short columns are read through GetFieldShort, which takes no flag, so neither
                ' this property nor NumModSezIV has a Boolean overload.
                Return Me.GetFieldShort(Me(dt760_032.X46EsoneroGarColumn), dt760_032.X46EsoneroGarColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Only a value whose decimal text occurs in the string "0|1|2" is written to
                ' the column. Any other value leaves the stored code unchanged.
                If "0|1|2".Contains(Value.ToString) Then
                    ' Contains is a substring test on the decimal text. The only substrings
                    ' without a separator are "0", "1" and "2", so only 0, 1 and 2 pass, matching
                    ' the three combo entries in the summary. 12 gives "12" and -1 gives "-1",
                    ' neither is found, and both take the Else branch.
                    Me.SetField(Me(dt760_032.X46EsoneroGarColumn), Value, dt760_032.X46EsoneroGarColumn.ColumnName)
                Else
                    ' The rejection is reported only through a modal MsgBox that shows the value.
                    ' No exception is raised, so the calling code continues without learning that
                    ' the write was skipped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna X46EsoneroGar della tabella 760_032", Value.ToString))
                End If
            End Set
        End Property

        '''<summary>
        '''Represents the column X46Firma in Table _760_032
        '''[DATA_TYPE] = VARCHAR2
        '''[IDC] = 0
        '''</summary>
        Public Property X46Firma() As String
            Get
                ' String columns are read through GetFieldString, which takes no flag, and each
                ' has a single read-write property.
                Return Me.GetFieldString(Me(dt760_032.X46FirmaColumn), dt760_032.X46FirmaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Any string, empty included, is passed to SetField without a check.
                Me.SetField(Me(dt760_032.X46FirmaColumn), Value, dt760_032.X46FirmaColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the column X46Interpello in Table _760_032
        '''[DATA_TYPE] = VARCHAR2
        '''[IDC] = 0
        '''</summary>
        Public Property X46Interpello() As String
            Get
                ' Same read path as X46Firma, against X46InterpelloColumn.
                Return Me.GetFieldString(Me(dt760_032.X46InterpelloColumn), dt760_032.X46InterpelloColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Written without validation, like the other VARCHAR2 columns.
                Me.SetField(Me(dt760_032.X46InterpelloColumn), Value, dt760_032.X46InterpelloColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the column X46_A in Table _760_032
        '''[DATA_TYPE] = VARCHAR2
        '''[IDC] = 0
        '''</summary>
        Public Property X46_A() As String
            Get
                ' X46_A, X46_B and X46_C are three distinct columns handled identically; only the
                ' Column member differs.
                Return Me.GetFieldString(Me(dt760_032.X46_AColumn), dt760_032.X46_AColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_032.X46_AColumn), Value, dt760_032.X46_AColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the column X46_B in Table _760_032
        '''[DATA_TYPE] = VARCHAR2
        '''[IDC] = 0
        '''</summary>
        Public Property X46_B() As String
            Get
                Return Me.GetFieldString(Me(dt760_032.X46_BColumn), dt760_032.X46_BColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The X46_B column object supplies both the cell and its name, keeping the two
                ' arguments consistent.
                Me.SetField(Me(dt760_032.X46_BColumn), Value, dt760_032.X46_BColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the column X46_C in Table _760_032
        '''[DATA_TYPE] = VARCHAR2
        '''[IDC] = 0
        '''</summary>
        Public Property X46_C() As String
            Get
                Return Me.GetFieldString(Me(dt760_032.X46_CColumn), dt760_032.X46_CColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' X46_C is written through the same SetField call as every other type.
                Me.SetField(Me(dt760_032.X46_CColumn), Value, dt760_032.X46_CColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the column X46Firma_2 in Table _760_032
        '''[DATA_TYPE] = VARCHAR2
        '''[IDC] = 0
        '''</summary>
        Public Property X46Firma_2() As String
            Get
                ' X46Firma_2 uses its own column object, separate from X46Firma.
                Return Me.GetFieldString(Me(dt760_032.X46Firma_2Column), dt760_032.X46Firma_2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writing this property goes through X46Firma_2Column only, so X46Firma is left as
                ' it was.
                Me.SetField(Me(dt760_032.X46Firma_2Column), Value, dt760_032.X46Firma_2Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the column NumModSezIV in Table _760_032
        '''[DATA_TYPE] = NUMBER
        '''[IDC] = 0
        '''</summary>
        Public Property NumModSezIV() As Short
            Get
                ' NumModSezIV is a Short like X46EsoneroGar but has no combo list.
                Return Me.GetFieldShort(Me(dt760_032.NumModSezIVColumn), dt760_032.NumModSezIVColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' There is no range check, so any Short from -32768 to 32767 reaches the column.
                Me.SetField(Me(dt760_032.NumModSezIVColumn), Value, dt760_032.NumModSezIVColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the column TotSez_IV in Table _760_032
        '''[DATA_TYPE] = NUMBER
        '''[IDC] = 0
        '''</summary>
        Public Overloads Property TotSez_IV() As Long
            Get
                ' TotSez_IV is read as a Long through GetFieldlong, again with the flag fixed at
                ' False in this form.
                Return Me.GetFieldlong(Me(dt760_032.TotSez_IVColumn), dt760_032.TotSez_IVColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' A Long value goes to the same SetField used for Decimal, Short and String
                ' columns.
                Me.SetField(Me(dt760_032.TotSez_IVColumn), Value, dt760_032.TotSez_IVColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This Long counterpart of the Decimal overloads reads the same cell and has no setter.
        ''' </summary>
        Overloads ReadOnly Property TotSez_IV(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's bolNegative replaces False as GetFieldlong's third argument.
                Return Me.GetFieldlong(Me(dt760_032.TotSez_IVColumn), dt760_032.TotSez_IVColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the column ImpSos20_Q92_4 in Table _760_032
        '''[DATA_TYPE] = NUMBER
        '''[IDC] = 0
        '''</summary>
        Public Overloads Property ImpSos20_Q92_4() As Decimal
            Get
                ' ImpSos20_Q92_4 follows the Decimal pattern: the flag is False here and forwarded
                ' in the overload.
                Return Me.GetFieldDec(Me(dt760_032.ImpSos20_Q92_4Column), dt760_032.ImpSos20_Q92_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Written unconditionally through SetField.
                Me.SetField(Me(dt760_032.ImpSos20_Q92_4Column), Value, dt760_032.ImpSos20_Q92_4Column.ColumnName)
            End Set
        End Property
        Overloads ReadOnly Property ImpSos20_Q92_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos20_Q92_4Column), dt760_032.ImpSos20_Q92_4Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the column ImpSos20_Q93_4 in Table _760_032
        '''[DATA_TYPE] = NUMBER
        '''[IDC] = 0
        '''</summary>
        Public Overloads Property ImpSos20_Q93_4() As Decimal
            Get
                ' ImpSos20_Q93_4 is a separate column from ImpSos20_Q92_4, bound through its own
                ' Column member.
                Return Me.GetFieldDec(Me(dt760_032.ImpSos20_Q93_4Column), dt760_032.ImpSos20_Q93_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_032.ImpSos20_Q93_4Column), Value, dt760_032.ImpSos20_Q93_4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Boolean overload differs from the getter above only in the forwarded flag.
        ''' </summary>
        Overloads ReadOnly Property ImpSos20_Q93_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSos20_Q93_4Column), dt760_032.ImpSos20_Q93_4Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the column ImpSosQ58IIRata in Table _760_032
        '''[DATA_TYPE] = NUMBER
        '''[IDC] = 0
        '''</summary>
        Public Overloads Property ImpSosQ58IIRata() As Decimal
            Get
                ' ImpSosQ58IIRata and ImpSosQ58IRata_2 are two distinct columns; keep their Column
                ' members paired with the right property.
                Return Me.GetFieldDec(Me(dt760_032.ImpSosQ58IIRataColumn), dt760_032.ImpSosQ58IIRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_032.ImpSosQ58IIRataColumn), Value, dt760_032.ImpSosQ58IIRataColumn.ColumnName)
            End Set
        End Property
        Overloads ReadOnly Property ImpSosQ58IIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSosQ58IIRataColumn), dt760_032.ImpSosQ58IIRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the column ImpSosQ58IRata_2 in Table _760_032
        '''[DATA_TYPE] = NUMBER
        '''[IDC] = 0
        '''</summary>
        Public Overloads Property ImpSosQ58IRata_2() As Decimal
            Get
                ' Reads ImpSosQ58IRata_2Column with the flag at False.
                Return Me.GetFieldDec(Me(dt760_032.ImpSosQ58IRata_2Column), dt760_032.ImpSosQ58IRata_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_032.ImpSosQ58IRata_2Column), Value, dt760_032.ImpSosQ58IRata_2Column.ColumnName)
            End Set
        End Property
        Overloads ReadOnly Property ImpSosQ58IRata_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSosQ58IRata_2Column), dt760_032.ImpSosQ58IRata_2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the column ImpSosQ60IIRata in Table _760_032
        '''[DATA_TYPE] = NUMBER
        '''[IDC] = 0
        '''</summary>
        Public Overloads Property ImpSosQ60IIRata() As Decimal
            Get
                ' ImpSosQ60IIRata mirrors the Q58 pair, bound to its own column.
                Return Me.GetFieldDec(Me(dt760_032.ImpSosQ60IIRataColumn), dt760_032.ImpSosQ60IIRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_032.ImpSosQ60IIRataColumn), Value, dt760_032.ImpSosQ60IIRataColumn.ColumnName)
            End Set
        End Property
        Overloads ReadOnly Property ImpSosQ60IIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSosQ60IIRataColumn), dt760_032.ImpSosQ60IIRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the column ImpSosQ60IRata_2 in Table _760_032
        '''[DATA_TYPE] = NUMBER
        '''[IDC] = 0
        '''</summary>
        Public Overloads Property ImpSosQ60IRata_2() As Decimal
            Get
                ' ImpSosQ60IRata_2 reads through GetFieldDec with the flag at False.
                Return Me.GetFieldDec(Me(dt760_032.ImpSosQ60IRata_2Column), dt760_032.ImpSosQ60IRata_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_032.ImpSosQ60IRata_2Column), Value, dt760_032.ImpSosQ60IRata_2Column.ColumnName)
            End Set
        End Property
        Overloads ReadOnly Property ImpSosQ60IRata_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSosQ60IRata_2Column), dt760_032.ImpSosQ60IRata_2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the column ImpSosT105_1 in Table _760_032
        '''[DATA_TYPE] = NUMBER
        '''[IDC] = 0
        '''</summary>
        Public Overloads Property ImpSosT105_1() As Decimal
            Get
                ' ImpSosT105_1 uses the same getter, setter and overload trio as the other Decimal
                ' columns.
                Return Me.GetFieldDec(Me(dt760_032.ImpSosT105_1Column), dt760_032.ImpSosT105_1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_032.ImpSosT105_1Column), Value, dt760_032.ImpSosT105_1Column.ColumnName)
            End Set
        End Property
        Overloads ReadOnly Property ImpSosT105_1(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag is forwarded unchanged to GetFieldDec.
                Return Me.GetFieldDec(Me(dt760_032.ImpSosT105_1Column), dt760_032.ImpSosT105_1Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the column ImpSosMRataI_2_2 in Table _760_032
        '''[DATA_TYPE] = NUMBER
        '''[IDC] = 0
        '''</summary>
        Public Overloads Property ImpSosMRataI_2_2() As Decimal
            Get
                ' ImpSosMRataI_2_2 is a different column from ImpSosMRataI_2 at the top of the
                ' class, so the two accessor pairs must not be swapped.
                Return Me.GetFieldDec(Me(dt760_032.ImpSosMRataI_2_2Column), dt760_032.ImpSosMRataI_2_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_032.ImpSosMRataI_2_2Column), Value, dt760_032.ImpSosMRataI_2_2Column.ColumnName)
            End Set
        End Property
        Overloads ReadOnly Property ImpSosMRataI_2_2(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The overload reads the same ImpSosMRataI_2_2 cell as the getter, using the
                ' caller's flag.
                Return Me.GetFieldDec(Me(dt760_032.ImpSosMRataI_2_2Column), dt760_032.ImpSosMRataI_2_2Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

#End Region

End Class
