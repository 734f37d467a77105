' Gives one table of the dsTraIva_Dichiarazione data set and its rows typed members, so callers
' reach columns and values without looking them up by name. The table class hands out its
' DataColumn objects through read-only properties. It also counts, indexes, creates, adds and
' removes rows, and finds a row by the three-part key ChiavePadre, ChiaveCustom, Sys_NumArc.
' DataTable builds every row through NewRowFromBuilder, so each row is an _IVA_019Row. Each row
' keeps its table at construction and reads and writes its values through that table's column
' properties. A copy made with Clone has its column fields rebound before use.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

    '''<summary>Represents the strongly named DataTable class.</summary>
    Partial Public Class _IVA_019DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each Column property returns bridator dc field as it stands, with no lookup by name. The
        ''' row properties index values through these objects, so the fields must point at
        ''' columns of this same table.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' Rows are indexed with this object, as row(table.DatVarColumn). A DataColumn taken from
        ''' another table instance, including a copy made by Clone, does not belong to this table's
        ''' rows, and the DataRow indexer throws ArgumentException for it.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                ' This is the first part of the key that FindByKey hands to Rows.Find. That array
                ' lists ChiavePadre, ChiaveCustom and Sys_NumArc in this order, and the table's
                ' primary key columns have to be in the same order for the lookup to match.
                Return Me.dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                ' This is the second key part. While constraints are enforced, two rows of the
                ' table cannot share the same ChiavePadre, ChiaveCustom and Sys_NumArc, so
                ' FindByKey can return at most one row.
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ForzaDatiColumn() As DataColumn
            Get
                Return Me.dcForzaDati
            End Get
        End Property

        Public ReadOnly Property CalcLColumn() As DataColumn
            Get
                ' A getter does no calculation: it returns the CalcL column object only. Whatever
                ' the column holds is written by the code that fills the row, and the same holds
                ' for the CalcL10, CalcL11, CalcL12, CalcL36 and CalcX3 columns further down.
                Return Me.dcCalcL
            End Get
        End Property

        Public ReadOnly Property L1Column() As DataColumn
            Get
                ' Values are stored as row(table.L1Column) = value. The column's DataType decides
                ' what the row accepts, and a value that cannot be converted to it raises
                ' ArgumentException at the assignment, before anything is stored.
                Return Me.dcL1
            End Get
        End Property

        Public ReadOnly Property L2Column() As DataColumn
            Get
                Return Me.dcL2
            End Get
        End Property

        Public ReadOnly Property L3Column() As DataColumn
            Get
                Return Me.dcL3
            End Get
        End Property

        Public ReadOnly Property L4Column() As DataColumn
            Get
                Return Me.dcL4
            End Get
        End Property

        Public ReadOnly Property L8Column() As DataColumn
            Get
                Return Me.dcL8
            End Get
        End Property

        ''' <summary>
        ''' L8, L8_DiCuiCred, L8_DaIvaAnnoPrec and L8_DaSocIvaGruppo further down are separate
        ''' columns. Their getters relate nothing to each other, so code that changes one of them is
        ''' the code that must keep the others consistent.
        ''' </summary>
        Public ReadOnly Property L8_DiCuiCredColumn() As DataColumn
            Get
                Return Me.dcL8_DiCuiCred
            End Get
        End Property

        Public ReadOnly Property L8_DaIvaAnnoPrecColumn() As DataColumn
            Get
                Return Me.dcL8_DaIvaAnnoPrec
            End Get
        End Property

        Public ReadOnly Property L9daVHColumn() As DataColumn
            Get
                Return Me.dcL9daVH
            End Get
        End Property

        Public ReadOnly Property L9AltroColumn() As DataColumn
            Get
                Return Me.dcL9Altro
            End Get
        End Property

        ''' <summary>
        ''' Whether a row holds a value here is tested with row.IsNull(table.L9Column), which takes
        ''' the same column object. L9daVH and L9Altro just above are distinct columns, not parts
        ''' computed into this one.
        ''' </summary>
        Public ReadOnly Property L9Column() As DataColumn
            Get
                Return Me.dcL9
            End Get
        End Property

        Public ReadOnly Property CalcL10Column() As DataColumn
            Get
                Return Me.dcCalcL10
            End Get
        End Property

        Public ReadOnly Property L10Column() As DataColumn
            Get
                Return Me.dcL10
            End Get
        End Property

        Public ReadOnly Property CalcL11Column() As DataColumn
            Get
                Return Me.dcCalcL11
            End Get
        End Property

        Public ReadOnly Property L11c1Column() As DataColumn
            Get
                ' L11c1 and L11c2 are two independent columns. Reading one through its column
                ' object never touches the other.
                Return Me.dcL11c1
            End Get
        End Property

        Public ReadOnly Property L11c2Column() As DataColumn
            Get
                Return Me.dcL11c2
            End Get
        End Property

        ''' <summary>
        ''' The same column object serves every row of this table. A caller summing L20 over all
        ''' rows with For Each can fetch L20Column once before the loop and index each row with it.
        ''' </summary>
        Public ReadOnly Property L20Column() As DataColumn
            Get
                Return Me.dcL20
            End Get
        End Property

        Public ReadOnly Property L21Column() As DataColumn
            Get
                Return Me.dcL21
            End Get
        End Property

        Public ReadOnly Property L22Column() As DataColumn
            Get
                Return Me.dcL22
            End Get
        End Property

        Public ReadOnly Property L23Column() As DataColumn
            Get
                Return Me.dcL23
            End Get
        End Property

        Public ReadOnly Property L24Column() As DataColumn
            Get
                Return Me.dcL24
            End Get
        End Property

        Public ReadOnly Property L25Column() As DataColumn
            Get
                Return Me.dcL25
            End Get
        End Property

        Public ReadOnly Property L26Column() As DataColumn
            Get
                Return Me.dcL26
            End Get
        End Property

        Public ReadOnly Property L27Column() As DataColumn
            Get
                Return Me.dcL27
            End Get
        End Property

        Public ReadOnly Property L28Column() As DataColumn
            Get
                Return Me.dcL28
            End Get
        End Property

        Public ReadOnly Property L29Column() As DataColumn
            Get
                Return Me.dcL29
            End Get
        End Property

        Public ReadOnly Property L30IvaPerDaContColumn() As DataColumn
            Get
                Return Me.dcL30IvaPerDaCont
            End Get
        End Property

        ''' <summary>
        ''' FlagL30Dovuta and L30Dovuta are two columns. The flag's getter does not gate the
        ''' value's, so any rule tying the flag to the amount is kept by the code that writes rows.
        ''' </summary>
        Public ReadOnly Property FlagL30DovutaColumn() As DataColumn
            Get
                Return Me.dcFlagL30Dovuta
            End Get
        End Property

        Public ReadOnly Property L30DovutaColumn() As DataColumn
            Get
                Return Me.dcL30Dovuta
            End Get
        End Property

        Public ReadOnly Property L30VersataColumn() As DataColumn
            Get
                Return Me.dcL30Versata
            End Get
        End Property

        Public ReadOnly Property L30RicComunicaColumn() As DataColumn
            Get
                Return Me.dcL30RicComunica
            End Get
        End Property

        ''' <summary>
        ''' L30 stands beside L30IvaPerDaCont, L30Dovuta, L30Versata, L30RicComunica and, further
        ''' down, L30IvaPerCartPag as a column of its own. Each getter returns a different field.
        ''' </summary>
        Public ReadOnly Property L30Column() As DataColumn
            Get
                Return Me.dcL30
            End Get
        End Property

        Public ReadOnly Property L31Column() As DataColumn
            Get
                Return Me.dcL31
            End Get
        End Property

        Public ReadOnly Property TotDebColumn() As DataColumn
            Get
                ' TotDeb, TotCre and TotIvaCre are reached like any other column. The getter
                ' returns the column, and reading a row's total is a separate
                ' row(table.TotDebColumn) access.
                Return Me.dcTotDeb
            End Get
        End Property

        Public ReadOnly Property TotCreColumn() As DataColumn
            Get
                Return Me.dcTotCre
            End Get
        End Property

        Public ReadOnly Property TotIvaCreColumn() As DataColumn
            Get
                Return Me.dcTotIvaCre
            End Get
        End Property

        Public ReadOnly Property L32Column() As DataColumn
            Get
                Return Me.dcL32
            End Get
        End Property

        Public ReadOnly Property L33Column() As DataColumn
            Get
                Return Me.dcL33
            End Get
        End Property

        Public ReadOnly Property L34Column() As DataColumn
            Get
                Return Me.dcL34
            End Get
        End Property

        Public ReadOnly Property L35Column() As DataColumn
            Get
                Return Me.dcL35
            End Get
        End Property

        Public ReadOnly Property L36Column() As DataColumn
            Get
                Return Me.dcL36
            End Get
        End Property

        Public ReadOnly Property CalcL36Column() As DataColumn
            Get
                Return Me.dcCalcL36
            End Get
        End Property

        Public ReadOnly Property L37Column() As DataColumn
            Get
                Return Me.dcL37
            End Get
        End Property

        Public ReadOnly Property L38Column() As DataColumn
            Get
                Return Me.dcL38
            End Get
        End Property

        Public ReadOnly Property L39Column() As DataColumn
            Get
                Return Me.dcL39
            End Get
        End Property

        Public ReadOnly Property L40Column() As DataColumn
            Get
                Return Me.dcL40
            End Get
        End Property

        Public ReadOnly Property L41c1Column() As DataColumn
            Get
                Return Me.dcL41c1
            End Get
        End Property

        Public ReadOnly Property L41c2Column() As DataColumn
            Get
                Return Me.dcL41c2
            End Get
        End Property

        ''' <summary>
        ''' X1Iva, X1Iva_Orig and X1Iva_Int are three separate columns, as are X2 and X2_Orig.
        ''' Carrying a value from one to another is an explicit assignment between rows indexed with
        ''' these column objects.
        ''' </summary>
        Public ReadOnly Property X1IvaColumn() As DataColumn
            Get
                Return Me.dcX1Iva
            End Get
        End Property

        Public ReadOnly Property X2DiCuiColumn() As DataColumn
            Get
                Return Me.dcX2DiCui
            End Get
        End Property

        Public ReadOnly Property X2Column() As DataColumn
            Get
                Return Me.dcX2
            End Get
        End Property

        Public ReadOnly Property CalcX3Column() As DataColumn
            Get
                Return Me.dcCalcX3
            End Get
        End Property

        Public ReadOnly Property X3ImpVersColumn() As DataColumn
            Get
                Return Me.dcX3ImpVers
            End Get
        End Property

        Public ReadOnly Property X3EccVersColumn() As DataColumn
            Get
                Return Me.dcX3EccVers
            End Get
        End Property

        Public ReadOnly Property X4Column() As DataColumn
            Get
                Return Me.dcX4
            End Get
        End Property

        Public ReadOnly Property X4DiCuiColumn() As DataColumn
            Get
                Return Me.dcX4DiCui
            End Get
        End Property

        Public ReadOnly Property X4CausaleColumn() As DataColumn
            Get
                Return Me.dcX4Causale
            End Get
        End Property

        Public ReadOnly Property X4ContrAmmColumn() As DataColumn
            Get
                Return Me.dcX4ContrAmm
            End Get
        End Property

        Public ReadOnly Property X4ImpostaOpDicuiColumn() As DataColumn
            Get
                Return Me.dcX4ImpostaOpDicui
            End Get
        End Property

        Public ReadOnly Property X4ImpArt17ter_daContColumn() As DataColumn
            Get
                Return Me.dcX4ImpArt17ter_daCont
            End Get
        End Property

        Public ReadOnly Property X4EsoneroGaraColumn() As DataColumn
            Get
                Return Me.dcX4EsoneroGara
            End Get
        End Property

        Public ReadOnly Property X4AttSocColumn() As DataColumn
            Get
                Return Me.dcX4AttSoc
            End Get
        End Property

        Public ReadOnly Property X4InterpelloColumn() As DataColumn
            Get
                Return Me.dcX4Interpello
            End Get
        End Property

        ''' <summary>
        ''' Every X4-prefixed getter returns its own field, so setting X4Firma on a row leaves X4,
        ''' X4DiCui and the other X4 columns as they were.
        ''' </summary>
        Public ReadOnly Property X4FirmaColumn() As DataColumn
            Get
                Return Me.dcX4Firma
            End Get
        End Property

        Public ReadOnly Property X4aColumn() As DataColumn
            Get
                Return Me.dcX4a
            End Get
        End Property

        Public ReadOnly Property X4bColumn() As DataColumn
            Get
                Return Me.dcX4b
            End Get
        End Property

        Public ReadOnly Property X4cColumn() As DataColumn
            Get
                Return Me.dcX4c
            End Get
        End Property

        Public ReadOnly Property X5Column() As DataColumn
            Get
                Return Me.dcX5
            End Get
        End Property

        Public ReadOnly Property CreF24Column() As DataColumn
            Get
                Return Me.dcCreF24
            End Get
        End Property

        Public ReadOnly Property NoCreIvaColumn() As DataColumn
            Get
                Return Me.dcNoCreIva
            End Get
        End Property

        Public ReadOnly Property FlagCreVYColumn() As DataColumn
            Get
                Return Me.dcFlagCreVY
            End Get
        End Property

        Public ReadOnly Property CreVYColumn() As DataColumn
            Get
                Return Me.dcCreVY
            End Get
        End Property

        Public ReadOnly Property X6CodFisColumn() As DataColumn
            Get
                Return Me.dcX6CodFis
            End Get
        End Property

        Public ReadOnly Property X6Column() As DataColumn
            Get
                Return Me.dcX6
            End Get
        End Property

        Public ReadOnly Property X7Column() As DataColumn
            Get
                Return Me.dcX7
            End Get
        End Property

        Public ReadOnly Property X8Column() As DataColumn
            Get
                Return Me.dcX8
            End Get
        End Property

        Public ReadOnly Property IndAffEcoAnnoPrecColumn() As DataColumn
            Get
                Return Me.dcIndAffEcoAnnoPrec
            End Get
        End Property

        Public ReadOnly Property VersamentoColumn() As DataColumn
            Get
                Return Me.dcVersamento
            End Get
        End Property

        Public ReadOnly Property ModVersamentoColumn() As DataColumn
            Get
                Return Me.dcModVersamento
            End Get
        End Property

        ''' <summary>
        ''' DataVerDatInt and DataVerDatInt_Flag further down are separate columns, as are
        ''' DataVerDat and DataVerDat_Flag. Nothing here ties a flag to its value.
        ''' </summary>
        Public ReadOnly Property DataVerDatIntColumn() As DataColumn
            Get
                Return Me.dcDataVerDatInt
            End Get
        End Property

        Public ReadOnly Property DataPresDichIntColumn() As DataColumn
            Get
                Return Me.dcDataPresDichInt
            End Get
        End Property

        Public ReadOnly Property DataVerDatColumn() As DataColumn
            Get
                Return Me.dcDataVerDat
            End Get
        End Property

        Public ReadOnly Property DatPresentaColumn() As DataColumn
            Get
                Return Me.dcDatPresenta
            End Get
        End Property

        ''' <summary>
        ''' The _Studi_Int and _Int columns are ordinary columns of this table, read and written
        ''' through the row indexer with these objects like all the rest.
        ''' </summary>
        Public ReadOnly Property F31_Studi_IntColumn() As DataColumn
            Get
                Return Me.dcF31_Studi_Int
            End Get
        End Property

        Public ReadOnly Property F32_Studi_IntColumn() As DataColumn
            Get
                Return Me.dcF32_Studi_Int
            End Get
        End Property

        Public ReadOnly Property F33_Studi_IntColumn() As DataColumn
            Get
                Return Me.dcF33_Studi_Int
            End Get
        End Property

        Public ReadOnly Property F35A_Studi_IntColumn() As DataColumn
            Get
                Return Me.dcF35A_Studi_Int
            End Get
        End Property

        Public ReadOnly Property F35B_Studi_IntColumn() As DataColumn
            Get
                Return Me.dcF35B_Studi_Int
            End Get
        End Property

        Public ReadOnly Property E24c1_IntColumn() As DataColumn
            Get
                Return Me.dcE24c1_Int
            End Get
        End Property

        Public ReadOnly Property E26_IntColumn() As DataColumn
            Get
                Return Me.dcE26_Int
            End Get
        End Property

        Public ReadOnly Property E30_IntColumn() As DataColumn
            Get
                Return Me.dcE30_Int
            End Get
        End Property

        Public ReadOnly Property E31_IntColumn() As DataColumn
            Get
                Return Me.dcE31_Int
            End Get
        End Property

        Public ReadOnly Property E34_IntColumn() As DataColumn
            Get
                Return Me.dcE34_Int
            End Get
        End Property

        Public ReadOnly Property E35_IntColumn() As DataColumn
            Get
                Return Me.dcE35_Int
            End Get
        End Property

        Public ReadOnly Property E38_IntColumn() As DataColumn
            Get
                Return Me.dcE38_Int
            End Get
        End Property

        Public ReadOnly Property E38_1_IntColumn() As DataColumn
            Get
                Return Me.dcE38_1_Int
            End Get
        End Property

        Public ReadOnly Property E40_IntColumn() As DataColumn
            Get
                Return Me.dcE40_Int
            End Get
        End Property

        Public ReadOnly Property F25_IntColumn() As DataColumn
            Get
                Return Me.dcF25_Int
            End Get
        End Property

        Public ReadOnly Property F27c1_IntColumn() As DataColumn
            Get
                Return Me.dcF27c1_Int
            End Get
        End Property

        Public ReadOnly Property F55_IntColumn() As DataColumn
            Get
                Return Me.dcF55_Int
            End Get
        End Property

        Public ReadOnly Property F_TotImp_IntColumn() As DataColumn
            Get
                Return Me.dcF_TotImp_Int
            End Get
        End Property

        Public ReadOnly Property L1_IntColumn() As DataColumn
            Get
                Return Me.dcL1_Int
            End Get
        End Property

        Public ReadOnly Property L2_IntColumn() As DataColumn
            Get
                Return Me.dcL2_Int
            End Get
        End Property

        Public ReadOnly Property L3_IntColumn() As DataColumn
            Get
                Return Me.dcL3_Int
            End Get
        End Property

        Public ReadOnly Property L4_IntColumn() As DataColumn
            Get
                Return Me.dcL4_Int
            End Get
        End Property

        Public ReadOnly Property L3DebDaIntColumn() As DataColumn
            Get
                Return Me.dcL3DebDaInt
            End Get
        End Property

        Public ReadOnly Property L4CreDaIntColumn() As DataColumn
            Get
                Return Me.dcL4CreDaInt
            End Get
        End Property

        Public ReadOnly Property G1_10_IntColumn() As DataColumn
            Get
                Return Me.dcG1_10_Int
            End Get
        End Property

        ''' <summary>
        ''' DicOrig is one column of this row. The getter reads no other row and follows no
        ''' relation.
        ''' </summary>
        Public ReadOnly Property DicOrigColumn() As DataColumn
            Get
                Return Me.dcDicOrig
            End Get
        End Property

        Public ReadOnly Property X1Iva_OrigColumn() As DataColumn
            Get
                Return Me.dcX1Iva_Orig
            End Get
        End Property

        Public ReadOnly Property X2_OrigColumn() As DataColumn
            Get
                Return Me.dcX2_Orig
            End Get
        End Property

        Public ReadOnly Property Calc_SezIntColumn() As DataColumn
            Get
                Return Me.dcCalc_SezInt
            End Get
        End Property

        Public ReadOnly Property X1Iva_IntColumn() As DataColumn
            Get
                Return Me.dcX1Iva_Int
            End Get
        End Property

        Public ReadOnly Property DatPresenta_IntColumn() As DataColumn
            Get
                Return Me.dcDatPresenta_Int
            End Get
        End Property

        ''' <summary>
        ''' DataVer and NumVer are two columns with two getters. Updating one leaves the other
        ''' unchanged.
        ''' </summary>
        Public ReadOnly Property DataVerColumn() As DataColumn
            Get
                Return Me.dcDataVer
            End Get
        End Property

        Public ReadOnly Property NumVerColumn() As DataColumn
            Get
                Return Me.dcNumVer
            End Get
        End Property

        ''' <summary>
        ''' Riporto1, Riporto2 and Riporto3 are three independent columns spread through the table.
        ''' Each getter returns only its own field.
        ''' </summary>
        Public ReadOnly Property Riporto1Column() As DataColumn
            Get
                Return Me.dcRiporto1
            End Get
        End Property

        Public ReadOnly Property TotAcqColumn() As DataColumn
            Get
                Return Me.dcTotAcq
            End Get
        End Property

        Public ReadOnly Property TotAcqImpColumn() As DataColumn
            Get
                Return Me.dcTotAcqImp
            End Get
        End Property

        Public ReadOnly Property FlagAcqBeniAmmColumn() As DataColumn
            Get
                Return Me.dcFlagAcqBeniAmm
            End Get
        End Property

        Public ReadOnly Property AcqBeniAmmColumn() As DataColumn
            Get
                Return Me.dcAcqBeniAmm
            End Get
        End Property

        Public ReadOnly Property AcqBeniAmmImpColumn() As DataColumn
            Get
                Return Me.dcAcqBeniAmmImp
            End Get
        End Property

        Public ReadOnly Property TotAcqNettiColumn() As DataColumn
            Get
                Return Me.dcTotAcqNetti
            End Get
        End Property

        Public ReadOnly Property TotAcqNettiImpColumn() As DataColumn
            Get
                Return Me.dcTotAcqNettiImp
            End Get
        End Property

        Public ReadOnly Property TotOpAttiveColumn() As DataColumn
            Get
                Return Me.dcTotOpAttive
            End Get
        End Property

        Public ReadOnly Property TotOpAttiveImpColumn() As DataColumn
            Get
                Return Me.dcTotOpAttiveImp
            End Get
        End Property

        Public ReadOnly Property CesBeniAmmColumn() As DataColumn
            Get
                Return Me.dcCesBeniAmm
            End Get
        End Property

        Public ReadOnly Property CesBeniAmmImpColumn() As DataColumn
            Get
                Return Me.dcCesBeniAmmImp
            End Get
        End Property

        Public ReadOnly Property OpEffNormaArt17Column() As DataColumn
            Get
                Return Me.dcOpEffNormaArt17
            End Get
        End Property

        Public ReadOnly Property TotOpAttNetteColumn() As DataColumn
            Get
                Return Me.dcTotOpAttNette
            End Get
        End Property

        Public ReadOnly Property TotOpAttNetteImpColumn() As DataColumn
            Get
                Return Me.dcTotOpAttNetteImp
            End Get
        End Property

        Public ReadOnly Property AliMediaAcqColumn() As DataColumn
            Get
                Return Me.dcAliMediaAcq
            End Get
        End Property

        Public ReadOnly Property AliMediaOpEffColumn() As DataColumn
            Get
                Return Me.dcAliMediaOpEff
            End Get
        End Property

        Public ReadOnly Property AliMediaMaggColumn() As DataColumn
            Get
                Return Me.dcAliMediaMagg
            End Get
        End Property

        Public ReadOnly Property Riporto2Column() As DataColumn
            Get
                Return Me.dcRiporto2
            End Get
        End Property

        Public ReadOnly Property AmmOpNoImponColumn() As DataColumn
            Get
                Return Me.dcAmmOpNoImpon
            End Get
        End Property

        Public ReadOnly Property AmmOpEffColumn() As DataColumn
            Get
                Return Me.dcAmmOpEff
            End Get
        End Property

        ''' <summary>
        ''' The getter carries no information about scale. Whether a stored value means a fraction
        ''' or a whole percentage is decided by the code that writes it.
        ''' </summary>
        Public ReadOnly Property PercentualeColumn() As DataColumn
            Get
                Return Me.dcPercentuale
            End Get
        End Property

        Public ReadOnly Property ImpBeniAmmAnnuaColumn() As DataColumn
            Get
                Return Me.dcImpBeniAmmAnnua
            End Get
        End Property

        Public ReadOnly Property ImpBeniAmmPrecColumn() As DataColumn
            Get
                Return Me.dcImpBeniAmmPrec
            End Get
        End Property

        Public ReadOnly Property ImpBeniStudiColumn() As DataColumn
            Get
                Return Me.dcImpBeniStudi
            End Get
        End Property

        Public ReadOnly Property OpNoSoggEsteroColumn() As DataColumn
            Get
                Return Me.dcOpNoSoggEstero
            End Get
        End Property

        Public ReadOnly Property Riporto3Column() As DataColumn
            Get
                Return Me.dcRiporto3
            End Get
        End Property

        Public ReadOnly Property IvaOpNoImpColumn() As DataColumn
            Get
                Return Me.dcIvaOpNoImp
            End Get
        End Property

        Public ReadOnly Property IvaOpNoImpPrecColumn() As DataColumn
            Get
                Return Me.dcIvaOpNoImpPrec
            End Get
        End Property

        Public ReadOnly Property R3Column() As DataColumn
            Get
                Return Me.dcR3
            End Get
        End Property

        Public ReadOnly Property R4Column() As DataColumn
            Get
                Return Me.dcR4
            End Get
        End Property

        Public ReadOnly Property EccDetrAnnuaColumn() As DataColumn
            Get
                Return Me.dcEccDetrAnnua
            End Get
        End Property

        Public ReadOnly Property R5_c1Column() As DataColumn
            Get
                Return Me.dcR5_c1
            End Get
        End Property

        Public ReadOnly Property R5_c2Column() As DataColumn
            Get
                Return Me.dcR5_c2
            End Get
        End Property

        Public ReadOnly Property R5_c3Column() As DataColumn
            Get
                Return Me.dcR5_c3
            End Get
        End Property

        Public ReadOnly Property NoCreIvaContF24Column() As DataColumn
            Get
                Return Me.dcNoCreIvaContF24
            End Get
        End Property

        Public ReadOnly Property CalcL12Column() As DataColumn
            Get
                Return Me.dcCalcL12
            End Get
        End Property

        Public ReadOnly Property L12c1Column() As DataColumn
            Get
                Return Me.dcL12c1
            End Get
        End Property

        Public ReadOnly Property L12c2Column() As DataColumn
            Get
                Return Me.dcL12c2
            End Get
        End Property

        Public ReadOnly Property L8_DaSocIvaGruppoColumn() As DataColumn
            Get
                Return Me.dcL8_DaSocIvaGruppo
            End Get
        End Property

        Public ReadOnly Property L30IvaPerCartPagColumn() As DataColumn
            Get
                Return Me.dcL30IvaPerCartPag
            End Get
        End Property

        Public ReadOnly Property VariazioneVersColumn() As DataColumn
            Get
                Return Me.dcVariazioneVers
            End Get
        End Property

        Public ReadOnly Property DatCessazioneColumn() As DataColumn
            Get
                Return Me.dcDatCessazione
            End Get
        End Property

        Public ReadOnly Property ContrPeriodiDivColumn() As DataColumn
            Get
                Return Me.dcContrPeriodiDiv
            End Get
        End Property

        Public ReadOnly Property IvaGruppoColumn() As DataColumn
            Get
                Return Me.dcIvaGruppo
            End Get
        End Property

        ''' <summary>
        ''' CreditoDicembre and the DebitoOttobre, DebitoNovembre and DebitoDicembre columns below
        ''' are separate. TotaleMensili is also a stored column, not filled by these getters.
        ''' </summary>
        Public ReadOnly Property CreditoDicembreColumn() As DataColumn
            Get
                Return Me.dcCreditoDicembre
            End Get
        End Property

        Public ReadOnly Property DebitoOttobreColumn() As DataColumn
            Get
                Return Me.dcDebitoOttobre
            End Get
        End Property

        Public ReadOnly Property DebitoNovembreColumn() As DataColumn
            Get
                Return Me.dcDebitoNovembre
            End Get
        End Property

        Public ReadOnly Property DebitoDicembreColumn() As DataColumn
            Get
                Return Me.dcDebitoDicembre
            End Get
        End Property

        Public ReadOnly Property TotaleMensiliColumn() As DataColumn
            Get
                Return Me.dcTotaleMensili
            End Get
        End Property

        Public ReadOnly Property IvaDebitoColumn() As DataColumn
            Get
                Return Me.dcIvaDebito
            End Get
        End Property

        Public ReadOnly Property AccontoIvaDovutoColumn() As DataColumn
            Get
                Return Me.dcAccontoIvaDovuto
            End Get
        End Property

        Public ReadOnly Property LiqPeriodicheColumn() As DataColumn
            Get
                Return Me.dcLiqPeriodiche
            End Get
        End Property

        Public ReadOnly Property ImpAcconto_FlagColumn() As DataColumn
            Get
                Return Me.dcImpAcconto_Flag
            End Get
        End Property

        ''' <summary>
        ''' ImpAcconto_Flag and ImpAcconto are two columns. The flag is not consulted when the
        ''' amount's column is fetched.
        ''' </summary>
        Public ReadOnly Property ImpAccontoColumn() As DataColumn
            Get
                Return Me.dcImpAcconto
            End Get
        End Property

        Public ReadOnly Property SpecialiCreditiResColumn() As DataColumn
            Get
                Return Me.dcSpecialiCreditiRes
            End Get
        End Property

        Public ReadOnly Property TotaleAccontoColumn() As DataColumn
            Get
                Return Me.dcTotaleAcconto
            End Get
        End Property

        Public ReadOnly Property SpecialiCreditiUtiColumn() As DataColumn
            Get
                Return Me.dcSpecialiCreditiUti
            End Get
        End Property

        Public ReadOnly Property TotaleAccontoDaVersColumn() As DataColumn
            Get
                Return Me.dcTotaleAccontoDaVers
            End Get
        End Property

        Public ReadOnly Property X4ImpostaDiCui_FlagColumn() As DataColumn
            Get
                Return Me.dcX4ImpostaDiCui_Flag
            End Get
        End Property

        Public ReadOnly Property MediaIndiciISAColumn() As DataColumn
            Get
                Return Me.dcMediaIndiciISA
            End Get
        End Property

        Public ReadOnly Property FlagCesBeniAmmColumn() As DataColumn
            Get
                Return Me.dcFlagCesBeniAmm
            End Get
        End Property

        Public ReadOnly Property DatAccoglimentoDichColumn() As DataColumn
            Get
                Return Me.dcDatAccoglimentoDich
            End Get
        End Property

        Public ReadOnly Property DataVerDatInt_FlagColumn() As DataColumn
            Get
                Return Me.dcDataVerDatInt_Flag
            End Get
        End Property

        Public ReadOnly Property DataVerDat_FlagColumn() As DataColumn
            Get
                Return Me.dcDataVerDat_Flag
            End Get
        End Property

        Public ReadOnly Property F24_Studi_IntColumn() As DataColumn
            Get
                Return Me.dcF24_Studi_Int
            End Get
        End Property

        Public ReadOnly Property F25_Studi_c1_IntColumn() As DataColumn
            Get
                Return Me.dcF25_Studi_c1_Int
            End Get
        End Property

        Public ReadOnly Property F25_Studi_c2_IntColumn() As DataColumn
            Get
                Return Me.dcF25_Studi_c2_Int
            End Get
        End Property

        Public ReadOnly Property F25_Studi_c3_IntColumn() As DataColumn
            Get
                Return Me.dcF25_Studi_c3_Int
            End Get
        End Property

        Public ReadOnly Property F26_Studi_IntColumn() As DataColumn
            Get
                Return Me.dcF26_Studi_Int
            End Get
        End Property

        Public ReadOnly Property F27_Studi_IntColumn() As DataColumn
            Get
                Return Me.dcF27_Studi_Int
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                ' Sys_NumArc is the third and last part of the key FindByKey searches by. The
                ' row class has no typed property for it, so bridator value is set and read through
                ' this column.
                Return Me.dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' Sys_Identity is not part of the key FindByKey uses. A row can be reached by it only by
        ''' scanning, for example with DataTable.Select or a For Each over the table.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumDic is also outside the FindByKey key. Rows.Find cannot look a row up by this
        ''' value alone.
        ''' </summary>
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Counts every row held in Rows, including rows marked Deleted that stay there until
        ''' AcceptChanges. A row made by New_IVA_019Row is not counted until Add_IVA_019Row attaches
        ''' it.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index runs from 0 to Count - 1, and outside that range the DataRowCollection throws
        ''' IndexOutOfRangeException. The cast cannot fail, because NewRowFromBuilder builds every
        ''' row as _IVA_019Row and Rows.Add only accepts rows created by this table. A row marked
        ''' Deleted is still returned, but reading its current values throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_019Row
            Get
                Return CType(Me.Rows(index), _IVA_019Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone copies the schema but no rows. It creates the new table from this
            ' table's runtime type, which is why the CType to _IVA_019DataTable succeeds.
            Dim cln As _IVA_019DataTable = CType(MyBase.Clone, _IVA_019DataTable)
            ' The copy owns new DataColumn objects. InitVars rebinds its column fields to them, so
            ' the rule in the summary above holds for the copy's rows too.
            cln.InitVars()
            Return cln
        End Function

        Public Function New_IVA_019Row() As _IVA_019Row
            ' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row comes
            ' back detached and filled with column defaults. It is absent from Rows, Count and
            ' FindByKey until Add_IVA_019Row adds it.
            Return CType(Me.NewRow, _IVA_019Row)
        End Function

        Public Sub Remove_IVA_019Row(ByVal row As _IVA_019Row)
            ' Remove takes the row out of the collection outright instead of marking it Deleted,
            ' like Delete followed by AcceptChanges on that row. No deletion remains among the
            ' table's changes, and FindByKey no longer finds the row. Calling row.Delete() is the
            ' way to keep the deletion as a pending change.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_IVA_019Row(ByVal row As _IVA_019Row)
            ' Add attaches a row made by New_IVA_019Row. A row created by another table, or one
            ' already in Rows, raises ArgumentException. With the primary key that FindByKey
            ' relies on and constraints enforced, a row that repeats an existing key raises
            ' ConstraintException.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Lets For Each run over the table itself. Items come back typed Object, but each one
            ' is an _IVA_019Row, so a loop variable declared As _IVA_019Row works. Adding or
            ' removing rows inside the loop ends it with InvalidOperationException.
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this whenever it builds a row: from NewRow, and also while loading,
            ' importing or merging data. This is what guarantees that every row of this table is
            ' an _IVA_019Row.
            Return New _IVA_019Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' DataTable uses this type when it creates arrays of rows. Arrays it returns, such as
            ' the result of Select, can therefore be cast to _IVA_019Row().
            Return GetType(_IVA_019Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_019Row
            ' Rows.Find searches the primary key index, so the table needs a primary key of
            ' exactly these three columns in this order. With none set, Find throws
            ' MissingPrimaryKeyException, and with a different column count it throws
            ' ArgumentException. No match gives Nothing, which CType passes through. Example:
            ' given one row keyed "P1", "C1", "1", FindByKey("P1", "C1", "1") returns it, while
            ' FindByKey("P1", "C2", "1") returns Nothing because the second part differs.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_019Row)
        End Function

    End Class

    '''<summary>Represents strongly named DataRow class.</summary>
    <Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _IVA_019Row
        Inherits DataRowBase

        ''' <summary>
        ''' Friend, so only code in this assembly can call it. Rows come from NewRowFromBuilder,
        ''' which hands over the builder that DataTable supplies.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor links the row to the builder's table. Me.Table, read on the
            ' next line, is only set once this call has run.
            MyBase.New(rb)
            ' Caches the owning table so each property reaches the typed column properties without
            ' casting Table again. A row's table never changes, so the cache stays valid for the
            ' row's lifetime. Table is typed DataTable, so this line or the typed accesses through
            ' the field rely on Option Strict Off, and would otherwise need CType.
            Me.dtIVA_019 = Me.Table
        End Sub

        Public Property FLAG() As String
            Get
                ' The value is read through the DataColumn object, not by name. It is passed to
                ' GetFieldString together with the column's name, which is read from the column on
                ' each call, so a renamed column passes its new name.
                Return GetFieldString(Me(Me.dtIVA_019.FLAGColumn), Me.dtIVA_019.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Me(column) is passed as an argument, not assigned to, so the row changes only
                ' through what SetField does with it. Visual Basic copies a property argument back
                ' after the call only when the parameter is ByRef.
                SetField(Me(Me.dtIVA_019.FLAGColumn), Value, Me.dtIVA_019.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The property is typed String. Sorting or comparing the values it returns compares text
        ''' character by character.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_019.DatVarColumn), Me.dtIVA_019.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_019.DatVarColumn), Value, Me.dtIVA_019.DatVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as DatVar. The value goes through GetFieldString and SetField with this
        ''' column's object and name.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_019.OraVarColumn), Me.dtIVA_019.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_019.OraVarColumn), Value, Me.dtIVA_019.OraVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read and written through the FlagEdit column of the cached table, like the other typed
        ''' properties of this row.
        ''' </summary>
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_019.FlagEditColumn), Me.dtIVA_019.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_019.FlagEditColumn), Value, Me.dtIVA_019.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the first FindByKey key part. While constraints are enforced, setting a value
        ''' that gives this row the same ChiaveCustom and Sys_NumArc as another row raises
        ''' ConstraintException. On an attached row the change stays pending until AcceptChanges.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_019.ChiavePadreColumn), Me.dtIVA_019.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_019.ChiavePadreColumn), Value, Me.dtIVA_019.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the second key part. After a change the key index follows the current value, so
        ''' FindByKey finds the row under the new triple and no longer under the old one.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_019.ChiaveCustomColumn), Me.dtIVA_019.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_019.ChiaveCustomColumn), Value, Me.dtIVA_019.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
