' Exposes the amount columns of the dt760_032 table as typed Decimal properties on the _760_032Row
' row class nested in ds760_Obbligatori. A read takes Me.Item for the column and passes it to
' GetFieldDec with the column's name and a Boolean flag, and GetFieldDec produces the Decimal that
' is returned. A write passes SetField three things: whatever Me.Item returns for the column at
' that moment, the new Decimal and the column's name. The properties share no state beyond the row
' itself. No property has to be called before another.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_032Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each amount column follows one pattern: a read-write property with no argument, plus a
        ''' read-only overload of the same name that takes a Boolean. The column object and bridator
        ''' ColumnName are passed to GetFieldDec and SetField as separate arguments. When adding or
        ''' renaming a column, all three accessors must name the same column in both places. The
        ''' compiler does not catch a mismatch, so a copy-paste slip would read or write the wrong
        ''' field.
        ''' </summary>
        Public Property ImpSos22_RQ60_3() As Decimal
            Get
                ' The parameterless getter always passes False as the third argument. Reading
                ' ImpSos22_RQ60_3 therefore makes the same GetFieldDec call as
                ' ImpSos22_RQ60_3(False), and a caller can pass True only through the overload.
                Return GetFieldDec(Me.Item(dt760_032.ImpSos22_RQ60_3Column), dt760_032.ImpSos22_RQ60_3Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' Visual Basic evaluates the arguments before the call is made. The first argument
                ' is therefore the cell as it stands before this assignment, so SetField receives
                ' the prior content and the incoming value together.
                SetField(Me.Item(dt760_032.ImpSos22_RQ60_3Column), value, dt760_032.ImpSos22_RQ60_3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic chooses between the two same-named properties by argument count.
        ''' row.ImpSos22_RQ60_3 binds to the read-write form and row.ImpSos22_RQ60_3(True) binds to
        ''' this one. Because this overload is ReadOnly, an assignment such as
        ''' row.ImpSos22_RQ60_3(True) = 5 does not compile.
        ''' </summary>
        Public ReadOnly Property ImpSos22_RQ60_3(bolNegative As Boolean) As Decimal
            Get
                ' bolNegative reaches GetFieldDec unchanged. Whatever effect it has on the
                ' returned Decimal is decided there, not in this row class.
                Return GetFieldDec(Me.Item(dt760_032.ImpSos22_RQ60_3Column), dt760_032.ImpSos22_RQ60_3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The RQ60 and RQ61 amounts each come as a _3 and a _2 variant. Each variant passes a
        ''' distinct column member of dt760_032, so ImpSos22_RQ60_2 and ImpSos22_RQ60_3 address
        ''' different cells even though their names differ by one character.
        ''' </summary>
        Public Property ImpSos22_RQ60_2() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.ImpSos22_RQ60_2Column), dt760_032.ImpSos22_RQ60_2Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' The value parameter is typed Decimal. An Integer assigned here widens
                ' implicitly, but under Option Strict On a Double must be converted explicitly
                ' before it can reach SetField.
                SetField(Me.Item(dt760_032.ImpSos22_RQ60_2Column), value, dt760_032.ImpSos22_RQ60_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos22_RQ60_2(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.ImpSos22_RQ60_2Column), dt760_032.ImpSos22_RQ60_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSos22_RQ61_3() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.ImpSos22_RQ61_3Column), dt760_032.ImpSos22_RQ61_3Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me.Item(dt760_032.ImpSos22_RQ61_3Column), value, dt760_032.ImpSos22_RQ61_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos22_RQ61_3(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.ImpSos22_RQ61_3Column), dt760_032.ImpSos22_RQ61_3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ImpSos22_RQ61_2 pairs with ImpSos22_RQ61_3 in the same way that the RQ60 pair does.
        ''' Swapping the _2 and _3 suffixes in a caller still compiles and reads the other column.
        ''' </summary>
        Public Property ImpSos22_RQ61_2() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.ImpSos22_RQ61_2Column), dt760_032.ImpSos22_RQ61_2Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me.Item(dt760_032.ImpSos22_RQ61_2Column), value, dt760_032.ImpSos22_RQ61_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos22_RQ61_2(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.ImpSos22_RQ61_2Column), dt760_032.ImpSos22_RQ61_2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q92_2 is split into a _Sup column and an _Inf column that are read independently. The
        ''' row offers no accessor that combines or compares the two, so any pairing of them is left
        ''' to the caller.
        ''' </summary>
        Public Property ImpSos22_Q92_2_Sup() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.ImpSos22_Q92_2_SupColumn), dt760_032.ImpSos22_Q92_2_SupColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me.Item(dt760_032.ImpSos22_Q92_2_SupColumn), value, dt760_032.ImpSos22_Q92_2_SupColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos22_Q92_2_Sup(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.ImpSos22_Q92_2_SupColumn), dt760_032.ImpSos22_Q92_2_SupColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSos22_Q92_2_Inf() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.ImpSos22_Q92_2_InfColumn), dt760_032.ImpSos22_Q92_2_InfColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me.Item(dt760_032.ImpSos22_Q92_2_InfColumn), value, dt760_032.ImpSos22_Q92_2_InfColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with every overload in this row, passing False here gives the same value as the
        ''' parameterless ImpSos22_Q92_2_Inf getter.
        ''' </summary>
        Public ReadOnly Property ImpSos22_Q92_2_Inf(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.ImpSos22_Q92_2_InfColumn), dt760_032.ImpSos22_Q92_2_InfColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ImpSos22_Q100_2 and ImpSos22_Q110_2 have no suffixed variants. Each maps one-to-one onto
        ''' its own dt760_032 column.
        ''' </summary>
        Public Property ImpSos22_Q100_2() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.ImpSos22_Q100_2Column), dt760_032.ImpSos22_Q100_2Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me.Item(dt760_032.ImpSos22_Q100_2Column), value, dt760_032.ImpSos22_Q100_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos22_Q100_2(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.ImpSos22_Q100_2Column), dt760_032.ImpSos22_Q100_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSos22_Q110_2() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.ImpSos22_Q110_2Column), dt760_032.ImpSos22_Q110_2Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me.Item(dt760_032.ImpSos22_Q110_2Column), value, dt760_032.ImpSos22_Q110_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos22_Q110_2(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.ImpSos22_Q110_2Column), dt760_032.ImpSos22_Q110_2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The _Nov suffix names a column that is separate from the unsuffixed amounts.
        ''' ImpSos22_MII_2_Nov and ImpSos22_MII_3_Nov read two different columns.
        ''' </summary>
        Public Property ImpSos22_MII_2_Nov() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.ImpSos22_MII_2_NovColumn), dt760_032.ImpSos22_MII_2_NovColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me.Item(dt760_032.ImpSos22_MII_2_NovColumn), value, dt760_032.ImpSos22_MII_2_NovColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos22_MII_2_Nov(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.ImpSos22_MII_2_NovColumn), dt760_032.ImpSos22_MII_2_NovColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Like every setter in this row, this writes only bridator own column. No amount here is
        ''' derived from another, and changing one leaves the rest as they were.
        ''' </summary>
        Public Property RT105IIRata_22_Nov() As Decimal
            Get
                ' RT105IIRata_22_Nov and RT105IIIRata_22_Nov differ by a single letter in the
                ' middle of their names. A typo between them still compiles and silently targets
                ' the other field.
                Return GetFieldDec(Me.Item(dt760_032.RT105IIRata_22_NovColumn), dt760_032.RT105IIRata_22_NovColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me.Item(dt760_032.RT105IIRata_22_NovColumn), value, dt760_032.RT105IIRata_22_NovColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RT105IIRata_22_Nov(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.RT105IIRata_22_NovColumn), dt760_032.RT105IIRata_22_NovColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TR3IIRataTot_22 is the unsuffixed member of a group whose other members end in _Com_22,
        ''' _Ban_22, _Add_22 and _Soc_22. Its getter returns only its own stored cell as converted
        ''' by GetFieldDec.
        ''' </summary>
        Public Property TR3IIRataTot_22() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.TR3IIRataTot_22Column), dt760_032.TR3IIRataTot_22Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me.Item(dt760_032.TR3IIRataTot_22Column), value, dt760_032.TR3IIRataTot_22Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IIRataTot_22(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.TR3IIRataTot_22Column), dt760_032.TR3IIRataTot_22Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR3IIRataTot_Com_22() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.TR3IIRataTot_Com_22Column), dt760_032.TR3IIRataTot_Com_22Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' Writing TR3IIRataTot_Com_22 passes SetField only this column's name. None of the
                ' other TR3IIRataTot names is involved in the call.
                SetField(Me.Item(dt760_032.TR3IIRataTot_Com_22Column), value, dt760_032.TR3IIRataTot_Com_22Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IIRataTot_Com_22(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.TR3IIRataTot_Com_22Column), dt760_032.TR3IIRataTot_Com_22Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR3IIRataTot_Ban_22() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.TR3IIRataTot_Ban_22Column), dt760_032.TR3IIRataTot_Ban_22Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me.Item(dt760_032.TR3IIRataTot_Ban_22Column), value, dt760_032.TR3IIRataTot_Ban_22Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IIRataTot_Ban_22(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.TR3IIRataTot_Ban_22Column), dt760_032.TR3IIRataTot_Ban_22Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR3IIRataTot_Add_22() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.TR3IIRataTot_Add_22Column), dt760_032.TR3IIRataTot_Add_22Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me.Item(dt760_032.TR3IIRataTot_Add_22Column), value, dt760_032.TR3IIRataTot_Add_22Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Boolean flag applies only to the read. The read-write TR3IIRataTot_Add_22 has no way
        ''' to pass it, so a write always sends the Decimal exactly as given.
        ''' </summary>
        Public ReadOnly Property TR3IIRataTot_Add_22(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.TR3IIRataTot_Add_22Column), dt760_032.TR3IIRataTot_Add_22Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR3IIRataTot_Soc_22() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.TR3IIRataTot_Soc_22Column), dt760_032.TR3IIRataTot_Soc_22Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me.Item(dt760_032.TR3IIRataTot_Soc_22Column), value, dt760_032.TR3IIRataTot_Soc_22Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IIRataTot_Soc_22(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.TR3IIRataTot_Soc_22Column), dt760_032.TR3IIRataTot_Soc_22Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ImpSos22_MII_3_Nov is declared after the TR3IIRataTot group but belongs by name with
        ''' ImpSos22_MII_2_Nov. Declaration order has no effect on which column a property reads.
        ''' </summary>
        Public Property ImpSos22_MII_3_Nov() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.ImpSos22_MII_3_NovColumn), dt760_032.ImpSos22_MII_3_NovColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me.Item(dt760_032.ImpSos22_MII_3_NovColumn), value, dt760_032.ImpSos22_MII_3_NovColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos22_MII_3_Nov(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.ImpSos22_MII_3_NovColumn), dt760_032.ImpSos22_MII_3_NovColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The setter stores the Decimal under RT105IIIRata_22_NovColumn.ColumnName. Renaming the
        ''' column in dt760_032 changes the name this call sends without any edit here.
        ''' </summary>
        Public Property RT105IIIRata_22_Nov() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_032.RT105IIIRata_22_NovColumn), dt760_032.RT105IIIRata_22_NovColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me.Item(dt760_032.RT105IIIRata_22_NovColumn), value, dt760_032.RT105IIIRata_22_NovColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RT105IIIRata_22_Nov(bolNegative As Boolean) As Decimal
            Get
                ' Like every Boolean overload in this row, this one has no setter. Code that must
                ' write this column goes through RT105IIIRata_22_Nov without an argument.
                Return GetFieldDec(Me.Item(dt760_032.RT105IIIRata_22_NovColumn), dt760_032.RT105IIIRata_22_NovColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
