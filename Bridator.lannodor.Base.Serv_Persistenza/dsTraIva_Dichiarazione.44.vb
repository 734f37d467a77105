' Gives each row of the IVA_019 table typed properties, one per column. Every getter reads the
' row's cell through the dtIVA_019 column object and hands the raw value and the column name to a
' base-class helper chosen by type: GetFieldlong, GetFieldDec, GetFieldShort or GetFieldString.
' Every setter passes the current cell, the new value and the column name to SetField. Most long
' and decimal columns also get a read-only overload that takes a Boolean and passes it straight to
' the helper, while their parameterless getter always passes False. The properties keep no state
' of their own, so every value lives in the underlying DataRow.
Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _IVA_019Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' gestione campo LiqPeriodiche di tipo long
        '

        ''' <summary>
        ''' Every accessor below reads bridator column through dtIVA_019, so that field must refer to
        ''' this row's own table before any property is used. If it does not, each get and set fails
        ''' before the row is touched.
        ''' </summary>
        Public Property LiqPeriodiche() As Long
            Get
                ' Assigning to the property name inside Get sets the return value and does not
                ' call the setter. The helper receives both the raw cell, read through the row's
                ' indexer with the column object, and the column's name. The fixed False makes
                ' this form identical to LiqPeriodiche(False).
                LiqPeriodiche = GetFieldlong(Me(dtIVA_019.LiqPeriodicheColumn), dtIVA_019.LiqPeriodicheColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The current cell value goes first and the new Long second. Nothing is written to
                ' the row here directly, so how the row changes depends on what SetField does with
                ' the two values.
                SetField(Me(dtIVA_019.LiqPeriodicheColumn), Value, dtIVA_019.LiqPeriodicheColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Uses the same column and helper as the property above, but the caller picks the third
        ''' argument. For example, LiqPeriodiche(True) calls GetFieldlong with True, while
        ''' LiqPeriodiche and LiqPeriodiche(False) both make the identical call with False.
        ''' </summary>
        Public ReadOnly Property LiqPeriodiche(ByVal bolNegative As Boolean) As Long
            Get
                LiqPeriodiche = GetFieldlong(Me(dtIVA_019.LiqPeriodicheColumn), dtIVA_019.LiqPeriodicheColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' gestione campo ImpAcconto_Flag di tipo short
        '
        Public Property ImpAcconto_Flag() As Short
            Get
                ' GetFieldShort takes only the cell and the column name. This field therefore has
                ' no Boolean overload, and ImpAcconto_Flag(True) does not compile.
                ImpAcconto_Flag = GetFieldShort(Me(dtIVA_019.ImpAcconto_FlagColumn), dtIVA_019.ImpAcconto_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The property is typed Short, so a Long or Integer value outside -32768..32767
                ' fails in the implicit conversion before this setter runs.
                SetField(Me(dtIVA_019.ImpAcconto_FlagColumn), Value, dtIVA_019.ImpAcconto_FlagColumn.ColumnName)
            End Set
        End Property

        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' gestione campo ImpAcconto di tipo decimal
        '
        Public Property ImpAcconto() As Decimal
            Get
                ' Decimal columns follow the same split as the long ones. This getter passes False
                ' to GetFieldDec, and the overload below forwards the caller's flag.
                ImpAcconto = GetFieldDec(Me(dtIVA_019.ImpAccontoColumn), dtIVA_019.ImpAccontoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The Decimal is passed on unchanged, so this setter does no rounding. Any scale
                ' limit comes from the column or from SetField.
                SetField(Me(dtIVA_019.ImpAccontoColumn), Value, dtIVA_019.ImpAccontoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The overload is told apart from the read/write property only by bridator Boolean argument.
        ''' Adding another single-Boolean overload with the same name would make calls ambiguous.
        ''' </summary>
        Public ReadOnly Property ImpAcconto(ByVal bolNegative As Boolean) As Decimal
            Get
                ' ImpAcconto(False) and ImpAcconto return the same value, because both reach
                ' GetFieldDec with False.
                ImpAcconto = GetFieldDec(Me(dtIVA_019.ImpAccontoColumn), dtIVA_019.ImpAccontoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' gestione campo SpecialiCreditiRes di tipo decimal
        '
        Public Property SpecialiCreditiRes() As Decimal
            Get
                ' SpecialiCreditiRes and SpecialiCreditiUti, further down, are separate columns.
                ' Nothing in this class links them, so any relation between them must be kept by
                ' the code that assigns them.
                SpecialiCreditiRes = GetFieldDec(Me(dtIVA_019.SpecialiCreditiResColumn), dtIVA_019.SpecialiCreditiResColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Writes go only through this parameterless setter. The flagged overload below is
                ' read-only and has no effect on what is stored.
                SetField(Me(dtIVA_019.SpecialiCreditiResColumn), Value, dtIVA_019.SpecialiCreditiResColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpecialiCreditiRes(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The Boolean reaches GetFieldDec as given. Passing True is the only way to get a
                ' call that differs from the plain getter.
                SpecialiCreditiRes = GetFieldDec(Me(dtIVA_019.SpecialiCreditiResColumn), dtIVA_019.SpecialiCreditiResColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' gestione campo TotaleAcconto di tipo decimal
        '
        Public Property TotaleAcconto() As Decimal
            Get
                ' TotaleAcconto is stored, not computed. The getter adds neither ImpAcconto nor
                ' any other field, so it returns what was loaded into the row or last assigned.
                TotaleAcconto = GetFieldDec(Me(dtIVA_019.TotaleAccontoColumn), dtIVA_019.TotaleAccontoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Assigning here does not update TotaleAccontoDaVers or any other total. Each
                ' column is set on its own.
                SetField(Me(dtIVA_019.TotaleAccontoColumn), Value, dtIVA_019.TotaleAccontoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotaleAcconto(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Follows the same pattern: the flag is forwarded unchanged, and the column is
                ' read afresh from the row on every call.
                TotaleAcconto = GetFieldDec(Me(dtIVA_019.TotaleAccontoColumn), dtIVA_019.TotaleAccontoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' gestione campo SpecialiCreditiUti di tipo decimal
        '
        Public Property SpecialiCreditiUti() As Decimal
            Get
                ' Reads the second of the two SpecialiCrediti columns, with the same False default
                ' as SpecialiCreditiRes.
                SpecialiCreditiUti = GetFieldDec(Me(dtIVA_019.SpecialiCreditiUtiColumn), dtIVA_019.SpecialiCreditiUtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtIVA_019.SpecialiCreditiUtiColumn), Value, dtIVA_019.SpecialiCreditiUtiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpecialiCreditiUti(ByVal bolNegative As Boolean) As Decimal
            Get
                SpecialiCreditiUti = GetFieldDec(Me(dtIVA_019.SpecialiCreditiUtiColumn), dtIVA_019.SpecialiCreditiUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' gestione campo TotaleAccontoDaVers di tipo decimal
        '
        Public Property TotaleAccontoDaVers() As Decimal
            Get
                ' Like TotaleAcconto, this is an independent stored column. This class does not
                ' derive it from TotaleAcconto or from the other amounts.
                TotaleAccontoDaVers = GetFieldDec(Me(dtIVA_019.TotaleAccontoDaVersColumn), dtIVA_019.TotaleAccontoDaVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtIVA_019.TotaleAccontoDaVersColumn), Value, dtIVA_019.TotaleAccontoDaVersColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotaleAccontoDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Passing the flag through keeps this overload in step with the plain getter for
                ' every input except True.
                TotaleAccontoDaVers = GetFieldDec(Me(dtIVA_019.TotaleAccontoDaVersColumn), dtIVA_019.TotaleAccontoDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' gestione campo X4ImpostaDiCui_Flag di tipo short
        '
        Public Property X4ImpostaDiCui_Flag() As Short
            Get
                ' A short flag column read through GetFieldShort, so there is no Boolean overload
                ' and no sign option.
                X4ImpostaDiCui_Flag = GetFieldShort(Me(dtIVA_019.X4ImpostaDiCui_FlagColumn), dtIVA_019.X4ImpostaDiCui_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIVA_019.X4ImpostaDiCui_FlagColumn), Value, dtIVA_019.X4ImpostaDiCui_FlagColumn.ColumnName)
            End Set
        End Property

        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' gestione campo MediaIndiciISA di tipo decimal
        '
        Public Property MediaIndiciISA() As Decimal
            Get
                ' Read as a Decimal like the amount fields, so fractional values are returned
                ' exactly as the helper converts them from the cell.
                MediaIndiciISA = GetFieldDec(Me(dtIVA_019.MediaIndiciISAColumn), dtIVA_019.MediaIndiciISAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtIVA_019.MediaIndiciISAColumn), Value, dtIVA_019.MediaIndiciISAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MediaIndiciISA(ByVal bolNegative As Boolean) As Decimal
            Get
                ' As with the amount columns, MediaIndiciISA(False) is the same call as
                ' MediaIndiciISA.
                MediaIndiciISA = GetFieldDec(Me(dtIVA_019.MediaIndiciISAColumn), dtIVA_019.MediaIndiciISAColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' gestione campo FlagCesBeniAmm di tipo short
        '
        Public Property FlagCesBeniAmm() As Short
            Get
                ' Another short flag with only the read/write form. Its type, not its meaning,
                ' decides which helper is used.
                FlagCesBeniAmm = GetFieldShort(Me(dtIVA_019.FlagCesBeniAmmColumn), dtIVA_019.FlagCesBeniAmmColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIVA_019.FlagCesBeniAmmColumn), Value, dtIVA_019.FlagCesBeniAmmColumn.ColumnName)
            End Set
        End Property

        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' gestione campo DatAccoglimentoDich di tipo string
        '
        Public Property DatAccoglimentoDich() As String
            Get
                ' GetFieldString takes no flag, and nothing here parses the text. Any date format
                ' in the stored string is neither checked nor converted by this property.
                DatAccoglimentoDich = GetFieldString(Me(dtIVA_019.DatAccoglimentoDichColumn), dtIVA_019.DatAccoglimentoDichColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The string is forwarded as given, so an empty string or Nothing reaches SetField
                ' unchanged.
                SetField(Me(dtIVA_019.DatAccoglimentoDichColumn), Value, dtIVA_019.DatAccoglimentoDichColumn.ColumnName)
            End Set
        End Property

        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' gestione campo DataVerDatInt_Flag di tipo short
        '
        Public Property DataVerDatInt_Flag() As Short
            Get
                ' DataVerDatInt_Flag and DataVerDat_Flag, just below, are two separate short
                ' columns that are read and written independently.
                DataVerDatInt_Flag = GetFieldShort(Me(dtIVA_019.DataVerDatInt_FlagColumn), dtIVA_019.DataVerDatInt_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIVA_019.DataVerDatInt_FlagColumn), Value, dtIVA_019.DataVerDatInt_FlagColumn.ColumnName)
            End Set
        End Property

        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' gestione campo DataVerDat_Flag di tipo short
        '
        Public Property DataVerDat_Flag() As Short
            Get
                DataVerDat_Flag = GetFieldShort(Me(dtIVA_019.DataVerDat_FlagColumn), dtIVA_019.DataVerDat_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Setting one of the two DataVerDat flags leaves the other untouched, because each
                ' setter addresses only its own column.
                SetField(Me(dtIVA_019.DataVerDat_FlagColumn), Value, dtIVA_019.DataVerDat_FlagColumn.ColumnName)
            End Set
        End Property

        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' gestione campo F24_Studi_Int di tipo long
        '
        Public Property F24_Studi_Int() As Long
            Get
                ' Each F24–F27 field maps to bridator own column. The c1, c2 and c3 variants of F25 are
                ' separate columns, not parts of one value.
                F24_Studi_Int = GetFieldlong(Me(dtIVA_019.F24_Studi_IntColumn), dtIVA_019.F24_Studi_IntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The property is typed Long, so an Integer argument widens implicitly and needs
                ' no cast.
                SetField(Me(dtIVA_019.F24_Studi_IntColumn), Value, dtIVA_019.F24_Studi_IntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F24_Studi_Int(ByVal bolNegative As Boolean) As Long
            Get
                ' For example, row.F24_Studi_Int(True) calls GetFieldlong with the F24_Studi_Int
                ' cell, its column name and True, while row.F24_Studi_Int makes the same call with
                ' False.
                F24_Studi_Int = GetFieldlong(Me(dtIVA_019.F24_Studi_IntColumn), dtIVA_019.F24_Studi_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' gestione campo F25_Studi_c1_Int di tipo long
        '
        Public Property F25_Studi_c1_Int() As Long
            Get
                ' First of the three F25 columns. Its getter has the same shape as F24's,
                ' differing only in the column object it reads.
                F25_Studi_c1_Int = GetFieldlong(Me(dtIVA_019.F25_Studi_c1_IntColumn), dtIVA_019.F25_Studi_c1_IntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.F25_Studi_c1_IntColumn), Value, dtIVA_019.F25_Studi_c1_IntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F25_Studi_c1_Int(ByVal bolNegative As Boolean) As Long
            Get
                F25_Studi_c1_Int = GetFieldlong(Me(dtIVA_019.F25_Studi_c1_IntColumn), dtIVA_019.F25_Studi_c1_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' gestione campo F25_Studi_c2_Int di tipo long
        '
        Public Property F25_Studi_c2_Int() As Long
            Get
                F25_Studi_c2_Int = GetFieldlong(Me(dtIVA_019.F25_Studi_c2_IntColumn), dtIVA_019.F25_Studi_c2_IntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing c2 leaves c1 and c3 unchanged, because SetField receives only this
                ' column's cell and name.
                SetField(Me(dtIVA_019.F25_Studi_c2_IntColumn), Value, dtIVA_019.F25_Studi_c2_IntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F25_Studi_c2_Int(ByVal bolNegative As Boolean) As Long
            Get
                F25_Studi_c2_Int = GetFieldlong(Me(dtIVA_019.F25_Studi_c2_IntColumn), dtIVA_019.F25_Studi_c2_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' gestione campo F25_Studi_c3_Int di tipo long
        '
        Public Property F25_Studi_c3_Int() As Long
            Get
                ' Third F25 column, read with the fixed False like the other plain long getters.
                F25_Studi_c3_Int = GetFieldlong(Me(dtIVA_019.F25_Studi_c3_IntColumn), dtIVA_019.F25_Studi_c3_IntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.F25_Studi_c3_IntColumn), Value, dtIVA_019.F25_Studi_c3_IntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F25_Studi_c3_Int(ByVal bolNegative As Boolean) As Long
            Get
                F25_Studi_c3_Int = GetFieldlong(Me(dtIVA_019.F25_Studi_c3_IntColumn), dtIVA_019.F25_Studi_c3_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' gestione campo F26_Studi_Int di tipo long
        '
        Public Property F26_Studi_Int() As Long
            Get
                ' Same long pattern, applied to the F26 column.
                F26_Studi_Int = GetFieldlong(Me(dtIVA_019.F26_Studi_IntColumn), dtIVA_019.F26_Studi_IntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.F26_Studi_IntColumn), Value, dtIVA_019.F26_Studi_IntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F26_Studi_Int(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read for F26 forwards bolNegative exactly as the F24 and F25
                ' overloads do.
                F26_Studi_Int = GetFieldlong(Me(dtIVA_019.F26_Studi_IntColumn), dtIVA_019.F26_Studi_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' gestione campo F27_Studi_Int di tipo long
        '
        Public Property F27_Studi_Int() As Long
            Get
                ' F27 has only the read/write form. Unlike F24 to F26, no Boolean overload exists,
                ' so F27_Studi_Int(True) does not compile.
                F27_Studi_Int = GetFieldlong(Me(dtIVA_019.F27_Studi_IntColumn), dtIVA_019.F27_Studi_IntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This setter, like every other one in the class, passes arguments in the order
                ' current cell, new value, column name.
                SetField(Me(dtIVA_019.F27_Studi_IntColumn), Value, dtIVA_019.F27_Studi_IntColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
