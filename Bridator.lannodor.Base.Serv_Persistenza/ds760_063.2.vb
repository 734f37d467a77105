Option Strict Off
Option Explicit On


Partial Public Class ds760_063
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "TABELLA PER ELABORAZIONI"


    Partial Public Class _760_063DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region "CREAZIONE COLONNE"
        ''' <summary>
        ''' Each Column property below returns the stored DataColumn object itself, not a copy or a
        ''' name. It can be used as a row indexer or in constraints and relations of this same
        ''' table. On a table built by Clone, these objects are the clone's own only after InitVars
        ''' has run.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' The getter hands back the field exactly as it stands, with no check. If the
                ' field has not been assigned yet it returns Nothing, and using that as a row
                ' indexer, as in row(table.FLAGColumn), throws ArgumentNullException instead of a
                ' column error. The same holds for every getter in this region.
                Return dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' None of these properties has a setter, so no caller can point them at a different
        ''' column. The object they return is still the live DataColumn of the table. Setting its
        ''' AllowDBNull, DefaultValue, MaxLength or Caption changes the schema at once, for every
        ''' row and for every other caller.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        ''' <summary>
        ''' Indexing a row with the returned object, as in row(table.OraVarColumn), skips the name
        ''' lookup that a string index needs. It keeps working if the column's ColumnName is changed
        ''' later. Code that names the column in a string, such as a Select filter, a Compute
        ''' expression or a DataView Sort, has to be updated by hand after such a rename.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' VB compares identifiers without regard to case. FLAGColumn and FlagEditColumn are
        ''' distinct names. A new property spelled FlagColumn would be the same identifier as
        ''' FLAGColumn and would not compile, and so would a new field spelled dcFlag next to
        ''' dcFLAG.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' The parent key sits in the primary key together with the custom key and the archive
        ''' number. Changing it on a row already in Rows makes the key be checked again, as long as
        ''' the DataSet enforces constraints. Example: rows (P1, C1, 1) and (P2, C1, 1) exist;
        ''' setting the second row's parent key to P1 gives the triple (P1, C1, 1) twice, so the
        ''' assignment throws ConstraintException.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                ' First part of the three-part key used by FindByKey.
                Return dcChiavePadre
            End Get
        End Property
        ''' <summary>
        ''' String key parts are matched under the table's CaseSensitive setting, both by Find and
        ''' by the uniqueness check of the key. With CaseSensitive False, FindByKey("p1", "c1", "7")
        ''' returns a row stored as ("P1", "C1", "7"). Adding another row with ("p1", "c1", "7")
        ''' then counts as a duplicate and throws ConstraintException.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                ' VB names are not case-sensitive, so dcchiavecustom is the same field as one
                ' spelled dcChiaveCustom. The same holds for dcs84codfis_c9 and dcS164TotDedtrust
                ' further down. This column is the second part of the key used by FindByKey.
                Return dcchiavecustom
            End Get
        End Property
        ''' <summary>
        ''' A DataColumn belongs to one table. Indexing a row of any other table with the returned
        ''' object throws ArgumentException, and that includes a row of a table made by Clone. Code
        ''' that works on a clone must read the clone's own Calc_SColumn, not one taken from the
        ''' source table.
        ''' </summary>
        Public ReadOnly Property Calc_SColumn() As DataColumn
            Get
                Return dcCalc_S
            End Get
        End Property
        ''' <summary>
        ''' Reading a column where no value is stored gives DBNull.Value, not Nothing. Test it first
        ''' with row.IsNull(table.ForzaDatiColumn). Converting DBNull.Value to a number, a date or a
        ''' Boolean throws InvalidCastException, and a caller compiled with Option Strict Off only
        ''' finds this out at run time.
        ''' </summary>
        Public ReadOnly Property ForzaDatiColumn() As DataColumn
            Get
                Return dcForzaDati
            End Get
        End Property
        ''' <summary>
        ''' As far as these getters go, the S12 properties that follow share a prefix and nothing
        ''' more. Each returns a separate DataColumn with its own type and rules. Writing one of
        ''' them never changes another unless a column Expression ties them together.
        ''' </summary>
        Public ReadOnly Property S12BarAColumn() As DataColumn
            Get
                Return dcS12BarA
            End Get
        End Property
        ''' <summary>
        ''' In ColumnChanging and ColumnChanged handlers, e.Column is the same object these
        ''' properties return. A test such as e.Column Is table.S12BarBColumn therefore picks out
        ''' one column by reference, with no name comparison.
        ''' </summary>
        Public ReadOnly Property S12BarBColumn() As DataColumn
            Get
                Return dcS12BarB
            End Get
        End Property
        Public ReadOnly Property S12BarCColumn() As DataColumn
            Get
                Return dcS12BarC
            End Get
        End Property
        ''' <summary>
        ''' row(table.S12DocColumn, DataRowVersion.Original) reads the value as it stood at the last
        ''' AcceptChanges, and it is the way to read a row marked Deleted. A row added since then
        ''' has no Original version, so that read throws VersionNotFoundException. row.HasVersion
        ''' tells the two cases apart before the read.
        ''' </summary>
        Public ReadOnly Property S12DocColumn() As DataColumn
            Get
                Return dcS12Doc
            End Get
        End Property
        Public ReadOnly Property S12CompPosColumn() As DataColumn
            Get
                Return dcS12CompPos
            End Get
        End Property
        Public ReadOnly Property S12CompNegColumn() As DataColumn
            Get
                Return dcS12CompNeg
            End Get
        End Property
        'Rigo RC7
        Public ReadOnly Property NumModS13Column() As DataColumn
            Get
                ' Assigning a value the column cannot store throws ArgumentException at the
                ' assignment itself, before the row is added or sent anywhere; text that does not
                ' parse into a numeric column is one example. The row then keeps its previous
                ' value.
                Return dcNumModS13
            End Get
        End Property
        Public ReadOnly Property S13_TotRitColumn() As DataColumn
            Get
                Return dcS13_TotRit
            End Get
        End Property
        Public ReadOnly Property S13_TrustPNColumn() As DataColumn
            Get
                Return dcS13_TrustPN
            End Get
        End Property
        ''' <summary>
        ''' The _c1 to _c4 suffixes are part of the names only. A column's position comes from its
        ''' Ordinal, and ItemArray and Columns(i) follow that position, not the order of the
        ''' properties in this region. Code that indexes by number must not assume the two orders
        ''' match.
        ''' </summary>
        Public ReadOnly Property S14_c1NumColumn() As DataColumn
            Get
                Return dcS14_c1Num
            End Get
        End Property
        ''' <summary>
        ''' If the returned column has AllowDBNull set to False, assigning DBNull.Value to it on a
        ''' row already in Rows throws NoNullAllowedException, and the row keeps its old value.
        ''' </summary>
        Public ReadOnly Property S14_c2ImpColumn() As DataColumn
            Get
                Return dcS14_c2Imp
            End Get
        End Property
        ''' <summary>
        ''' DefaultValue on the returned column fills only rows created after it is set.
        ''' New_760_063Row copies it into each new row. Rows already in the table keep the values
        ''' they have.
        ''' </summary>
        Public ReadOnly Property S14_c3NumColumn() As DataColumn
            Get
                Return dcS14_c3Num
            End Get
        End Property
        Public ReadOnly Property S14_c4ImpColumn() As DataColumn
            Get
                Return dcS14_c4Imp
            End Get
        End Property
        Public ReadOnly Property S15_c1NumColumn() As DataColumn
            Get
                Return dcS15_c1Num
            End Get
        End Property
        ''' <summary>
        ''' Setting Unique to True on the returned column adds a UniqueConstraint for this column
        ''' alone. If two rows already share a value, the setter throws. Once the constraint is in
        ''' place, a later duplicate throws ConstraintException at the assignment or at
        ''' Add_760_063Row.
        ''' </summary>
        Public ReadOnly Property S15_c2ImpColumn() As DataColumn
            Get
                Return dcS15_c2Imp
            End Get
        End Property
        Public ReadOnly Property S15_c3NumColumn() As DataColumn
            Get
                Return dcS15_c3Num
            End Get
        End Property
        Public ReadOnly Property S15_c4ImpColumn() As DataColumn
            Get
                Return dcS15_c4Imp
            End Get
        End Property
        ''' <summary>
        ''' DataType can be changed through the returned object only while the column holds no data.
        ''' Once rows carry values, the setter throws ArgumentException, so a type change has to
        ''' happen before the table is filled.
        ''' </summary>
        Public ReadOnly Property S16ReddcomplColumn() As DataColumn
            Get
                Return dcS16Reddcompl
            End Get
        End Property
        Public ReadOnly Property S16ImpRidColumn() As DataColumn
            Get
                Return dcS16ImpRid
            End Get
        End Property
        Public ReadOnly Property S16AccRidColumn() As DataColumn
            Get
                Return dcS16AccRid
            End Get
        End Property
        ''' <summary>
        ''' If this column were removed from Columns, the getter would still return the removed
        ''' object, whose Table is Nothing. Every later row(table.S27Column) would then throw
        ''' ArgumentException.
        ''' </summary>
        Public ReadOnly Property S27Column() As DataColumn
            Get
                Return dcS27
            End Get
        End Property
        Public ReadOnly Property S28Column() As DataColumn
            Get
                Return dcS28
            End Get
        End Property
        Public ReadOnly Property S29Column() As DataColumn
            Get
                Return dcS29
            End Get
        End Property
        Public ReadOnly Property S30Column() As DataColumn
            Get
                Return dcS30
            End Get
        End Property
        ''' <summary>
        ''' While a row is inside BeginEdit, a plain read through any of these columns returns the
        ''' Proposed value, not the Current one. Outside an edit, the Current value is returned.
        ''' </summary>
        Public ReadOnly Property S31Column() As DataColumn
            Get
                Return dcS31
            End Get
        End Property
        Public ReadOnly Property S31TrustColumn() As DataColumn
            Get
                Return dcS31Trust
            End Get
        End Property
        Public ReadOnly Property S32Column() As DataColumn
            Get
                Return dcS32
            End Get
        End Property
        ''' <summary>
        ''' Clear removes every row, so Count drops to zero and FindByKey finds nothing. The column
        ''' objects returned here are untouched and stay valid for the rows added afterwards.
        ''' </summary>
        Public ReadOnly Property S33Column() As DataColumn
            Get
                Return dcS33
            End Get
        End Property
        Public ReadOnly Property S34Column() As DataColumn
            Get
                Return dcS34
            End Get
        End Property
        'Rigo RC13
        Public ReadOnly Property S35Column() As DataColumn
            Get
                ' Setting a value through any column on an Unchanged row in Rows turns its
                ' RowState to Modified. RejectChanges puts the Original values back, and
                ' AcceptChanges makes the new values the Original ones.
                Return dcS35
            End Get
        End Property
        Public ReadOnly Property S36Column() As DataColumn
            Get
                Return dcS36
            End Get
        End Property
        'Rigo RC14
        Public ReadOnly Property S37Column() As DataColumn
            Get
                ' BeginEdit on a row holds back constraint checks and the RowChanging and
                ' RowChanged events until EndEdit. Related columns such as these can then be set
                ' together and checked once. CancelEdit throws the proposed values away.
                Return dcS37
            End Get
        End Property
        Public ReadOnly Property S38Column() As DataColumn
            Get
                Return dcS38
            End Get
        End Property
        'Rigo RC15
        Public ReadOnly Property S40Column() As DataColumn
            Get
                Return dcS40
            End Get
        End Property
        Public ReadOnly Property S41Column() As DataColumn
            Get
                Return dcS41
            End Get
        End Property
        'Rigo RC16
        Public ReadOnly Property S42Column() As DataColumn
            Get
                Return dcS42
            End Get
        End Property
        Public ReadOnly Property S43Column() As DataColumn
            Get
                Return dcS43
            End Get
        End Property
        ''' <summary>
        ''' If the returned column has an Expression, its value is computed for each row from other
        ''' columns and the column is read-only. Assigning to it through a row then throws
        ''' ReadOnlyException.
        ''' </summary>
        Public ReadOnly Property DonazOspColumn() As DataColumn
            Get
                Return dcDonazOsp
            End Get
        End Property
        ''' <summary>
        ''' ReadOnly on a column blocks writes only once a row has been added. A detached row from
        ''' New_760_063Row can still be filled and then added with Add_760_063Row. After that,
        ''' assignments to the column throw ReadOnlyException.
        ''' </summary>
        Public ReadOnly Property NumModAbruzzoColumn() As DataColumn
            Get
                Return dcNumModAbruzzo
            End Get
        End Property
        Public ReadOnly Property S67DiCuiColumn() As DataColumn
            Get
                Return dcS67DiCui
            End Get
        End Property
        Public ReadOnly Property S67TotCreColumn() As DataColumn
            Get
                Return dcS67TotCre
            End Get
        End Property
        Public ReadOnly Property S67QuoAnnColumn() As DataColumn
            Get
                Return dcS67QuoAnn
            End Get
        End Property
        Public ReadOnly Property NumModEstremiColumn() As DataColumn
            Get
                Return dcNumModEstremi
            End Get
        End Property
        Public ReadOnly Property NumModRAIColumn() As DataColumn
            Get
                Return dcNumModRAI
            End Get
        End Property
        Public ReadOnly Property S83ConservazioneColumn() As DataColumn
            Get
                Return dcS83Conservazione
            End Get
        End Property
        ''' <summary>
        ''' A column's Ordinal is its index in Columns. It shifts when an earlier column is removed
        ''' or SetOrdinal is called, but the object returned here stays the same. This is why
        ''' indexing by these properties holds up better than indexing by number.
        ''' </summary>
        Public ReadOnly Property DedAceResPrecDichColumn() As DataColumn
            Get
                Return dcDedAceResPrecDich
            End Get
        End Property
        Public ReadOnly Property DedAceRicevutoColumn() As DataColumn
            Get
                Return dcDedAceRicevuto
            End Get
        End Property
        Public ReadOnly Property DedAceAttribuitoColumn() As DataColumn
            Get
                Return dcDedAceAttribuito
            End Get
        End Property
        Public ReadOnly Property DedAceCompensatoColumn() As DataColumn
            Get
                Return dcDedAceCompensato
            End Get
        End Property
        Public ReadOnly Property DedAceCedutoColumn() As DataColumn
            Get
                Return dcDedAceCeduto
            End Get
        End Property
        Public ReadOnly Property DedAceRimborsoColumn() As DataColumn
            Get
                Return dcDedAceRimborso
            End Get
        End Property
        Public ReadOnly Property DedAceImpBenColumn() As DataColumn
            Get
                Return dcDedAceImpBen
            End Get
        End Property
        Public ReadOnly Property DedAceResiduoColumn() As DataColumn
            Get
                Return dcDedAceResiduo
            End Get
        End Property
        Public ReadOnly Property DedAceRiversatoColumn() As DataColumn
            Get
                Return dcDedAceRiversato
            End Get
        End Property
        Public ReadOnly Property TotRendAttrColumn() As DataColumn
            Get
                Return dcTotRendAttr
            End Get
        End Property
        Public ReadOnly Property TotRendTotColumn() As DataColumn
            Get
                Return dcTotRendTot
            End Get
        End Property
        Public ReadOnly Property TotRecACEInnColumn() As DataColumn
            Get
                Return dcTotRecACEInn
            End Get
        End Property
        Public ReadOnly Property NumModACEColumn() As DataColumn
            Get
                Return dcNumModACE
            End Get
        End Property
        Public ReadOnly Property Tuir84Column() As DataColumn
            Get
                Return dcTuir84
            End Get
        End Property
        Public ReadOnly Property S84CodFisColumn() As DataColumn
            Get
                Return dcS84CodFis
            End Get
        End Property
        Public ReadOnly Property S84RendAttrColumn() As DataColumn
            Get
                Return dcS84RendAttr
            End Get
        End Property
        Public ReadOnly Property S84EccPreColumn() As DataColumn
            Get
                Return dcS84EccPre
            End Get
        End Property
        Public ReadOnly Property S84Column() As DataColumn
            Get
                Return dcS84
            End Get
        End Property
        Public ReadOnly Property S84DiCuiPNColumn() As DataColumn
            Get
                Return dcS84DiCuiPN
            End Get
        End Property
        Public ReadOnly Property S84RecACEInnColumn() As DataColumn
            Get
                Return dcS84RecACEInn
            End Get
        End Property
        Public ReadOnly Property S84CodFis_c9Column() As DataColumn
            Get
                Return dcs84codfis_c9
            End Get
        End Property
        Public ReadOnly Property Tuir85Column() As DataColumn
            Get
                Return dcTuir85
            End Get
        End Property
        Public ReadOnly Property S85MagIresAPColumn() As DataColumn
            Get
                Return dcS85MagIresAP
            End Get
        End Property
        Public ReadOnly Property S85MagIresIAColumn() As DataColumn
            Get
                Return dcS85MagIresIA
            End Get
        End Property
        Public ReadOnly Property S85EccPreColumn() As DataColumn
            Get
                Return dcS85EccPre
            End Get
        End Property
        Public ReadOnly Property S85AceInnoColumn() As DataColumn
            Get
                Return dcS85AceInno
            End Get
        End Property
        ''' <summary>
        ''' DataView Sort and RowFilter strings name columns by ColumnName. Building them from
        ''' table.ProvenienzaBilColumn.ColumnName, not from a literal, keeps them in step if the
        ''' name changes. A name with spaces or special characters must be wrapped in square
        ''' brackets inside such strings.
        ''' </summary>
        Public ReadOnly Property ProvenienzaBilColumn() As DataColumn
            Get
                Return dcProvenienzaBil
            End Get
        End Property
        Public ReadOnly Property S92ImmImmatColumn() As DataColumn
            Get
                Return dcS92ImmImmat
            End Get
        End Property
        Public ReadOnly Property S93_c1FdoAmmortColumn() As DataColumn
            Get
                Return dcS93_c1FdoAmmort
            End Get
        End Property
        Public ReadOnly Property S93_c2ImmMatColumn() As DataColumn
            Get
                Return dcS93_c2ImmMat
            End Get
        End Property
        Public ReadOnly Property S94ImmFinColumn() As DataColumn
            Get
                Return dcS94ImmFin
            End Get
        End Property
        Public ReadOnly Property S95RimanenzeColumn() As DataColumn
            Get
                Return dcS95Rimanenze
            End Get
        End Property
        Public ReadOnly Property S96CrClientiColumn() As DataColumn
            Get
                Return dcS96CrClienti
            End Get
        End Property
        Public ReadOnly Property S97AltriCredColumn() As DataColumn
            Get
                Return dcS97AltriCred
            End Get
        End Property
        Public ReadOnly Property S98AttFinNoImmColumn() As DataColumn
            Get
                Return dcS98AttFinNoImm
            End Get
        End Property
        Public ReadOnly Property S99DispLiqColumn() As DataColumn
            Get
                Return dcS99DispLiq
            End Get
        End Property
        Public ReadOnly Property S100RatRiscAttColumn() As DataColumn
            Get
                Return dcS100RatRiscAtt
            End Get
        End Property
        ''' <summary>
        ''' DataTable.Compute can total a numeric column over the rows, for example Compute("Sum("
        ''' &amp; S101TotAttivoColumn.ColumnName &amp; ")", String.Empty). DBNull values are
        ''' skipped. With no rows, or only DBNull values, the result is DBNull.Value, which has to
        ''' be tested before converting.
        ''' </summary>
        Public ReadOnly Property S101TotAttivoColumn() As DataColumn
            Get
                Return dcS101TotAttivo
            End Get
        End Property
        Public ReadOnly Property PNDaContabColumn() As DataColumn
            Get
                Return dcPNDaContab
            End Get
        End Property
        Public ReadOnly Property DiffArrotondamentoColumn() As DataColumn
            Get
                Return dcDiffArrotondamento
            End Get
        End Property
        Public ReadOnly Property S102PNColumn() As DataColumn
            Get
                Return dcS102PN
            End Get
        End Property
        Public ReadOnly Property S103FdoRiscColumn() As DataColumn
            Get
                Return dcS103FdoRisc
            End Get
        End Property
        Public ReadOnly Property S104TFRColumn() As DataColumn
            Get
                Return dcS104TFR
            End Get
        End Property
        Public ReadOnly Property S105DebEntro12Column() As DataColumn
            Get
                Return dcS105DebEntro12
            End Get
        End Property
        Public ReadOnly Property S106DebOltre12Column() As DataColumn
            Get
                Return dcS106DebOltre12
            End Get
        End Property
        Public ReadOnly Property S107DebForColumn() As DataColumn
            Get
                Return dcS107DebFor
            End Get
        End Property
        Public ReadOnly Property S108AltriDebColumn() As DataColumn
            Get
                Return dcS108AltriDeb
            End Get
        End Property
        Public ReadOnly Property S109RatRiscPassColumn() As DataColumn
            Get
                Return dcS109RatRiscPass
            End Get
        End Property
        Public ReadOnly Property S110TotPassivoColumn() As DataColumn
            Get
                Return dcS110TotPassivo
            End Get
        End Property
        Public ReadOnly Property S111RicColumn() As DataColumn
            Get
                Return dcS111Ric
            End Get
        End Property
        Public ReadOnly Property S112_c1CostiDipColumn() As DataColumn
            Get
                Return dcS112_c1CostiDip
            End Get
        End Property
        Public ReadOnly Property S112_c2CostiColumn() As DataColumn
            Get
                Return dcS112_c2Costi
            End Get
        End Property
        Public ReadOnly Property NumModRiqEneColumn() As DataColumn
            Get
                Return dcNumModRiqEne
            End Get
        End Property
        Public ReadOnly Property S129Column() As DataColumn
            Get
                Return dcS129
            End Get
        End Property
        Public ReadOnly Property S142_c1NumColumn() As DataColumn
            Get
                Return dcS142_c1Num
            End Get
        End Property
        Public ReadOnly Property S142_c2ImpColumn() As DataColumn
            Get
                Return dcS142_c2Imp
            End Get
        End Property
        Public ReadOnly Property S143_c1NumColumn() As DataColumn
            Get
                Return dcS143_c1Num
            End Get
        End Property
        Public ReadOnly Property S143_c2ImpColumn() As DataColumn
            Get
                Return dcS143_c2Imp
            End Get
        End Property
        Public ReadOnly Property S143_c3NumColumn() As DataColumn
            Get
                Return dcS143_c3Num
            End Get
        End Property
        Public ReadOnly Property S143_c4ImpColumn() As DataColumn
            Get
                Return dcS143_c4Imp
            End Get
        End Property
        Public ReadOnly Property S143_c5ImpColumn() As DataColumn
            Get
                Return dcS143_c5Imp
            End Get
        End Property
        ''' <summary>
        ''' row.SetColumnError(table.S144VarCritValColumn, text) marks one cell with a message and
        ''' sets HasErrors on both the row and the table. GetErrors then returns that row until
        ''' ClearErrors is called on it.
        ''' </summary>
        Public ReadOnly Property S144VarCritValColumn() As DataColumn
            Get
                Return dcS144VarCritVal
            End Get
        End Property
        Public ReadOnly Property NumModSismicheColumn() As DataColumn
            Get
                Return dcNumModSismiche
            End Get
        End Property
        Public ReadOnly Property S152TotDet65Column() As DataColumn
            Get
                Return dcS152TotDet65
            End Get
        End Property
        Public ReadOnly Property NumMod153_154Column() As DataColumn
            Get
                Return dcNumMod153_154
            End Get
        End Property
        Public ReadOnly Property NumMod155Column() As DataColumn
            Get
                Return dcNumMod155
            End Get
        End Property
        Public ReadOnly Property NumModStartupColumn() As DataColumn
            Get
                Return dcNumModStartup
            End Get
        End Property
        Public ReadOnly Property S162TotDedColumn() As DataColumn
            Get
                Return dcS162TotDed
            End Get
        End Property
        Public ReadOnly Property NumModS163Column() As DataColumn
            Get
                Return dcNumModS163
            End Get
        End Property
        Public ReadOnly Property S163TotEccAttrColumn() As DataColumn
            Get
                Return dcS163TotEccAttr
            End Get
        End Property
        Public ReadOnly Property S164TotDedColumn() As DataColumn
            Get
                Return dcS164TotDed
            End Get
        End Property
        Public ReadOnly Property S164TotDedTrustColumn() As DataColumn
            Get
                Return dcS164TotDedtrust
            End Get
        End Property
        Public ReadOnly Property S165EcceResDaSCS1661Column() As DataColumn
            Get
                Return dcS165EcceResDaSCS1661
            End Get
        End Property
        Public ReadOnly Property S165EcceResDaSCS1662Column() As DataColumn
            Get
                Return dcS165EcceResDaSCS1662
            End Get
        End Property
        Public ReadOnly Property S165EcceResDaSCColumn() As DataColumn
            Get
                Return dcS165EcceResDaSC
            End Get
        End Property
        Public ReadOnly Property S165CasiPartColumn() As DataColumn
            Get
                Return dcS165CasiPart
            End Get
        End Property
        Public ReadOnly Property S165TerzoPerPrecColumn() As DataColumn
            Get
                Return dcS165TerzoPerPrec
            End Get
        End Property
        Public ReadOnly Property S165SecPerPrecColumn() As DataColumn
            Get
                Return dcS165SecPerPrec
            End Get
        End Property
        Public ReadOnly Property S165PrimoPerPrecColumn() As DataColumn
            Get
                Return dcS165PrimoPerPrec
            End Get
        End Property
        Public ReadOnly Property S165TrustMisto2Column() As DataColumn
            Get
                Return dcS165TrustMisto2
            End Get
        End Property
        Public ReadOnly Property S165TrustMisto3Column() As DataColumn
            Get
                Return dcS165TrustMisto3
            End Get
        End Property
        Public ReadOnly Property S165TrustMisto4Column() As DataColumn
            Get
                Return dcS165TrustMisto4
            End Get
        End Property
        Public ReadOnly Property S167EcceResDaSCS1681Column() As DataColumn
            Get
                Return dcS167EcceResDaSCS1681
            End Get
        End Property
        Public ReadOnly Property S167EcceResDaSCS1682Column() As DataColumn
            Get
                Return dcS167EcceResDaSCS1682
            End Get
        End Property
        Public ReadOnly Property S167EcceResDaSCColumn() As DataColumn
            Get
                Return dcS167EcceResDaSC
            End Get
        End Property
        Public ReadOnly Property S167TerzoPerPrecColumn() As DataColumn
            Get
                Return dcS167TerzoPerPrec
            End Get
        End Property
        Public ReadOnly Property S167SecPerPrecColumn() As DataColumn
            Get
                Return dcS167SecPerPrec
            End Get
        End Property
        Public ReadOnly Property S167PrimoPerPrecColumn() As DataColumn
            Get
                Return dcS167PrimoPerPrec
            End Get
        End Property
        Public ReadOnly Property NumModS171Column() As DataColumn
            Get
                Return dcNumModS171
            End Get
        End Property
        Public ReadOnly Property S171TotDetrazColumn() As DataColumn
            Get
                Return dcS171TotDetraz
            End Get
        End Property
        Public ReadOnly Property S172EcceResDaSCS1731Column() As DataColumn
            Get
                Return dcS172EcceResDaSCS1731
            End Get
        End Property
        Public ReadOnly Property S172EcceResDaSCColumn() As DataColumn
            Get
                Return dcS172EcceResDaSC
            End Get
        End Property
        Public ReadOnly Property S172EcceResDaSCS1733Column() As DataColumn
            Get
                Return dcS172EcceResDaSCS1733
            End Get
        End Property
        Public ReadOnly Property S172CasiPartColumn() As DataColumn
            Get
                Return dcS172CasiPart
            End Get
        End Property
        Public ReadOnly Property S172TerzoPerPrecColumn() As DataColumn
            Get
                Return dcS172TerzoPerPrec
            End Get
        End Property
        Public ReadOnly Property S172SecPerPrecColumn() As DataColumn
            Get
                Return dcS172SecPerPrec
            End Get
        End Property
        Public ReadOnly Property S172PrimoPerPrecColumn() As DataColumn
            Get
                Return dcS172PrimoPerPrec
            End Get
        End Property
        Public ReadOnly Property S174DiCui_c1Column() As DataColumn
            Get
                Return dcS174DiCui_c1
            End Get
        End Property
        Public ReadOnly Property S174_c1Column() As DataColumn
            Get
                Return dcS174_c1
            End Get
        End Property
        Public ReadOnly Property S174_c2Column() As DataColumn
            Get
                Return dcS174_c2
            End Get
        End Property
        Public ReadOnly Property S174_c3Column() As DataColumn
            Get
                Return dcS174_c3
            End Get
        End Property
        ''' <summary>
        ''' This property is spelled Dicui while S174DiCui_c1Column uses DiCui. VB ignores the
        ''' difference, so a new property spelled S174DiCui_c3Column would be the same name as this
        ''' one and would not compile.
        ''' </summary>
        Public ReadOnly Property S174Dicui_c3Column() As DataColumn
            Get
                Return dcS174Dicui_c3
            End Get
        End Property

        Public ReadOnly Property S174_c4Column() As DataColumn
            Get
                Return dcS174_c4
            End Get
        End Property
        Public ReadOnly Property S174_c5Column() As DataColumn
            Get
                Return dcS174_c5
            End Get
        End Property
        Public ReadOnly Property S174_c6Column() As DataColumn
            Get
                Return dcS174_c6
            End Get
        End Property
        Public ReadOnly Property S175_c1Column() As DataColumn
            Get
                Return dcS175_c1
            End Get
        End Property
        Public ReadOnly Property S175_c2Column() As DataColumn
            Get
                Return dcS175_c2
            End Get
        End Property
        Public ReadOnly Property S175_c3Column() As DataColumn
            Get
                Return dcS175_c3
            End Get
        End Property
        ''' <summary>
        ''' The _Flag column and S101TotAttivoColumn are two separate DataColumn objects. Assigning
        ''' one through a row leaves the other unchanged, unless an Expression on either column
        ''' reads the other.
        ''' </summary>
        Public ReadOnly Property S101TotAttivo_FlagColumn() As DataColumn
            Get
                Return dcS101TotAttivo_Flag
            End Get
        End Property
        Public ReadOnly Property S110TotPassivo_FlagColumn() As DataColumn
            Get
                Return dcS110TotPassivo_Flag
            End Get
        End Property
        Public ReadOnly Property S269Column() As DataColumn
            Get
                Return dcS269
            End Get
        End Property
        ''' <summary>
        ''' The S290 properties run from PerPrec4 down to PerPrec1 and then PerPres, and the _Trust
        ''' set below repeats that order. These are ten separate columns, and the order of the
        ''' properties has no effect on their ordinals.
        ''' </summary>
        Public ReadOnly Property S290PerPrec4Column() As DataColumn
            Get
                Return dcS290PerPrec4
            End Get
        End Property
        Public ReadOnly Property S290PerPrec3Column() As DataColumn
            Get
                Return dcS290PerPrec3
            End Get
        End Property
        Public ReadOnly Property S290PerPrec2Column() As DataColumn
            Get
                Return dcS290PerPrec2
            End Get
        End Property
        Public ReadOnly Property S290PerPrec1Column() As DataColumn
            Get
                Return dcS290PerPrec1
            End Get
        End Property
        Public ReadOnly Property S290PerPresColumn() As DataColumn
            Get
                Return dcS290PerPres
            End Get
        End Property
        Public ReadOnly Property S290PerPrec4_TrustColumn() As DataColumn
            Get
                Return dcS290PerPrec4_Trust
            End Get
        End Property
        Public ReadOnly Property S290PerPrec3_TrustColumn() As DataColumn
            Get
                Return dcS290PerPrec3_Trust
            End Get
        End Property
        Public ReadOnly Property S290PerPrec2_TrustColumn() As DataColumn
            Get
                Return dcS290PerPrec2_Trust
            End Get
        End Property
        Public ReadOnly Property S290PerPrec1_TrustColumn() As DataColumn
            Get
                Return dcS290PerPrec1_Trust
            End Get
        End Property
        Public ReadOnly Property S290PerPres_TrustColumn() As DataColumn
            Get
                Return dcS290PerPres_Trust
            End Get
        End Property
        Public ReadOnly Property S292PerPrec4Column() As DataColumn
            Get
                Return dcS292PerPrec4
            End Get
        End Property
        Public ReadOnly Property S292PerPrec3Column() As DataColumn
            Get
                Return dcS292PerPrec3
            End Get
        End Property
        Public ReadOnly Property S292PerPrec2Column() As DataColumn
            Get
                Return dcS292PerPrec2
            End Get
        End Property
        Public ReadOnly Property S292PerPrec1Column() As DataColumn
            Get
                Return dcS292PerPrec1
            End Get
        End Property
        'RIGO RC27 - SEZIONE XI - QUADRO RS
        Public ReadOnly Property NumModRS401Column() As DataColumn
            Get
                Return dcNumModRS401
            End Get
        End Property
        Public ReadOnly Property CodAiutoColumn() As DataColumn
            Get
                Return dcCodAiuto
            End Get
        End Property
        Public ReadOnly Property QuadroColumn() As DataColumn
            Get
                Return dcQuadro
            End Get
        End Property
        Public ReadOnly Property TipoNormaColumn() As DataColumn
            Get
                Return dcTipoNorma
            End Get
        End Property
        ''' <summary>
        ''' row.IsNull(table.AnnoColumn) tests for DBNull.Value without converting anything. Like a
        ''' plain read, it looks at the current version, so on a row marked Deleted it throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return dcAnno
            End Get
        End Property
        Public ReadOnly Property NumeroColumn() As DataColumn
            Get
                Return dcNumero
            End Get
        End Property
        Public ReadOnly Property ArticoloColumn() As DataColumn
            Get
                Return dcArticolo
            End Get
        End Property
        Public ReadOnly Property EstensioneColumn() As DataColumn
            Get
                Return dcEstensione
            End Get
        End Property
        Public ReadOnly Property Comma_NumColumn() As DataColumn
            Get
                Return dcComma_Num
            End Get
        End Property
        Public ReadOnly Property Comma_EstColumn() As DataColumn
            Get
                Return dcComma_Est
            End Get
        End Property
        Public ReadOnly Property Comma_LetColumn() As DataColumn
            Get
                Return dcComma_Let
            End Get
        End Property
        Public ReadOnly Property CodCarColumn() As DataColumn
            Get
                Return dcCodCar
            End Get
        End Property
        Public ReadOnly Property CodForGiuColumn() As DataColumn
            Get
                Return dcCodForGiu
            End Get
        End Property
        Public ReadOnly Property DimImpresaColumn() As DataColumn
            Get
                Return dcDimImpresa
            End Get
        End Property
        Public ReadOnly Property CodAttColumn() As DataColumn
            Get
                Return dcCodAtt
            End Get
        End Property
        Public ReadOnly Property SettoreColumn() As DataColumn
            Get
                Return dcSettore
            End Get
        End Property
        Public ReadOnly Property TipoSIEGColumn() As DataColumn
            Get
                Return dcTipoSIEG
            End Get
        End Property
        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return dcImporto
            End Get
        End Property
        Public ReadOnly Property DataIniColumn() As DataColumn
            Get
                Return dcDataIni
            End Get
        End Property
        Public ReadOnly Property DataFinColumn() As DataColumn
            Get
                Return dcDataFin
            End Get
        End Property
        Public ReadOnly Property CodRegProgColumn() As DataColumn
            Get
                Return dcCodRegProg
            End Get
        End Property
        Public ReadOnly Property CodComColumn() As DataColumn
            Get
                Return dcCodCom
            End Get
        End Property
        Public ReadOnly Property ObbiettivoColumn() As DataColumn
            Get
                Return dcObbiettivo
            End Get
        End Property
        Public ReadOnly Property TipologiaCostiColumn() As DataColumn
            Get
                Return dcTipologiaCosti
            End Get
        End Property
        Public ReadOnly Property CostiAgevColumn() As DataColumn
            Get
                Return dcCostiAgev
            End Get
        End Property
        Public ReadOnly Property IntAiutoColumn() As DataColumn
            Get
                Return dcIntAiuto
            End Get
        End Property
        Public ReadOnly Property ImpAiutoSpetColumn() As DataColumn
            Get
                Return dcImpAiutoSpet
            End Get
        End Property
        'RIGO RC28
        Public ReadOnly Property NumModRS402Column() As DataColumn
            Get
                Return dcNumModRS402
            End Get
        End Property
        Public ReadOnly Property Ass_ImprUnicaColumn() As DataColumn
            Get
                Return dcAss_ImprUnica
            End Get
        End Property
        ''' <summary>
        ''' If a string column has MaxLength set, assigning a longer string through it throws
        ''' ArgumentException and the stored value stays as it was. The limit is checked on each
        ''' assignment, not only when the row is added.
        ''' </summary>
        Public ReadOnly Property ParIva1Column() As DataColumn
            Get
                Return dcParIva1
            End Get
        End Property
        Public ReadOnly Property ParIva2Column() As DataColumn
            Get
                Return dcParIva2
            End Get
        End Property
        Public ReadOnly Property ParIva3Column() As DataColumn
            Get
                Return dcParIva3
            End Get
        End Property
        Public ReadOnly Property ParIva4Column() As DataColumn
            Get
                Return dcParIva4
            End Get
        End Property
        Public ReadOnly Property ParIva5Column() As DataColumn
            Get
                Return dcParIva5
            End Get
        End Property
        Public ReadOnly Property ParIva6Column() As DataColumn
            Get
                Return dcParIva6
            End Get
        End Property
        Public ReadOnly Property TotImpSpetUltColumn() As DataColumn
            Get
                Return dcTotImpSpetUlt
            End Get
        End Property
        Public ReadOnly Property NumRighiProgColumn() As DataColumn
            Get
                Return dcNumRighiProg
            End Get
        End Property
        Public ReadOnly Property NumRighi1UltColumn() As DataColumn
            Get
                Return dcNumRighi1Ult
            End Get
        End Property
        Public ReadOnly Property NumRighi1UltUnicaColumn() As DataColumn
            Get
                Return dcNumRighi1UltUnica
            End Get
        End Property
        Public ReadOnly Property TotAmmDedStartUpColumn() As DataColumn
            Get
                Return dcTotAmmDedStartUp
            End Get
        End Property
        Public ReadOnly Property TotAmmDedPMInnColumn() As DataColumn
            Get
                Return dcTotAmmDedPMInn
            End Get
        End Property
        'RIGO RC30
        Public ReadOnly Property S410CodiceColumn() As DataColumn
            Get
                Return dcS410Codice
            End Get
        End Property
        Public ReadOnly Property S410ImportoColumn() As DataColumn
            Get
                Return dcS410Importo
            End Get
        End Property
        Public ReadOnly Property S411c1Column() As DataColumn
            Get
                Return dcS411c1
            End Get
        End Property
        Public ReadOnly Property S411c2Column() As DataColumn
            Get
                Return dcS411c2
            End Get
        End Property
        Public ReadOnly Property S411c3Column() As DataColumn
            Get
                Return dcS411c3
            End Get
        End Property
        ''' <summary>
        ''' The DataTable is safe for reading from several threads at once, but writes through any
        ''' of these columns must be synchronized by the caller. An unsynchronized write can corrupt
        ''' the table's indexes, including the one FindByKey relies on.
        ''' </summary>
        Public ReadOnly Property S420TotDetraibileColumn() As DataColumn
            Get
                Return dcS420TotDetraibile
            End Get
        End Property
        Public ReadOnly Property S421TotDetraibileColumn() As DataColumn
            Get
                Return dcS421TotDetraibile
            End Get
        End Property
        Public ReadOnly Property NumModRS420Column() As DataColumn
            Get
                Return dcNumModRS420
            End Get
        End Property
        Public ReadOnly Property NumModRS421Column() As DataColumn
            Get
                Return dcNumModRS421
            End Get
        End Property
        Public ReadOnly Property S422Column() As DataColumn
            Get
                Return dcS422
            End Get
        End Property
        Public ReadOnly Property NumModImpSostColumn() As DataColumn
            Get
                Return dcNumModImpSost
            End Get
        End Property
        Public ReadOnly Property S462Column() As DataColumn
            Get
                Return dcS462
            End Get
        End Property
        Public ReadOnly Property S462TrustColumn() As DataColumn
            Get
                Return dcS462Trust
            End Get
        End Property
        Public ReadOnly Property S470ResColumn() As DataColumn
            Get
                Return dcS470Res
            End Get
        End Property
        Public ReadOnly Property S470Column() As DataColumn
            Get
                Return dcS470
            End Get
        End Property
        Public ReadOnly Property S480Column() As DataColumn
            Get
                Return dcS480
            End Get
        End Property
        Public ReadOnly Property S490Column() As DataColumn
            Get
                Return dcS490
            End Get
        End Property
        Public ReadOnly Property NumModRS410Column() As DataColumn
            Get
                Return dcNumModRS410
            End Get
        End Property
        Public ReadOnly Property NumModRS410_SonColumn() As DataColumn
            Get
                Return dcNumModRS410_Son
            End Get
        End Property
        Public ReadOnly Property Importo_4Column() As DataColumn
            Get
                Return dcImporto_4
            End Get
        End Property
        Public ReadOnly Property Importo_5Column() As DataColumn
            Get
                Return dcImporto_5
            End Get
        End Property
        Public ReadOnly Property Importo_No4_5Column() As DataColumn
            Get
                Return dcImporto_No4_5
            End Get
        End Property
        Public ReadOnly Property TotImpSpetUlt_4Column() As DataColumn
            Get
                Return dcTotImpSpetUlt_4
            End Get
        End Property
        Public ReadOnly Property TotImpSpetUlt_5Column() As DataColumn
            Get
                Return dcTotImpSpetUlt_5
            End Get
        End Property
        Public ReadOnly Property TotImpSpetUlt_No4_5Column() As DataColumn
            Get
                Return dcTotImpSpetUlt_No4_5
            End Get
        End Property
        Public ReadOnly Property NumModMeccFrontColumn() As DataColumn
            Get
                Return dcNumModMeccFront
            End Get
        End Property
        Public ReadOnly Property NumRighiMeccFrontColumn() As DataColumn
            Get
                Return dcNumRighiMeccFront
            End Get
        End Property
        Public ReadOnly Property NumModBarArchColumn() As DataColumn
            Get
                Return dcNumModBarArch
            End Get
        End Property
        Public ReadOnly Property TotaleDetrColumn() As DataColumn
            Get
                Return dcTotaleDetr
            End Get
        End Property
        Public ReadOnly Property NumModPatentBoxColumn() As DataColumn
            Get
                Return dcNumModPatentBox
            End Get
        End Property
        Public ReadOnly Property ImpDaPDSColumn() As DataColumn
            Get
                Return dcImpDaPDS
            End Get
        End Property
        Public ReadOnly Property ImpDaPDS_2Column() As DataColumn
            Get
                Return dcImpDaPDS_2
            End Get
        End Property
        ''' <summary>
        ''' FindByKey takes all three key parts as String, so a numeric archive number has to be
        ''' turned into text first, as in FindByKey(padre, custom, CStr(7)). Merge also matches rows
        ''' on this three-part key: an incoming row whose parent key, custom key and archive number
        ''' equal those of an existing row updates that row, and any other incoming row is added.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                ' Third part of the key used by FindByKey. That method passes it as a String,
                ' whatever type the column holds.
                Return dcSys_NumArc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                ' Not part of the key used by FindByKey, so two rows may share a value here as far
                ' as FindByKey is concerned.
                Return dcSys_Identity
            End Get
        End Property
        ''' <summary>
        ''' Not part of the key used by FindByKey either. Rows that differ only in this column
        ''' cannot be told apart by that method.
        ''' </summary>
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property
        ''' <summary>
        ''' A column property only exposes a field. The DataColumn it returns must also be in this
        ''' table's Columns for row indexing with it to work; otherwise the indexer throws
        ''' ArgumentException.
        ''' </summary>
        Public ReadOnly Property S1Art119Column() As DataColumn
            Get
                Return dcS1Art119
            End Get
        End Property
#End Region
        ''' <summary>
        ''' Count and Item read Rows directly and hold no state of their own, so they always agree
        ''' with the collection.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges runs, so this is not
                ' the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Default property, so table(i) can be written in place of table.Item(i).
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_063Row
            Get
                ' Valid indexes run from 0 to Count - 1; anything else throws
                ' IndexOutOfRangeException. A row marked Deleted but not yet accepted is still
                ' returned here. Reading bridator current values throws
                ' DeletedRowInaccessibleException.
                Return CType(Rows(index), _760_063Row)
            End Get
        End Property
        ''' <summary>
        ''' Clone is overridden so the copy comes back as a _760_063DataTable whose column
        ''' properties can be used straight away.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' DataTable.Clone copies the schema of this table (columns, constraints, key) but none
            ' of bridator rows. The new instance is built by the base class, not by this code, so any
            ' per-instance state of the typed table still has to be set up on the copy.
            Dim cln = CType(MyBase.Clone, _760_063DataTable)
            ' InitVars is called on the clone, not on Me, so whatever it sets up belongs to the
            ' new table. The column properties of the clone read the clone's own fields. If this
            ' call is dropped, they stay as the base clone left them.
            cln.InitVars()
            ' The override keeps the base signature, so the result is typed DataTable and callers
            ' must CType it back to reach the column properties. Copy and GetChanges build their
            ' result through Clone, so they also return a _760_063DataTable with InitVars already
            ' run on it. The clone belongs to no DataSet until it is added to one.
            Return cln
        End Function
#Region "METODI ACCESSORI"

        ''' <summary>
        ''' New_760_063Row, Remove_760_063Row and Add_760_063Row only wrap NewRow and the Rows
        ''' collection with the typed row. The rules of the collection apply unchanged.
        ''' </summary>
        Public Function New_760_063Row() As _760_063Row
            ' NewRow returns a detached row that carries the column defaults. It is not in Rows,
            ' is not counted and cannot be found by FindByKey until it is passed to
            ' Add_760_063Row.
            Return CType(Me.NewRow, _760_063Row)
        End Function
        ''' <summary>
        ''' After Remove the row is Detached: Count no longer includes it, Item no longer returns it
        ''' and FindByKey no longer finds it. Unlike Delete, this leaves nothing for AcceptChanges
        ''' or RejectChanges to act on later.
        ''' </summary>
        Public Sub Remove_760_063Row(ByVal row As _760_063Row)
            ' Rows.Remove takes the row out of the collection at once, as a Delete followed by
            ' AcceptChanges would. No Deleted row is left behind, so a later update through a data
            ' adapter sends no delete for it. Passing a row that is not in this table throws.
            Me.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' After Add the row's RowState is Added; it counts in Count, can be reached by Item and is
        ''' found by FindByKey. Primary key columns reject DBNull, so leaving any of the three key
        ''' parts unset on the new row throws NoNullAllowedException.
        ''' </summary>
        Public Sub Add_760_063Row(ByVal row As _760_063Row)
            ' The row must come from this table's New_760_063Row and must not already be in Rows,
            ' or Add throws. A row whose key (parent key, custom key, archive number) duplicates
            ' an existing one breaks the primary key constraint and throws ConstraintException.
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' GetEnumerator implements IEnumerable, so the table itself can be the source of a For
        ''' Each loop.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' This enumerates the DataRow objects in Rows, so For Each over the table yields rows
            ' typed as Object. Adding or removing rows during the loop throws
            ' InvalidOperationException on the next step.
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' The DataTable calls this for every row it creates, not only through NewRow. Rows loaded
        ''' by a data adapter's Fill, by Load or LoadDataRow, or brought in with ImportRow are built
        ''' here too. Every row in Rows is therefore a _760_063Row, and its constructor runs for
        ''' each of them.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This override makes every NewRow call on this table build a _760_063Row. The cast in
            ' New_760_063Row and the cast in the row constructor both depend on it. Removing it
            ' would make those casts fail at run time.
            Return New _760_063Row(builder)
        End Function
        ''' <summary>
        ''' Select and GetErrors build their result arrays with this type, so the array they return
        ''' is itself a _760_063Row array. It can be cast as a whole, for example
        ''' DirectCast(table.Select(filter), _760_063Row()).
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            ' The table uses this type whenever it builds arrays of bridator own rows, so row arrays it
            ' returns hold _760_063Row items. It must name the same class that NewRowFromBuilder
            ' creates.
            Return GetType(_760_063Row)
        End Function

        'Ricerca per chiave primaria
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_063Row
            ' Rows.Find needs a primary key on the table and throws MissingPrimaryKeyException
            ' when there is none. The array must hold exactly as many values as the key has
            ' columns, in the key's column order: parent key, custom key, archive number. A
            ' different count throws ArgumentException. When no row matches, Find returns Nothing
            ' and the CType passes Nothing on, so callers must test the result before using it.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_063Row)
        End Function

#End Region
    End Class
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_063Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' This constructor is Friend, so code outside the assembly cannot build a row directly.
        ''' Rows come from New_760_063Row, or from the table's NewRow, which calls
        ''' NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor must run first. It attaches the builder's table to the row, and
            ' until it has run Me.Table holds nothing to cast.
            MyBase.New(rb)
            ' The row's Table is fixed by the builder it was created from. This cast only succeeds
            ' because NewRowFromBuilder is the sole caller, always passing a builder from a
            ' _760_063DataTable. The cached reference stays valid for the row's lifetime, since a
            ' row cannot move to another table.
            dt760_063 = CType(Me.Table, _760_063DataTable)
        End Sub

    End Class
#End Region


End Class
