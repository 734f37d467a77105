' Adds to a typed DataSet a table class, X806RGEntiDataTable, and its typed row class,
' X806RGEntiRow. The table reads a description from each DataColumn's extended properties. Each
' row property reads or writes one column of its own row, through the typed table reference the
' row constructor caches, so that constructor must run before any property is used. Getters turn a
' stored DBNull into a type default (empty string, New Date, False, zero) by catching the
' InvalidCastException the conversion raises. Setters turn that same default back into DBNull, so
' a default value and a null cell round-trip to each other, and string setters also cut the text
' to a fixed length with Left.
Option Explicit On
Option Strict On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraSC
    Inherits DataSetBase


    Partial Public Class X806RGEntiDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Returns the text stored under the key ExtDescrizioneOrg in the given column's
        ''' ExtendedProperties, so every DataColumn can carry its own description apart from its
        ''' name or caption. The argument is not checked against this table; any DataColumn is read
        ''' the same way.
        ''' </summary>
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                ' CStr converts whatever object is stored under that key. Unlike the row getters
                ' below, this property catches nothing, so a conversion failure reaches the
                ' caller.
                Return CStr(dc.ExtendedProperties.Item("ExtDescrizioneOrg"))
            End Get
        End Property


    End Class


    <DebuggerStepThrough()>
    Partial Public Class X806RGEntiRow
        Inherits DataRow

        ''' <summary>
        ''' The DataTable machinery supplies the DataRowBuilder. Being Friend, this constructor
        ''' cannot be called from outside the assembly, so rows are expected to come from their
        ''' table.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor attaches the row to its table. MyBase.Table is only usable
            ' after this call, which is why the cast on the next line comes second.
            MyBase.New(rb)
            ' Caches the typed table so that each property can reach its DataColumn object
            ' directly instead of looking it up by name. CType raises InvalidCastException if the
            ' builder belongs to a table of another type, so these rows work only inside
            ' X806RGEnti tables.
            Me.dtX806RGEnti = CType(MyBase.Table, X806RGEntiDataTable)
        End Sub

        Public Property X806_DB7602023TCO() As String
            Get
                ' A DBNull cell makes CStr throw InvalidCastException, and this Try turns that
                ' case into an empty string, so callers never see DBNull. Any value CStr cannot
                ' convert lands in the same catch; exceptions of other types are not caught and
                ' reach the caller.
                Try
                    Return CStr(Item(Me.dtX806RGEnti.X806_DB7602023TCOColumn))
                Catch e As InvalidCastException
                    ' This is the counterpart of the setter below, which stores DBNull for "".
                    ' Writing "" and reading it back yields "" again.
                    Return ""
                End Try

            End Get
            Set(ByVal Value As String)

                ' In Visual Basic, comparing Nothing with "" gives True, so both Nothing and the
                ' empty string clear the cell to DBNull rather than storing an empty string.
                If Value = "" Then
                    ' System.Convert.DBNull is DBNull.Value, the marker that DataRow.IsNull
                    ' recognises and that the getter's catch turns back into "".
                    Item(Me.dtX806RGEnti.X806_DB7602023TCOColumn) = System.Convert.DBNull
                Else
                    Item(Me.dtX806RGEnti.X806_DB7602023TCOColumn) = Left(Value, 0)
                End If
            End Set
        End Property

        Public Property X806_FLAG() As String
            Get
                Try
                    Return CStr(Item(Me.dtX806RGEnti.X806_FLAGColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try

            End Get
            Set(ByVal Value As String)

                If Value = "" Then
                    Item(Me.dtX806RGEnti.X806_FLAGColumn) = System.Convert.DBNull
                Else
                    ' Keeps one character: "SN" is stored as "S", and a single character passes
                    ' through unchanged.
                    Item(Me.dtX806RGEnti.X806_FLAGColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X806_Chiave() As String
            Get
                Try
                    Return CStr(Item(Me.dtX806RGEnti.X806_ChiaveColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try

            End Get
            Set(ByVal Value As String)

                If Value = "" Then
                    Item(Me.dtX806RGEnti.X806_ChiaveColumn) = System.Convert.DBNull
                Else
                    ' Keeps at most two characters: "ABC" becomes "AB", while "A" stays "A",
                    ' because Left returns the whole string when it is shorter than the limit.
                    Item(Me.dtX806RGEnti.X806_ChiaveColumn) = Left(Value, 2)
                End If
            End Set
        End Property

        Public Property X806_CodFis() As String
            Get
                Try
                    ' Truncation happens only in the setter below, so a longer value that reached
                    ' the cell some other way is returned here in full.
                    Return CStr(Item(Me.dtX806RGEnti.X806_CodFisColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try

            End Get
            Set(ByVal Value As String)

                If Value = "" Then
                    Item(Me.dtX806RGEnti.X806_CodFisColumn) = System.Convert.DBNull
                Else
                    ' Cut to 11 characters. A 16-character value keeps only bridator first 11.
                    Item(Me.dtX806RGEnti.X806_CodFisColumn) = Left(Value, 11)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Follows the same rules as X806_FLAG: one character kept, with "" and Nothing stored as
        ''' DBNull.
        ''' </summary>
        Public Property X806_SubIns() As String
            Get
                Try
                    Return CStr(Item(Me.dtX806RGEnti.X806_SubInsColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try

            End Get
            Set(ByVal Value As String)

                If Value = "" Then
                    Item(Me.dtX806RGEnti.X806_SubInsColumn) = System.Convert.DBNull
                Else
                    Item(Me.dtX806RGEnti.X806_SubInsColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X806_IniPer() As Date
            Get
                Try
                    ' CDate of a DBNull cell throws InvalidCastException, which is caught below. A
                    ' cell that holds a date is returned as stored, time part included.
                    Return CDate(Item(Me.dtX806RGEnti.X806_IniPerColumn))
                Catch e As InvalidCastException
                    ' New Date is 1 January 0001 at midnight, the default Date value, and serves
                    ' here as the "no date" marker.
                    Return New Date
                End Try

            End Get
            Set(ByVal Value As Date)

                ' The comparison is against that exact default. A date of 1 January 0001 with a
                ' non-zero time is therefore stored as a real value, as is any other date, however
                ' early.
                If Value = New Date Then
                    Item(Me.dtX806RGEnti.X806_IniPerColumn) = System.Convert.DBNull
                Else
                    ' The Date is written into the cell as it is; this setter applies no time
                    ' truncation.
                    Item(Me.dtX806RGEnti.X806_IniPerColumn) = Value
                End If
            End Set
        End Property

        Public Property X806_FinPer() As Date
            Get
                Try
                    Return CDate(Item(Me.dtX806RGEnti.X806_FinPerColumn))
                Catch e As InvalidCastException
                    Return New Date
                End Try

            End Get
            Set(ByVal Value As Date)

                ' Start and end of period are independent columns; nothing here checks that
                ' X806_FinPer is later than X806_IniPer.
                If Value = New Date Then
                    Item(Me.dtX806RGEnti.X806_FinPerColumn) = System.Convert.DBNull
                Else
                    Item(Me.dtX806RGEnti.X806_FinPerColumn) = Value
                End If
            End Set
        End Property

        Public Property X806_Simulazione() As Boolean
            Get
                Try
                    ' Any value CBool cannot convert, not only DBNull, falls into the catch and is
                    ' reported as False.
                    Return CBool(Item(Me.dtX806RGEnti.X806_SimulazioneColumn))
                Catch e As InvalidCastException
                    Return False
                End Try

            End Get
            Set(ByVal Value As Boolean)

                ' Boolean setters reverse the test used by the other types: True is written and
                ' False clears the cell to DBNull. Because the getter reads DBNull as False, a
                ' null cell and False look the same to callers.
                If Value Then
                    Item(Me.dtX806RGEnti.X806_SimulazioneColumn) = Value
                Else
                    ' This setter never writes an explicit False, so a stored False can only come
                    ' from a write made some other way.
                    Item(Me.dtX806RGEnti.X806_SimulazioneColumn) = System.Convert.DBNull
                End If
            End Set
        End Property

        Public Property X806_TipoDich() As String
            Get
                Try
                    Return CStr(Item(Me.dtX806RGEnti.X806_TipoDichColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try

            End Get
            Set(ByVal Value As String)

                If Value = "" Then
                    Item(Me.dtX806RGEnti.X806_TipoDichColumn) = System.Convert.DBNull
                Else
                    ' Keeps one character, as X806_FLAG does: "AB" is stored as "A".
                    Item(Me.dtX806RGEnti.X806_TipoDichColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X806_RipCodif() As Boolean
            Get
                Try
                    ' Same catch as X806_Simulazione: a DBNull cell or any value that cannot be
                    ' read as a Boolean returns False.
                    Return CBool(Item(Me.dtX806RGEnti.X806_RipCodifColumn))
                Catch e As InvalidCastException
                    Return False
                End Try

            End Get
            Set(ByVal Value As Boolean)

                ' Only True is stored. False becomes DBNull, matching the other Boolean columns of
                ' this row.
                If Value Then
                    Item(Me.dtX806RGEnti.X806_RipCodifColumn) = Value
                Else
                    Item(Me.dtX806RGEnti.X806_RipCodifColumn) = System.Convert.DBNull
                End If
            End Set
        End Property

        Public Property X806_G1DesAt() As String
            Get
                Try
                    Return CStr(Item(Me.dtX806RGEnti.X806_G1DesAtColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try

            End Get
            Set(ByVal Value As String)

                If Value = "" Then
                    Item(Me.dtX806RGEnti.X806_G1DesAtColumn) = System.Convert.DBNull
                Else
                    ' Cut to 46 characters. A 50-character description loses bridator last 4.
                    Item(Me.dtX806RGEnti.X806_G1DesAtColumn) = Left(Value, 46)
                End If
            End Set
        End Property

        Public Property X806_G1Codif() As String
            Get
                Try
                    Return CStr(Item(Me.dtX806RGEnti.X806_G1CodifColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try

            End Get
            Set(ByVal Value As String)

                If Value = "" Then
                    Item(Me.dtX806RGEnti.X806_G1CodifColumn) = System.Convert.DBNull
                Else
                    ' Six-character limit: "1234567" is stored as "123456", while shorter codes
                    ' pass through unchanged.
                    Item(Me.dtX806RGEnti.X806_G1CodifColumn) = Left(Value, 6)
                End If
            End Set
        End Property

        Public Property X806_TraStudi() As Boolean
            Get
                Try
                    Return CBool(Item(Me.dtX806RGEnti.X806_TraStudiColumn))
                Catch e As InvalidCastException
                    Return False
                End Try

            End Get
            Set(ByVal Value As Boolean)

                If Value Then
                    Item(Me.dtX806RGEnti.X806_TraStudiColumn) = Value
                Else
                    ' Clearing on False leaves the column null unless the flag is set, as in
                    ' X806_Simulazione and X806_RipCodif.
                    Item(Me.dtX806RGEnti.X806_TraStudiColumn) = System.Convert.DBNull
                End If
            End Set
        End Property

        Public Property X806_CausaEsclStudi() As Decimal
            Get
                Try
                    ' CDec throws InvalidCastException on a DBNull cell. The catch returns zero,
                    ' so a stored zero cannot be told apart from a missing value.
                    Return CDec(Item(Me.dtX806RGEnti.X806_CausaEsclStudiColumn))
                Catch e As InvalidCastException
                    ' Decimal.Zero is already a Decimal, so the CDec around it has no effect; the
                    ' result is simply 0.
                    Return CDec(Decimal.Zero)
                End Try

            End Get
            Set(ByVal Value As Decimal)

                ' Only exact zero clears the cell. Since Decimal equality ignores scale, 0.00 is
                ' also cleared, while negative amounts such as -5 are kept.
                If Value = Decimal.Zero Then
                    Item(Me.dtX806RGEnti.X806_CausaEsclStudiColumn) = System.Convert.DBNull
                Else
                    ' The Decimal is stored at full precision; this setter does no rounding.
                    Item(Me.dtX806RGEnti.X806_CausaEsclStudiColumn) = Value
                End If
            End Set
        End Property

        Public Property X806_VarAtt() As Boolean
            Get
                Try
                    Return CBool(Item(Me.dtX806RGEnti.X806_VarAttColumn))
                Catch e As InvalidCastException
                    Return False
                End Try

            End Get
            Set(ByVal Value As Boolean)

                If Value Then
                    Item(Me.dtX806RGEnti.X806_VarAttColumn) = Value
                Else
                    ' As with the other flags, False becomes DBNull and the getter turns it back
                    ' into False.
                    Item(Me.dtX806RGEnti.X806_VarAttColumn) = System.Convert.DBNull
                End If
            End Set
        End Property

        Public Property X806_CodCom() As String
            Get
                Try
                    Return CStr(Item(Me.dtX806RGEnti.X806_CodComColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try

            End Get
            Set(ByVal Value As String)

                If Value = "" Then
                    Item(Me.dtX806RGEnti.X806_CodComColumn) = System.Convert.DBNull
                Else
                    ' Four characters kept: "A123X" becomes "A123".
                    Item(Me.dtX806RGEnti.X806_CodComColumn) = Left(Value, 4)
                End If
            End Set
        End Property

        Public Property X806_ComAt() As String
            Get
                Try
                    Return CStr(Item(Me.dtX806RGEnti.X806_ComAtColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try

            End Get
            Set(ByVal Value As String)

                If Value = "" Then
                    Item(Me.dtX806RGEnti.X806_ComAtColumn) = System.Convert.DBNull
                Else
                    ' A 30-character name is cut to its first 28 characters; shorter names are
                    ' unchanged.
                    Item(Me.dtX806RGEnti.X806_ComAtColumn) = Left(Value, 28)
                End If
            End Set
        End Property

        Public Property X806_ProAt() As String
            Get
                Try
                    Return CStr(Item(Me.dtX806RGEnti.X806_ProAtColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try

            End Get
            Set(ByVal Value As String)

                If Value = "" Then
                    Item(Me.dtX806RGEnti.X806_ProAtColumn) = System.Convert.DBNull
                Else
                    ' Two characters kept: "ABC" becomes "AB", and "A" passes through as it is.
                    Item(Me.dtX806RGEnti.X806_ProAtColumn) = Left(Value, 2)
                End If
            End Set
        End Property

        Public Property X806_IndAt() As String
            Get
                Try
                    Return CStr(Item(Me.dtX806RGEnti.X806_IndAtColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try

            End Get
            Set(ByVal Value As String)

                If Value = "" Then
                    Item(Me.dtX806RGEnti.X806_IndAtColumn) = System.Convert.DBNull
                Else
                    ' Keeps the first 30 characters; an address of 35 characters loses everything
                    ' from the 31st character on.
                    Item(Me.dtX806RGEnti.X806_IndAtColumn) = Left(Value, 30)
                End If
            End Set
        End Property

        Public Property X806_CapAt() As String
            Get
                Try
                    Return CStr(Item(Me.dtX806RGEnti.X806_CapAtColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try

            End Get
            Set(ByVal Value As String)

                If Value = "" Then
                    Item(Me.dtX806RGEnti.X806_CapAtColumn) = System.Convert.DBNull
                Else
                    ' Five characters kept. Because the column is text, leading zeros in "00123"
                    ' survive, and "001234" is stored as "00123".
                    Item(Me.dtX806RGEnti.X806_CapAtColumn) = Left(Value, 5)
                End If
            End Set
        End Property

        Public Property X806_RicaviAggio() As Decimal
            Get
                Try
                    Return CDec(Item(Me.dtX806RGEnti.X806_RicaviAggioColumn))
                Catch e As InvalidCastException
                    Return CDec(Decimal.Zero)
                End Try

            End Get
            Set(ByVal Value As Decimal)

                If Value = Decimal.Zero Then
                    Item(Me.dtX806RGEnti.X806_RicaviAggioColumn) = System.Convert.DBNull
                Else
                    ' Amounts keep full Decimal precision; for example, 1234.567 is stored as it
                    ' is, with no rounding here.
                    Item(Me.dtX806RGEnti.X806_RicaviAggioColumn) = Value
                End If
            End Set
        End Property

        Public Property X806_RicArt85_FlagDed() As Decimal
            Get
                Try
                    Return CDec(Item(Me.dtX806RGEnti.X806_RicArt85_FlagDedColumn))
                Catch e As InvalidCastException
                    Return CDec(Decimal.Zero)
                End Try

            End Get
            Set(ByVal Value As Decimal)

                If Value = Decimal.Zero Then
                    ' Although this value is a Decimal, it follows the amount rule: 0 becomes
                    ' DBNull and reads back as 0, and any other number is stored.
                    Item(Me.dtX806RGEnti.X806_RicArt85_FlagDedColumn) = System.Convert.DBNull
                Else
                    Item(Me.dtX806RGEnti.X806_RicArt85_FlagDedColumn) = Value
                End If
            End Set
        End Property

        Public Property X806_RicArt85_c1() As Decimal
            Get
                Try
                    Return CDec(Item(Me.dtX806RGEnti.X806_RicArt85_c1Column))
                Catch e As InvalidCastException
                    Return CDec(Decimal.Zero)
                End Try

            End Get
            Set(ByVal Value As Decimal)

                If Value = Decimal.Zero Then
                    Item(Me.dtX806RGEnti.X806_RicArt85_c1Column) = System.Convert.DBNull
                Else
                    ' Like every Decimal property of this row, it has no range check; any non-zero
                    ' value, positive or negative, is written unchanged.
                    Item(Me.dtX806RGEnti.X806_RicArt85_c1Column) = Value
                End If
            End Set
        End Property

        Public Property X806_RicArt85_DedForf() As Decimal
            Get
                Try
                    Return CDec(Item(Me.dtX806RGEnti.X806_RicArt85_DedForfColumn))
                Catch e As InvalidCastException
                    Return CDec(Decimal.Zero)
                End Try

            End Get
            Set(ByVal Value As Decimal)

                If Value = Decimal.Zero Then
                    Item(Me.dtX806RGEnti.X806_RicArt85_DedForfColumn) = System.Convert.DBNull
                Else
                    ' Writing 0 to clear this amount and never setting it give the same null cell.
                    Item(Me.dtX806RGEnti.X806_RicArt85_DedForfColumn) = Value
                End If
            End Set
        End Property

        Public Property X806_RicAttSin_Forf() As Decimal
            Get
                Try
                    Return CDec(Item(Me.dtX806RGEnti.X806_RicAttSin_ForfColumn))
                Catch e As InvalidCastException
                    Return CDec(Decimal.Zero)
                End Try

            End Get
            Set(ByVal Value As Decimal)

                If Value = Decimal.Zero Then
                    Item(Me.dtX806RGEnti.X806_RicAttSin_ForfColumn) = System.Convert.DBNull
                Else
                    ' Stored only when non-zero; a value of 0 leaves the cell as DBNull.
                    Item(Me.dtX806RGEnti.X806_RicAttSin_ForfColumn) = Value
                End If
            End Set
        End Property

        Public Property X806_RicAltreAtt_Forf() As Decimal
            Get
                Try
                    Return CDec(Item(Me.dtX806RGEnti.X806_RicAltreAtt_ForfColumn))
                Catch e As InvalidCastException
                    Return CDec(Decimal.Zero)
                End Try

            End Get
            Set(ByVal Value As Decimal)

                If Value = Decimal.Zero Then
                    Item(Me.dtX806RGEnti.X806_RicAltreAtt_ForfColumn) = System.Convert.DBNull
                Else
                    ' Follows the same zero-to-DBNull rule as the other Decimal properties, so a
                    ' sum over these cells must treat null as zero.
                    Item(Me.dtX806RGEnti.X806_RicAltreAtt_ForfColumn) = Value
                End If
            End Set
        End Property

        Public Property X806_RicFontiRinno_Forf() As Decimal
            Get
                Try
                    Return CDec(Item(Me.dtX806RGEnti.X806_RicFontiRinno_ForfColumn))
                Catch e As InvalidCastException
                    Return CDec(Decimal.Zero)
                End Try

            End Get
            Set(ByVal Value As Decimal)

                If Value = Decimal.Zero Then
                    Item(Me.dtX806RGEnti.X806_RicFontiRinno_ForfColumn) = System.Convert.DBNull
                Else
                    ' Non-zero amounts go into the cell unchanged; zero clears it.
                    Item(Me.dtX806RGEnti.X806_RicFontiRinno_ForfColumn) = Value
                End If
            End Set
        End Property

        Public Property X806_RicArt85_c2() As Decimal
            Get
                Try
                    Return CDec(Item(Me.dtX806RGEnti.X806_RicArt85_c2Column))
                Catch e As InvalidCastException
                    Return CDec(Decimal.Zero)
                End Try

            End Get
            Set(ByVal Value As Decimal)

                If Value = Decimal.Zero Then
                    Item(Me.dtX806RGEnti.X806_RicArt85_c2Column) = System.Convert.DBNull
                Else
                    ' Works the same way as X806_RicArt85_c1: zero clears the cell and any other
                    ' value is stored as given.
                    Item(Me.dtX806RGEnti.X806_RicArt85_c2Column) = Value
                End If
            End Set
        End Property

        Public Property X806_AltriRicavi() As Decimal
            Get
                Try
                    Return CDec(Item(Me.dtX806RGEnti.X806_AltriRicaviColumn))
                Catch e As InvalidCastException
                    Return CDec(Decimal.Zero)
                End Try

            End Get
            Set(ByVal Value As Decimal)

                If Value = Decimal.Zero Then
                    Item(Me.dtX806RGEnti.X806_AltriRicaviColumn) = System.Convert.DBNull
                Else
                    ' 0 is never written here. Clearing the amount always leaves DBNull, and
                    ' reading it gives 0.
                    Item(Me.dtX806RGEnti.X806_AltriRicaviColumn) = Value
                End If
            End Set
        End Property

        Public Property X806_PlusvCessPartecip() As Decimal
            Get
                Try
                    Return CDec(Item(Me.dtX806RGEnti.X806_PlusvCessPartecipColumn))
                Catch e As InvalidCastException
                    Return CDec(Decimal.Zero)
                End Try

            End Get
            Set(ByVal Value As Decimal)

                If Value = Decimal.Zero Then
                    Item(Me.dtX806RGEnti.X806_PlusvCessPartecipColumn) = System.Convert.DBNull
                Else
                    ' The value is stored at full precision; zero, including 0.00, becomes DBNull.
                    Item(Me.dtX806RGEnti.X806_PlusvCessPartecipColumn) = Value
                End If
            End Set
        End Property

        Public Property X806_AltriRicArt85c1() As Decimal
            Get
                Try
                    Return CDec(Item(Me.dtX806RGEnti.X806_AltriRicArt85c1Column))
                Catch e As InvalidCastException
                    Return CDec(Decimal.Zero)
                End Try

            End Get
            Set(ByVal Value As Decimal)

                If Value = Decimal.Zero Then
                    Item(Me.dtX806RGEnti.X806_AltriRicArt85c1Column) = System.Convert.DBNull
                Else
                    ' Values are written as given; only exact zero becomes DBNull.
                    Item(Me.dtX806RGEnti.X806_AltriRicArt85c1Column) = Value
                End If
            End Set
        End Property

        Public Property X806_RicArt145_FlagDed() As Decimal
            Get
                Try
                    Return CDec(Item(Me.dtX806RGEnti.X806_RicArt145_FlagDedColumn))
                Catch e As InvalidCastException
                    Return CDec(Decimal.Zero)
                End Try

            End Get
            Set(ByVal Value As Decimal)

                If Value = Decimal.Zero Then
                    Item(Me.dtX806RGEnti.X806_RicArt145_FlagDedColumn) = System.Convert.DBNull
                Else
                    ' As with X806_RicArt85_FlagDed, any non-zero number, not only 1, is stored,
                    ' and 0 clears the cell.
                    Item(Me.dtX806RGEnti.X806_RicArt145_FlagDedColumn) = Value
                End If
            End Set
        End Property

    End Class

End Class
