Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_034DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase

#Region " Column Accessors "

        ''' <summary>
        ''' Each accessor returns the DataColumn object kept in bridator field; it does no lookup by
        ''' name, so every call gives back the same instance for as long as the field holds it. If
        ''' the field has not been assigned yet, the getter returns Nothing rather than throwing.
        ''' There is no setter, so callers cannot replace a column through these properties.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' Pass the returned column to DataRow's indexer to read or write a value without a
                ' per-access name lookup. The column belongs to this table only, and indexing a
                ' row of another table with it raises an ArgumentException.
                Return dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' DatVarColumn has the same shape as FLAGColumn, a single field returned unchanged, so the
        ''' notes on FLAGColumn about returning the same instance and yielding Nothing before
        ''' assignment apply here too. This region declares no I_DatVarColumn, so DatVar has no
        ''' partner to pair with.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                ' Two calls to this getter return the same object as long as dcDatVar is not
                ' reassigned, so a caller can compare columns by reference, for example checking
                ' whether a DataColumn it was handed is this one.
                Return dcDatVar
            End Get
        End Property

        ''' <summary>
        ''' OraVar sits next to DatVar in the header group, but the two are separate columns with
        ''' separate fields. Writing a value to one of them in a row leaves the other's value in
        ''' that row unchanged. Neither name has an I_ form here.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' FlagEdit and FLAG are two different columns behind two different fields, even though the
        ''' names are alike. Code that tests or sets one of them has no effect on the other.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' ChiavePadre and ChiaveCustom are read through two independent accessors. Nothing in
        ''' these getters relates their values, so any rule connecting them is not enforced at this
        ''' level.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' The getter returns the field without checking anything, so whether ChiaveCustom is
        ''' filled in for a given row depends only on what was stored in that row.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' DicOrig belongs to the header group, which has no I_ partners. Code that walks the
        ''' figure columns and looks up each I_ counterpart should start after NumVer, not at FLAG.
        ''' </summary>
        Public ReadOnly Property DicOrigColumn() As DataColumn
            Get
                Return dcDicOrig
            End Get
        End Property

        ''' <summary>
        ''' The accessor name keeps the underscore of its field, dcCalc_X. Like the other header
        ''' accessors, it has no I_ partner in this region.
        ''' </summary>
        Public ReadOnly Property Calc_XColumn() As DataColumn
            Get
                Return dcCalc_X
            End Get
        End Property

        ''' <summary>
        ''' DataVer and NumVer are two separate header columns. Reading one of them through its
        ''' accessor tells you nothing about the value of the other in the same row.
        ''' </summary>
        Public ReadOnly Property DataVerColumn() As DataColumn
            Get
                Return dcDataVer
            End Get
        End Property

        ''' <summary>
        ''' NumVer is the last header accessor. The next one, SalIrpegColumn, is position 1 of the
        ''' 72-accessor figure block that the position examples below count from.
        ''' </summary>
        Public ReadOnly Property NumVerColumn() As DataColumn
            Get
                Return dcNumVer
            End Get
        End Property

        ''' <summary>
        ''' Figure columns start here. Every figure from SalIrpeg through TotAccII has a partner
        ''' column with the same name plus the I_ prefix, exposed in the I_ block further down (for
        ''' example I_SalIrpegColumn). Adding, renaming or removing a figure here means doing the
        ''' same to bridator I_ partner, or the pairing by name breaks.
        ''' </summary>
        Public ReadOnly Property SalIrpegColumn() As DataColumn
            Get
                ' SalIrpeg is position 1 of the 72 figures from SalIrpeg to TotAccII.
                ' I_SalIrpegColumn is also position 1 of the first I_ run, so pairing by index and
                ' pairing by dropping the prefix agree here.
                Return dcSalIrpeg
            End Get
        End Property

        ''' <summary>
        ''' SalIrap is position 2, and I_SalIrapColumn is position 2 of the I_ run.
        ''' </summary>
        Public ReadOnly Property SalIrapColumn() As DataColumn
            Get
                Return dcSalIrap
            End Get
        End Property

        ''' <summary>
        ''' Ac1Irpeg (position 3), Ac2Irpeg (position 65) and Irpeg_Comp (first of the _Comp run)
        ''' are three separate fields. Each has its own I_ partner: I_Ac1Irpeg, I_Ac2Irpeg and
        ''' I_Irpeg_Comp.
        ''' </summary>
        Public ReadOnly Property Ac1IrpegColumn() As DataColumn
            Get
                Return dcAc1Irpeg
            End Get
        End Property

        ''' <summary>
        ''' Ac1Irap is position 4. Its relatives Ac2Irap (position 66) and Irap_Comp are separate
        ''' columns, each paired with its own I_ column.
        ''' </summary>
        Public ReadOnly Property Ac1IrapColumn() As DataColumn
            Get
                Return dcAc1Irap
            End Get
        End Property

        ''' <summary>
        ''' ImpSosAgr is position 5. It is the first ImpSos accessor, but the ImpSos names do not
        ''' form one unbroken run: the figure block puts Ac1QuadroM (position 52) between
        ''' ImpSosMSezII and ImpSosMRataI.
        ''' </summary>
        Public ReadOnly Property ImpSosAgrColumn() As DataColumn
            Get
                Return dcImpSosAgr
            End Get
        End Property

        ''' <summary>
        ''' EccVersTS at position 6 and EccVersVS at position 41 are unrelated fields that happen to
        ''' share a prefix, and each has its own I_ partner at the same position in the I_ run.
        ''' </summary>
        Public ReadOnly Property EccVersTSColumn() As DataColumn
            Get
                Return dcEccVersTS
            End Get
        End Property

        ''' <summary>
        ''' EccAgrRU is position 7, and I_EccAgrRUColumn is position 7 of the I_ run.
        ''' </summary>
        Public ReadOnly Property EccAgrRUColumn() As DataColumn
            Get
                Return dcEccAgrRU
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQ8 is at position 8 and ImpSosQ9 at position 9, but ImpSosQ14 is at position 10.
        ''' The number in a Q name is therefore not its index, so code that maps positions must
        ''' count accessors.
        ''' </summary>
        Public ReadOnly Property ImpSosQ8Column() As DataColumn
            Get
                Return dcImpSosQ8
            End Get
        End Property

        ''' <summary>
        ''' The getter returns dcImpSosQ9 as is. The partner value is read through I_ImpSosQ9Column,
        ''' position 9 of the I_ run.
        ''' </summary>
        Public ReadOnly Property ImpSosQ9Column() As DataColumn
            Get
                Return dcImpSosQ9
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQ14 is position 10. ImpSosQ10 is not between Q9 and Q14; it is declared near the
        ''' end of the region and lies outside the 72-figure block.
        ''' </summary>
        Public ReadOnly Property ImpSosQ14Column() As DataColumn
            Get
                Return dcImpSosQ14
            End Get
        End Property

        ''' <summary>
        ''' ImpSosIAS is position 11, between ImpSosQ14 and ImpSosQ19_Ires, and I_ImpSosIASColumn
        ''' holds the same position in the I_ run.
        ''' </summary>
        Public ReadOnly Property ImpSosIASColumn() As DataColumn
            Get
                Return dcImpSosIAS
            End Get
        End Property

        ''' <summary>
        ''' The underscore in ImpSosQ19_Ires is part of the name, so its partner is
        ''' I_ImpSosQ19_IresColumn, at position 12 in both runs.
        ''' </summary>
        Public ReadOnly Property ImpSosQ19_IresColumn() As DataColumn
            Get
                Return dcImpSosQ19_Ires
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQ20 is position 13 and ImpSosQ24 is position 14. The Q numbers skip here, but the
        ''' positions do not.
        ''' </summary>
        Public ReadOnly Property ImpSosQ20Column() As DataColumn
            Get
                Return dcImpSosQ20
            End Get
        End Property

        Public ReadOnly Property ImpSosQ24Column() As DataColumn
            Get
                Return dcImpSosQ24
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQ25c4 (position 15) and ImpSosQ25c6 (position 16) are two separate columns. Their
        ''' partners are I_ImpSosQ25c4 and I_ImpSosQ25c6, at the same positions in the I_ run.
        ''' </summary>
        Public ReadOnly Property ImpSosQ25c4Column() As DataColumn
            Get
                Return dcImpSosQ25c4
            End Get
        End Property

        Public ReadOnly Property ImpSosQ25c6Column() As DataColumn
            Get
                Return dcImpSosQ25c6
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQ28 is position 17, ImpSosQ37 position 18, ImpSosQ38c2 position 19 and ImpSosQ42
        ''' position 20.
        ''' </summary>
        Public ReadOnly Property ImpSosQ28Column() As DataColumn
            Get
                Return dcImpSosQ28
            End Get
        End Property

        Public ReadOnly Property ImpSosQ37Column() As DataColumn
            Get
                Return dcImpSosQ37
            End Get
        End Property

        Public ReadOnly Property ImpSosQ38c2Column() As DataColumn
            Get
                Return dcImpSosQ38c2
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQ42 closes the stretch of single Q columns before the Q48 and Q49 Saldo and IAcc
        ''' pairs, which take positions 21 to 24.
        ''' </summary>
        Public ReadOnly Property ImpSosQ42Column() As DataColumn
            Get
                Return dcImpSosQ42
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQ48Saldo and ImpSosQ48IAcc are two separate columns, each with bridator own I_ partner,
        ''' and the same goes for the Q49, Q62 and Q43 Saldo/IAcc pairs below. Code that handles one
        ''' of a pair does not touch the other.
        ''' </summary>
        Public ReadOnly Property ImpSosQ48SaldoColumn() As DataColumn
            Get
                ' ImpSosQ48Saldo is position 21 and ImpSosQ48IAcc is position 22, so here the two
                ' members of the pair sit next to each other. Ac2Q48 at position 68 is yet another
                ' separate column.
                Return dcImpSosQ48Saldo
            End Get
        End Property

        Public ReadOnly Property ImpSosQ48IAccColumn() As DataColumn
            Get
                ' The IAcc field is returned on its own. A caller that needs both halves of the
                ' Q48 pair must call both accessors.
                Return dcImpSosQ48IAcc
            End Get
        End Property

        Public ReadOnly Property ImpSosQ49SaldoColumn() As DataColumn
            Get
                ' ImpSosQ49Saldo is position 23 and ImpSosQ49IAcc position 24. Ac2Q49 at position
                ' 69 is separate from both.
                Return dcImpSosQ49Saldo
            End Get
        End Property

        Public ReadOnly Property ImpSosQ49IAccColumn() As DataColumn
            Get
                Return dcImpSosQ49IAcc
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQ52 is position 25 and ImpSosQ53 position 26. Both are plain single columns with
        ''' I_ partners at the same positions.
        ''' </summary>
        Public ReadOnly Property ImpSosQ52Column() As DataColumn
            Get
                Return dcImpSosQ52
            End Get
        End Property

        Public ReadOnly Property ImpSosQ53Column() As DataColumn
            Get
                Return dcImpSosQ53
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQ58IRata, ImpSosQ60IRata and ImpSosQ61IRata take positions 27 to 29. Position 29
        ''' is the last one before the stretch that does not follow question order.
        ''' </summary>
        Public ReadOnly Property ImpSosQ58IRataColumn() As DataColumn
            Get
                Return dcImpSosQ58IRata
            End Get
        End Property

        Public ReadOnly Property ImpSosQ60IRataColumn() As DataColumn
            Get
                Return dcImpSosQ60IRata
            End Get
        End Property

        Public ReadOnly Property ImpSosQ61IRataColumn() As DataColumn
            Get
                ' This returns dcImpSosQ61IRata. The next accessor in the region, ImpSosQ69Cod1,
                ' jumps ahead in question number.
                Return dcImpSosQ61IRata
            End Get
        End Property
        ''' <summary>
        ''' The accessors from ImpSosQ69Cod1 to EccVersVS do not follow the numeric order of the
        ''' earlier ImpSos entries. The I_ block repeats this same sequence, so the two lists still
        ''' line up position by position.
        ''' </summary>
        Public ReadOnly Property ImpSosQ69Cod1Column() As DataColumn
            Get
                ' ImpSosQ69Cod1 is position 30. From here to EccVersVS (position 41), the question
                ' numbers go back and forth, but the I_ run repeats the same order, so position 30
                ' still pairs with I_ImpSosQ69Cod1Column.
                Return dcImpSosQ69Cod1
            End Get
        End Property
        Public ReadOnly Property ImpSosQ62SaldoColumn() As DataColumn
            Get
                ' ImpSosQ62Saldo is position 31, while ImpSosQ62IAcc is position 39. Unlike Q48
                ' and Q49, the two halves of this pair are 8 positions apart, so code must not
                ' assume the IAcc column comes right after its Saldo column.
                Return dcImpSosQ62Saldo
            End Get
        End Property
        Public ReadOnly Property ImpSosQ43SaldoColumn() As DataColumn
            Get
                ' ImpSosQ43Saldo is position 32, and its IAcc partner is again 8 positions later,
                ' at 40.
                Return dcImpSosQ43Saldo
            End Get
        End Property
        Public ReadOnly Property ImpSosNoleggioColumn() As DataColumn
            Get
                ' ImpSosNoleggio is position 33, and I_ImpSosNoleggioColumn is position 33 of the
                ' I_ run.
                Return dcImpSosNoleggio
            End Get
        End Property
        Public ReadOnly Property RiconosciQ92IRataColumn() As DataColumn
            Get
                ' RiconosciQ92IRata (position 34) and AffrancaQ93IRata (position 35) do not start
                ' with ImpSos, so a filter on the ImpSos prefix would leave them out even though
                ' they sit among the ImpSos accessors.
                Return dcRiconosciQ92IRata
            End Get
        End Property
        Public ReadOnly Property AffrancaQ93IRataColumn() As DataColumn
            Get
                Return dcAffrancaQ93IRata
            End Get
        End Property
        Public ReadOnly Property ImpSosT29Column() As DataColumn
            Get
                ' ImpSosT29, ImpSosT10 and ImpSosT105 take positions 36, 37 and 38, in that order,
                ' which is not numeric. The I_ run keeps exactly this order.
                Return dcImpSosT29
            End Get
        End Property
        Public ReadOnly Property ImpSosT10Column() As DataColumn
            Get
                Return dcImpSosT10
            End Get
        End Property
        Public ReadOnly Property ImpSosT105Column() As DataColumn
            Get
                Return dcImpSosT105
            End Get
        End Property
        Public ReadOnly Property ImpSosQ62IAccColumn() As DataColumn
            Get
                ' ImpSosQ62IAcc is position 39, 8 positions after ImpSosQ62Saldo, and is paired
                ' with I_ImpSosQ62IAccColumn.
                Return dcImpSosQ62IAcc
            End Get
        End Property
        Public ReadOnly Property ImpSosQ43IAccColumn() As DataColumn
            Get
                ' ImpSosQ43IAcc is position 40, and its Saldo counterpart is at position 32.
                Return dcImpSosQ43IAcc
            End Get
        End Property
        Public ReadOnly Property EccVersVSColumn() As DataColumn
            Get
                ' EccVersVS is position 41 and closes the out-of-order stretch that began at
                ' ImpSosQ69Cod1.
                Return dcEccVersVS
            End Get
        End Property
        Public ReadOnly Property TassPlusvIresColumn() As DataColumn
            Get
                ' TassPlusvIres, TassPlusvMagg, TassPlusvIntFin, TassPlusvSocConc and TassPlusvAdd
                ' take positions 42 to 46, in the same order as their I_ partners.
                Return dcTassPlusvIres
            End Get
        End Property
        Public ReadOnly Property TassPlusvMaggColumn() As DataColumn
            Get
                Return dcTassPlusvMagg
            End Get
        End Property
        Public ReadOnly Property TassPlusvIntFinColumn() As DataColumn
            Get
                Return dcTassPlusvIntFin
            End Get
        End Property
        Public ReadOnly Property TassPlusvSocConcColumn() As DataColumn
            Get
                Return dcTassPlusvSocConc
            End Get
        End Property
        Public ReadOnly Property TassPlusvAddColumn() As DataColumn
            Get
                Return dcTassPlusvAdd
            End Get
        End Property
        Public ReadOnly Property ImpSosTColumn() As DataColumn
            Get
                ' ImpSosT is position 47. It is a different column from ImpSosT29, ImpSosT10 and
                ' ImpSosT105, and from T_Comp in the _Comp run.
                Return dcImpSosT
            End Get
        End Property
        Public ReadOnly Property ImpSosMColumn() As DataColumn
            Get
                ' ImpSosM is position 48, ImpSosM4 position 49, ImpSosM5 position 50 and
                ' ImpSosMSezII position 51.
                Return dcImpSosM
            End Get
        End Property
        Public ReadOnly Property ImpSosM4Column() As DataColumn
            Get
                Return dcImpSosM4
            End Get
        End Property
        Public ReadOnly Property ImpSosM5Column() As DataColumn
            Get
                Return dcImpSosM5
            End Get
        End Property
        Public ReadOnly Property ImpSosMSezIIColumn() As DataColumn
            Get
                Return dcImpSosMSezII
            End Get
        End Property
        Public ReadOnly Property Ac1QuadroMColumn() As DataColumn
            Get
                ' Ac1QuadroM is position 52, and Ac2QuadroM is a separate column at position 67.
                ' Each has its own I_ partner at the same position in the I_ run.
                Return dcAc1QuadroM
            End Get
        End Property
        Public ReadOnly Property ImpSosMRataIColumn() As DataColumn
            Get
                ' ImpSosMRataI is position 53. It follows Ac1QuadroM rather than the other ImpSosM
                ' accessors.
                Return dcImpSosMRataI
            End Get
        End Property
        Public ReadOnly Property TotAdeguaColumn() As DataColumn
            Get
                ' TotAdegua is position 54, and I_TotAdeguaColumn is its partner at position 54.
                Return dcTotAdegua
            End Get
        End Property
        Public ReadOnly Property IvaStudi_EColumn() As DataColumn
            Get
                ' IvaStudi_E, IvaStudi_F and IvaStudi_G take positions 55 to 57, and TotStudi
                ' takes 58. These getters only return fields and do not compute TotStudi from the
                ' three IvaStudi columns.
                Return dcIvaStudi_E
            End Get
        End Property
        Public ReadOnly Property IvaStudi_FColumn() As DataColumn
            Get
                Return dcIvaStudi_F
            End Get
        End Property
        Public ReadOnly Property IvaStudi_GColumn() As DataColumn
            Get
                Return dcIvaStudi_G
            End Get
        End Property
        Public ReadOnly Property TotStudiColumn() As DataColumn
            Get
                ' The getter hands back the column, not a total. Any sum stored in TotStudi is
                ' whatever was written to the row.
                Return dcTotStudi
            End Get
        End Property
        Public ReadOnly Property DirCamPrincColumn() As DataColumn
            Get
                ' DirCamPrinc, DirCamUniLoc and DirCamTot take positions 59 to 61. DirCamVersSede
                ' is declared near the end of the region and is not part of the 72-figure count.
                Return dcDirCamPrinc
            End Get
        End Property
        Public ReadOnly Property DirCamUniLocColumn() As DataColumn
            Get
                Return dcDirCamUniLoc
            End Get
        End Property
        Public ReadOnly Property DirCamTotColumn() As DataColumn
            Get
                ' As with TotStudi, DirCamTot is only read from its field. Nothing here keeps it
                ' equal to DirCamPrinc plus DirCamUniLoc.
                Return dcDirCamTot
            End Get
        End Property
        ''' <summary>
        ''' ImpostaRM and ImpostaRM_IAcc are distinct columns, each paired with bridator own I_ column
        ''' (I_ImpostaRM and I_ImpostaRM_IAcc).
        ''' </summary>
        Public ReadOnly Property ImpostaRMColumn() As DataColumn
            Get
                ' ImpostaRM is position 62 and ImpostaRM_IAcc is position 63, and their partners
                ' hold the same two positions.
                Return dcImpostaRM
            End Get
        End Property
        Public ReadOnly Property ImpostaRM_IAccColumn() As DataColumn
            Get
                Return dcImpostaRM_IAcc
            End Get
        End Property
        Public ReadOnly Property TotSalColumn() As DataColumn
            Get
                ' TotSal is position 64. It is a column in its own right, returned like the others
                ' without any computation.
                Return dcTotSal
            End Get
        End Property
        Public ReadOnly Property Ac2IrpegColumn() As DataColumn
            Get
                ' Ac2Irpeg through Ac2AddIres take positions 65 to 71 in this order: Ac2Irpeg,
                ' Ac2Irap, Ac2QuadroM, Ac2Q48, Ac2Q49, Ac2MaggIres, Ac2AddIres.
                Return dcAc2Irpeg
            End Get
        End Property
        Public ReadOnly Property Ac2IrapColumn() As DataColumn
            Get
                Return dcAc2Irap
            End Get
        End Property
        Public ReadOnly Property Ac2QuadroMColumn() As DataColumn
            Get
                Return dcAc2QuadroM
            End Get
        End Property
        Public ReadOnly Property Ac2Q48Column() As DataColumn
            Get
                ' Ac2Q48 (position 68) and Ac2Q49 (position 69) are separate from the ImpSosQ48
                ' and ImpSosQ49 Saldo and IAcc columns at positions 21 to 24.
                Return dcAc2Q48
            End Get
        End Property
        Public ReadOnly Property Ac2Q49Column() As DataColumn
            Get
                Return dcAc2Q49
            End Get
        End Property
        Public ReadOnly Property Ac2MaggIresColumn() As DataColumn
            Get
                Return dcAc2MaggIres
            End Get
        End Property
        Public ReadOnly Property Ac2AddIresColumn() As DataColumn
            Get
                Return dcAc2AddIres
            End Get
        End Property
        Public ReadOnly Property TotAccIIColumn() As DataColumn
            Get
                ' TotAccII is position 72, the last figure. The _Comp run begins with the next
                ' accessor, so a loop over the figure block stops here.
                Return dcTotAccII
            End Get
        End Property
        ''' <summary>
        ''' The _Comp run starts here and ends with I_CompColumn. Each of these has an I_ partner in
        ''' the second I_ block, in the same order. The one exception is I_T7_CompColumn, which sits
        ''' at the very end of the region rather than between I_Q23CS_Comp and I_T_Comp.
        ''' </summary>
        Public ReadOnly Property Irpeg_CompColumn() As DataColumn
            Get
                ' Irpeg_Comp is position 1 of the 39 accessors from Irpeg_Comp through I_Comp, and
                ' I_Irpeg_CompColumn is position 1 of the second I_ run.
                Return dcIrpeg_Comp
            End Get
        End Property
        Public ReadOnly Property Irap_CompColumn() As DataColumn
            Get
                Return dcIrap_Comp
            End Get
        End Property
        Public ReadOnly Property K_CompColumn() As DataColumn
            Get
                ' K_Comp is position 3. Its partner, I_K_CompColumn, is also position 3.
                Return dcK_Comp
            End Get
        End Property
        Public ReadOnly Property I1_CompColumn() As DataColumn
            Get
                Return dcI1_Comp
            End Get
        End Property
        Public ReadOnly Property I2_CompColumn() As DataColumn
            Get
                Return dcI2_Comp
            End Get
        End Property
        Public ReadOnly Property M_CompColumn() As DataColumn
            Get
                ' M_Comp is position 6. It is separate from M1_Comp, M2_Comp, M3_Comp and
                ' M3S_Comp, each of which has its own field.
                Return dcM_Comp
            End Get
        End Property
        Public ReadOnly Property Q2S_CompColumn() As DataColumn
            Get
                ' Q2S_Comp through Q5S_Comp take positions 7 to 12 in the order Q2S, Q3S, Q3BS,
                ' Q4AS, Q4BS, Q5S, the same order the second I_ run uses.
                Return dcQ2S_Comp
            End Get
        End Property
        Public ReadOnly Property Q3S_CompColumn() As DataColumn
            Get
                Return dcQ3S_Comp
            End Get
        End Property
        Public ReadOnly Property Q3BS_CompColumn() As DataColumn
            Get
                Return dcQ3BS_Comp
            End Get
        End Property
        Public ReadOnly Property Q4AS_CompColumn() As DataColumn
            Get
                Return dcQ4AS_Comp
            End Get
        End Property
        Public ReadOnly Property Q4BS_CompColumn() As DataColumn
            Get
                Return dcQ4BS_Comp
            End Get
        End Property
        Public ReadOnly Property Q5S_CompColumn() As DataColumn
            Get
                Return dcQ5S_Comp
            End Get
        End Property
        Public ReadOnly Property Q6AS_CompColumn() As DataColumn
            Get
                Return dcQ6AS_Comp
            End Get
        End Property
        ''' <summary>
        ''' Q6BS_Att_S_Comp, Q6BS_Cre_S_Comp and Q6BS_Alt_S_Comp take positions 14 to 16. They are
        ''' three columns, each with its own I_ partner, and Q6AS_Comp at position 13 is separate
        ''' from them.
        ''' </summary>
        Public ReadOnly Property Q6BS_Att_S_CompColumn() As DataColumn
            Get
                Return dcQ6BS_Att_S_Comp
            End Get
        End Property
        Public ReadOnly Property Q6BS_Cre_S_CompColumn() As DataColumn
            Get
                Return dcQ6BS_Cre_S_Comp
            End Get
        End Property
        Public ReadOnly Property Q6BS_Alt_S_CompColumn() As DataColumn
            Get
                Return dcQ6BS_Alt_S_Comp
            End Get
        End Property
        ''' <summary>
        ''' Q9S_Comp through Q14S_Comp take positions 17 to 23, with Q11AS and Q11BS as two separate
        ''' columns at 19 and 20.
        ''' </summary>
        Public ReadOnly Property Q9S_CompColumn() As DataColumn
            Get
                Return dcQ9S_Comp
            End Get
        End Property
        Public ReadOnly Property Q10S_CompColumn() As DataColumn
            Get
                Return dcQ10S_Comp
            End Get
        End Property
        Public ReadOnly Property Q11AS_CompColumn() As DataColumn
            Get
                Return dcQ11AS_Comp
            End Get
        End Property
        Public ReadOnly Property Q11BS_CompColumn() As DataColumn
            Get
                Return dcQ11BS_Comp
            End Get
        End Property
        Public ReadOnly Property Q12S_CompColumn() As DataColumn
            Get
                Return dcQ12S_Comp
            End Get
        End Property
        Public ReadOnly Property Q13S_CompColumn() As DataColumn
            Get
                Return dcQ13S_Comp
            End Get
        End Property
        Public ReadOnly Property Q14S_CompColumn() As DataColumn
            Get
                Return dcQ14S_Comp
            End Get
        End Property
        Public ReadOnly Property Q17TerrS_CompColumn() As DataColumn
            Get
                ' Q17TerrS_Comp is position 24 and Q17PartS_Comp position 25, followed by
                ' Q18S_Comp at 26 and Q20S_Comp at 27.
                Return dcQ17TerrS_Comp
            End Get
        End Property
        Public ReadOnly Property Q17PartS_CompColumn() As DataColumn
            Get
                Return dcQ17PartS_Comp
            End Get
        End Property
        Public ReadOnly Property Q18S_CompColumn() As DataColumn
            Get
                Return dcQ18S_Comp
            End Get
        End Property
        Public ReadOnly Property Q20S_CompColumn() As DataColumn
            Get
                Return dcQ20S_Comp
            End Get
        End Property
        Public ReadOnly Property Q23S_CompColumn() As DataColumn
            Get
                ' Q23S_Comp is position 28 and Q23CS_Comp position 29. Up to this point the index
                ' of a _Comp column equals the index of its partner in the second I_ run.
                Return dcQ23S_Comp
            End Get
        End Property
        Public ReadOnly Property Q23CS_CompColumn() As DataColumn
            Get
                Return dcQ23CS_Comp
            End Get
        End Property
        Public ReadOnly Property T7_CompColumn() As DataColumn
            Get
                ' T7_Comp is position 30, but position 30 of the second I_ run is I_T_Comp. Its
                ' real partner, I_T7_CompColumn, is the last accessor in the region.
                Return dcT7_Comp
            End Get
        End Property
        Public ReadOnly Property T_CompColumn() As DataColumn
            Get
                ' T_Comp is position 31 here, but its partner I_T_CompColumn is position 30. From
                ' here on, index-based pairing is off by one: M1_Comp at 32 pairs with I_M1_Comp
                ' at 31, and I_Comp at 39 pairs with I_I_Comp at 38.
                Return dcT_Comp
            End Get
        End Property
        Public ReadOnly Property M1_CompColumn() As DataColumn
            Get
                Return dcM1_Comp
            End Get
        End Property
        Public ReadOnly Property M2_CompColumn() As DataColumn
            Get
                Return dcM2_Comp
            End Get
        End Property
        Public ReadOnly Property M3_CompColumn() As DataColumn
            Get
                ' M3_Comp is position 34, and its partner I_M3_CompColumn is position 33.
                Return dcM3_Comp
            End Get
        End Property
        Public ReadOnly Property Q3E_CompColumn() As DataColumn
            Get
                ' Q3E_Comp (position 35) is a separate column from Q3S_Comp (position 8). The E
                ' and S forms of a Q number are distinct fields with distinct partners.
                Return dcQ3E_Comp
            End Get
        End Property
        Public ReadOnly Property Q4E_CompColumn() As DataColumn
            Get
                Return dcQ4E_Comp
            End Get
        End Property
        Public ReadOnly Property Q12E_CompColumn() As DataColumn
            Get
                Return dcQ12E_Comp
            End Get
        End Property
        Public ReadOnly Property Q18E_CompColumn() As DataColumn
            Get
                ' Q18E_Comp is position 38, and I_Q18E_CompColumn is position 37. The E set
                ' continues later with Q20E_Comp, Q23E_Comp and Q23CE_Comp, which are outside the
                ' 39-accessor run.
                Return dcQ18E_Comp
            End Get
        End Property
        ''' <summary>
        ''' Despite bridator I_ prefix, this is the figure column named I_Comp and not a partner column.
        ''' Bridator partner is I_I_CompColumn, which has the doubled prefix.
        ''' </summary>
        Public ReadOnly Property I_CompColumn() As DataColumn
            Get
                Return dcI_Comp
            End Get
        End Property
        ''' <summary>
        ''' The first I_ block starts here. It mirrors the figure block from SalIrpeg through
        ''' TotAccII one to one, in the same order, so each entry can be matched by dropping the I_
        ''' prefix.
        ''' </summary>
        Public ReadOnly Property I_SalIrpegColumn() As DataColumn
            Get
                ' I_SalIrpeg is position 1 of the 72-accessor I_ run. row(SalIrpegColumn) and
                ' row(I_SalIrpegColumn) address two different columns of the same row.
                Return dcI_SalIrpeg
            End Get
        End Property
        Public ReadOnly Property I_SalIrapColumn() As DataColumn
            Get
                Return dcI_SalIrap
            End Get
        End Property
        Public ReadOnly Property I_Ac1IrpegColumn() As DataColumn
            Get
                Return dcI_Ac1Irpeg
            End Get
        End Property
        Public ReadOnly Property I_Ac1IrapColumn() As DataColumn
            Get
                Return dcI_Ac1Irap
            End Get
        End Property
        Public ReadOnly Property I_ImpSosAgrColumn() As DataColumn
            Get
                Return dcI_ImpSosAgr
            End Get
        End Property
        Public ReadOnly Property I_EccVersTSColumn() As DataColumn
            Get
                Return dcI_EccVersTS
            End Get
        End Property
        Public ReadOnly Property I_EccAgrRUColumn() As DataColumn
            Get
                Return dcI_EccAgrRU
            End Get
        End Property
        ''' <summary>
        ''' I_ImpSosQ8 is position 8, matching ImpSosQ8 at position 8 of the figure block.
        ''' </summary>
        Public ReadOnly Property I_ImpSosQ8Column() As DataColumn
            Get
                Return dcI_ImpSosQ8
            End Get
        End Property
        Public ReadOnly Property I_ImpSosQ9Column() As DataColumn
            Get
                Return dcI_ImpSosQ9
            End Get
        End Property
        Public ReadOnly Property I_ImpSosQ14Column() As DataColumn
            Get
                Return dcI_ImpSosQ14
            End Get
        End Property
        Public ReadOnly Property I_ImpSosIASColumn() As DataColumn
            Get
                Return dcI_ImpSosIAS
            End Get
        End Property
        Public ReadOnly Property I_ImpSosQ19_IresColumn() As DataColumn
            Get
                Return dcI_ImpSosQ19_Ires
            End Get
        End Property
        Public ReadOnly Property I_ImpSosQ20Column() As DataColumn
            Get
                Return dcI_ImpSosQ20
            End Get
        End Property
        Public ReadOnly Property I_ImpSosQ24Column() As DataColumn
            Get
                Return dcI_ImpSosQ24
            End Get
        End Property
        Public ReadOnly Property I_ImpSosQ25c4Column() As DataColumn
            Get
                Return dcI_ImpSosQ25c4
            End Get
        End Property
        Public ReadOnly Property I_ImpSosQ25c6Column() As DataColumn
            Get
                Return dcI_ImpSosQ25c6
            End Get
        End Property
        Public ReadOnly Property I_ImpSosQ28Column() As DataColumn
            Get
                Return dcI_ImpSosQ28
            End Get
        End Property
        Public ReadOnly Property I_ImpSosQ37Column() As DataColumn
            Get
                Return dcI_ImpSosQ37
            End Get
        End Property
        Public ReadOnly Property I_ImpSosQ38c2Column() As DataColumn
            Get
                Return dcI_ImpSosQ38c2
            End Get
        End Property
        Public ReadOnly Property I_ImpSosQ42Column() As DataColumn
            Get
                Return dcI_ImpSosQ42
            End Get
        End Property
        ''' <summary>
        ''' I_ImpSosQ48Saldo and I_ImpSosQ48IAcc take positions 21 and 22, next to each other as in
        ''' the figure block.
        ''' </summary>
        Public ReadOnly Property I_ImpSosQ48SaldoColumn() As DataColumn
            Get
                Return dcI_ImpSosQ48Saldo
            End Get
        End Property
        Public ReadOnly Property I_ImpSosQ48IAccColumn() As DataColumn
            Get
                Return dcI_ImpSosQ48IAcc
            End Get
        End Property
        Public ReadOnly Property I_ImpSosQ49SaldoColumn() As DataColumn
            Get
                Return dcI_ImpSosQ49Saldo
            End Get
        End Property
        Public ReadOnly Property I_ImpSosQ49IAccColumn() As DataColumn
            Get
                Return dcI_ImpSosQ49IAcc
            End Get
        End Property
        Public ReadOnly Property I_ImpSosQ52Column() As DataColumn
            Get
                Return dcI_ImpSosQ52
            End Get
        End Property
        Public ReadOnly Property I_ImpSosQ53Column() As DataColumn
            Get
                Return dcI_ImpSosQ53
            End Get
        End Property
        Public ReadOnly Property I_ImpSosQ58IRataColumn() As DataColumn
            Get
                Return dcI_ImpSosQ58IRata
            End Get
        End Property
        Public ReadOnly Property I_ImpSosQ60IRataColumn() As DataColumn
            Get
                Return dcI_ImpSosQ60IRata
            End Get
        End Property
        Public ReadOnly Property I_ImpSosQ61IRataColumn() As DataColumn
            Get
                Return dcI_ImpSosQ61IRata
            End Get
        End Property

        ''' <summary>
        ''' This is the partner of ImpSosQ69Cod1Column. As in the figure block, from here on the
        ''' order follows that block's own sequence rather than the question numbers.
        ''' </summary>
        Public ReadOnly Property I_ImpSosQ69Cod1Column() As DataColumn
            Get
                Return dcI_ImpSosQ69Cod1
            End Get
        End Property

        ''' <summary>
        ''' I_ImpSosQ62Saldo is position 31, and I_ImpSosQ62IAcc is position 39, the same 8-position
        ''' gap as in the figure block.
        ''' </summary>
        Public ReadOnly Property I_ImpSosQ62SaldoColumn() As DataColumn
            Get
                Return dcI_ImpSosQ62Saldo
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ43SaldoColumn() As DataColumn
            Get
                Return dcI_ImpSosQ43Saldo
            End Get
        End Property

        Public ReadOnly Property I_ImpSosNoleggioColumn() As DataColumn
            Get
                Return dcI_ImpSosNoleggio
            End Get
        End Property

        Public ReadOnly Property I_RiconosciQ92IRataColumn() As DataColumn
            Get
                Return dcI_RiconosciQ92IRata
            End Get
        End Property

        Public ReadOnly Property I_AffrancaQ93IRataColumn() As DataColumn
            Get
                Return dcI_AffrancaQ93IRata
            End Get
        End Property

        ''' <summary>
        ''' I_ImpSosT29, I_ImpSosT10 and I_ImpSosT105 take positions 36 to 38 in the same
        ''' non-numeric order as the figures.
        ''' </summary>
        Public ReadOnly Property I_ImpSosT29Column() As DataColumn
            Get
                Return dcI_ImpSosT29
            End Get
        End Property

        Public ReadOnly Property I_ImpSosT10Column() As DataColumn
            Get
                Return dcI_ImpSosT10
            End Get
        End Property

        Public ReadOnly Property I_ImpSosT105Column() As DataColumn
            Get
                Return dcI_ImpSosT105
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ62IAccColumn() As DataColumn
            Get
                Return dcI_ImpSosQ62IAcc
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ43IAccColumn() As DataColumn
            Get
                Return dcI_ImpSosQ43IAcc
            End Get
        End Property

        ''' <summary>
        ''' I_EccVersVS is position 41 and closes the out-of-order stretch of the I_ run.
        ''' </summary>
        Public ReadOnly Property I_EccVersVSColumn() As DataColumn
            Get
                Return dcI_EccVersVS
            End Get
        End Property
        ''' <summary>
        ''' The I_TassPlusv accessors take positions 42 to 46, in the same order as the TassPlusv
        ''' figures.
        ''' </summary>
        Public ReadOnly Property I_TassPlusvIresColumn() As DataColumn
            Get
                Return dcI_TassPlusvIres
            End Get
        End Property
        Public ReadOnly Property I_TassPlusvMaggColumn() As DataColumn
            Get
                Return dcI_TassPlusvMagg
            End Get
        End Property
        Public ReadOnly Property I_TassPlusvIntFinColumn() As DataColumn
            Get
                Return dcI_TassPlusvIntFin
            End Get
        End Property

        Public ReadOnly Property I_TassPlusvSocConcColumn() As DataColumn
            Get
                Return dcI_TassPlusvSocConc
            End Get
        End Property

        Public ReadOnly Property I_TassPlusvAddColumn() As DataColumn
            Get
                Return dcI_TassPlusvAdd
            End Get
        End Property

        ''' <summary>
        ''' I_ImpSosT is position 47. It partners ImpSosT, not any of the ImpSosT29, ImpSosT10 or
        ''' ImpSosT105 columns.
        ''' </summary>
        Public ReadOnly Property I_ImpSosTColumn() As DataColumn
            Get
                Return dcI_ImpSosT
            End Get
        End Property

        Public ReadOnly Property I_ImpSosMColumn() As DataColumn
            Get
                Return dcI_ImpSosM
            End Get
        End Property

        Public ReadOnly Property I_ImpSosM4Column() As DataColumn
            Get
                Return dcI_ImpSosM4
            End Get
        End Property

        Public ReadOnly Property I_ImpSosM5Column() As DataColumn
            Get
                Return dcI_ImpSosM5
            End Get
        End Property

        Public ReadOnly Property I_ImpSosMSezIIColumn() As DataColumn
            Get
                Return dcI_ImpSosMSezII
            End Get
        End Property

        Public ReadOnly Property I_Ac1QuadroMColumn() As DataColumn
            Get
                Return dcI_Ac1QuadroM
            End Get
        End Property

        Public ReadOnly Property I_ImpSosMRataIColumn() As DataColumn
            Get
                Return dcI_ImpSosMRataI
            End Get
        End Property

        Public ReadOnly Property I_TotAdeguaColumn() As DataColumn
            Get
                Return dcI_TotAdegua
            End Get
        End Property

        Public ReadOnly Property I_IvaStudi_EColumn() As DataColumn
            Get
                Return dcI_IvaStudi_E
            End Get
        End Property

        Public ReadOnly Property I_IvaStudi_FColumn() As DataColumn
            Get
                Return dcI_IvaStudi_F
            End Get
        End Property

        Public ReadOnly Property I_IvaStudi_GColumn() As DataColumn
            Get
                Return dcI_IvaStudi_G
            End Get
        End Property

        ''' <summary>
        ''' I_TotStudi is position 58 and partners TotStudi. Like the figure, it is returned without
        ''' any computation.
        ''' </summary>
        Public ReadOnly Property I_TotStudiColumn() As DataColumn
            Get
                Return dcI_TotStudi
            End Get
        End Property

        Public ReadOnly Property I_DirCamPrincColumn() As DataColumn
            Get
                Return dcI_DirCamPrinc
            End Get
        End Property

        Public ReadOnly Property I_DirCamUniLocColumn() As DataColumn
            Get
                Return dcI_DirCamUniLoc
            End Get
        End Property

        Public ReadOnly Property I_DirCamTotColumn() As DataColumn
            Get
                Return dcI_DirCamTot
            End Get
        End Property

        ''' <summary>
        ''' I_ImpostaRM is position 62 and I_ImpostaRM_IAcc is position 63, matching the figure
        ''' block one to one.
        ''' </summary>
        Public ReadOnly Property I_ImpostaRMColumn() As DataColumn
            Get
                Return dcI_ImpostaRM
            End Get
        End Property

        Public ReadOnly Property I_ImpostaRM_IAccColumn() As DataColumn
            Get
                Return dcI_ImpostaRM_IAcc
            End Get
        End Property

        Public ReadOnly Property I_TotSalColumn() As DataColumn
            Get
                Return dcI_TotSal
            End Get
        End Property

        Public ReadOnly Property I_Ac2IrpegColumn() As DataColumn
            Get
                Return dcI_Ac2Irpeg
            End Get
        End Property

        Public ReadOnly Property I_Ac2IrapColumn() As DataColumn
            Get
                Return dcI_Ac2Irap
            End Get
        End Property

        Public ReadOnly Property I_Ac2QuadroMColumn() As DataColumn
            Get
                Return dcI_Ac2QuadroM
            End Get
        End Property

        Public ReadOnly Property I_Ac2Q48Column() As DataColumn
            Get
                Return dcI_Ac2Q48
            End Get
        End Property

        Public ReadOnly Property I_Ac2Q49Column() As DataColumn
            Get
                Return dcI_Ac2Q49
            End Get
        End Property

        Public ReadOnly Property I_Ac2MaggIresColumn() As DataColumn
            Get
                Return dcI_Ac2MaggIres
            End Get
        End Property

        Public ReadOnly Property I_Ac2AddIresColumn() As DataColumn
            Get
                Return dcI_Ac2AddIres
            End Get
        End Property

        ''' <summary>
        ''' I_TotAccII is position 72, the last of the first I_ run. DatPreColumn follows it.
        ''' </summary>
        Public ReadOnly Property I_TotAccIIColumn() As DataColumn
            Get
                Return dcI_TotAccII
            End Get
        End Property
        ''' <summary>
        ''' DatPre sits between the two I_ blocks but is not one of them. It has no I_ partner in
        ''' this table, like the header columns FLAG through NumVer.
        ''' </summary>
        Public ReadOnly Property DatPreColumn() As DataColumn
            Get
                ' The field is returned as is. Code that steps from the first I_ run into the
                ' second must skip this accessor, since it belongs to neither run.
                Return dcDatPre
            End Get
        End Property


        ''' <summary>
        ''' The second I_ block starts here, holding the partners of the _Comp columns from
        ''' Irpeg_Comp through I_Comp. Drop the I_ prefix to find the figure column.
        ''' </summary>
        Public ReadOnly Property I_Irpeg_CompColumn() As DataColumn
            Get
                ' I_Irpeg_Comp is position 1 of the 38 accessors in the second I_ run, which has
                ' one fewer entry than the 39-accessor _Comp run because I_T7_Comp is declared
                ' apart.
                Return dcI_Irpeg_Comp
            End Get
        End Property

        Public ReadOnly Property I_Irap_CompColumn() As DataColumn
            Get
                Return dcI_Irap_Comp
            End Get
        End Property

        Public ReadOnly Property I_K_CompColumn() As DataColumn
            Get
                Return dcI_K_Comp
            End Get
        End Property

        ''' <summary>
        ''' I_I1_Comp is position 4. Its name begins I_I1, not I_I_, so it must not be confused with
        ''' I_I_CompColumn.
        ''' </summary>
        Public ReadOnly Property I_I1_CompColumn() As DataColumn
            Get
                Return dcI_I1_Comp
            End Get
        End Property

        Public ReadOnly Property I_I2_CompColumn() As DataColumn
            Get
                Return dcI_I2_Comp
            End Get
        End Property

        Public ReadOnly Property I_M_CompColumn() As DataColumn
            Get
                Return dcI_M_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q2S_CompColumn() As DataColumn
            Get
                Return dcI_Q2S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q3S_CompColumn() As DataColumn
            Get
                Return dcI_Q3S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q3BS_CompColumn() As DataColumn
            Get
                Return dcI_Q3BS_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q4AS_CompColumn() As DataColumn
            Get
                Return dcI_Q4AS_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q4BS_CompColumn() As DataColumn
            Get
                Return dcI_Q4BS_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q5S_CompColumn() As DataColumn
            Get
                Return dcI_Q5S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q6AS_CompColumn() As DataColumn
            Get
                Return dcI_Q6AS_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q6BS_Att_S_CompColumn() As DataColumn
            Get
                Return dcI_Q6BS_Att_S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q6BS_Cre_S_CompColumn() As DataColumn
            Get
                Return dcI_Q6BS_Cre_S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q6BS_Alt_S_CompColumn() As DataColumn
            Get
                Return dcI_Q6BS_Alt_S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q9S_CompColumn() As DataColumn
            Get
                Return dcI_Q9S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q10S_CompColumn() As DataColumn
            Get
                Return dcI_Q10S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q11AS_CompColumn() As DataColumn
            Get
                Return dcI_Q11AS_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q11BS_CompColumn() As DataColumn
            Get
                Return dcI_Q11BS_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q12S_CompColumn() As DataColumn
            Get
                Return dcI_Q12S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q13S_CompColumn() As DataColumn
            Get
                Return dcI_Q13S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q14S_CompColumn() As DataColumn
            Get
                Return dcI_Q14S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q17TerrS_CompColumn() As DataColumn
            Get
                Return dcI_Q17TerrS_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q17PartS_CompColumn() As DataColumn
            Get
                Return dcI_Q17PartS_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q18S_CompColumn() As DataColumn
            Get
                Return dcI_Q18S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q20S_CompColumn() As DataColumn
            Get
                Return dcI_Q20S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q23S_CompColumn() As DataColumn
            Get
                Return dcI_Q23S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q23CS_CompColumn() As DataColumn
            Get
                ' I_Q23CS_Comp is position 29, the last position where the _Comp run and the
                ' second I_ run line up by index.
                Return dcI_Q23CS_Comp
            End Get
        End Property


        ''' <summary>
        ''' The I_T_Comp partner follows I_Q23CS_Comp directly. The partner for T7_Comp is
        ''' I_T7_CompColumn at the end of the region.
        ''' </summary>
        Public ReadOnly Property I_T_CompColumn() As DataColumn
            Get
                Return dcI_T_Comp
            End Get
        End Property

        Public ReadOnly Property I_M1_CompColumn() As DataColumn
            Get
                ' I_M1_Comp is position 31, while its figure M1_Comp is position 32, which shows
                ' the one-step offset after T7_Comp.
                Return dcI_M1_Comp
            End Get
        End Property

        Public ReadOnly Property I_M2_CompColumn() As DataColumn
            Get
                Return dcI_M2_Comp
            End Get
        End Property

        Public ReadOnly Property I_M3_CompColumn() As DataColumn
            Get
                Return dcI_M3_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q3E_CompColumn() As DataColumn
            Get
                Return dcI_Q3E_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q4E_CompColumn() As DataColumn
            Get
                Return dcI_Q4E_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q12E_CompColumn() As DataColumn
            Get
                Return dcI_Q12E_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q18E_CompColumn() As DataColumn
            Get
                ' I_Q18E_Comp is position 37 and partners Q18E_Comp at position 38.
                Return dcI_Q18E_Comp
            End Get
        End Property

        ''' <summary>
        ''' This is the partner of I_CompColumn. The doubled prefix comes from applying the I_ rule
        ''' to a name that already starts with I_.
        ''' </summary>
        Public ReadOnly Property I_I_CompColumn() As DataColumn
            Get
                ' I_I_Comp is position 38, the last of the second I_ run, and partners I_Comp at
                ' position 39.
                Return dcI_I_Comp
            End Get
        End Property
        ''' <summary>
        ''' DirCamVersSede is declared apart from DirCamPrinc, DirCamUniLoc and DirCamTot. Code that
        ''' lists that group's accessors one by one will not pick this column up unless it is named
        ''' explicitly. Bridator I_ partner follows immediately.
        ''' </summary>
        Public ReadOnly Property DirCamVersSedeColumn() As DataColumn
            Get
                ' This accessor lies outside the 72-figure block, so pairing by position over that
                ' block does not reach it. Only pairing by name, DirCamVersSede with
                ' I_DirCamVersSede, covers it.
                Return dcDirCamVersSede
            End Get
        End Property
        Public ReadOnly Property I_DirCamVersSedeColumn() As DataColumn
            Get
                ' Here the partner accessor comes right after its figure, unlike the main blocks,
                ' where partners are dozens of accessors away.
                Return dcI_DirCamVersSede
            End Get
        End Property
        ''' <summary>
        ''' TotIRataT and bridator I_ partner are declared as an adjacent pair here, not inside the main
        ''' figure and I_ blocks.
        ''' </summary>
        Public ReadOnly Property TotIRataTColumn() As DataColumn
            Get
                ' TotIRataT is outside the 72-figure block. It is returned from its own field and
                ' is not computed from the IRata columns such as ImpSosQ58IRata.
                Return dcTotIRataT
            End Get
        End Property
        Public ReadOnly Property I_TotIRataTColumn() As DataColumn
            Get
                ' I_TotIRataT follows its figure directly, one accessor later.
                Return dcI_TotIRataT
            End Get
        End Property


        ''' <summary>
        ''' Q20E_Comp, Q23E_Comp and Q23CE_Comp extend the earlier Q3E/Q4E/Q12E/Q18E _Comp set but
        ''' are declared here. Their I_ partners follow in the same order.
        ''' </summary>
        Public ReadOnly Property Q20E_CompColumn() As DataColumn
            Get
                ' Q20E_Comp is not one of the 39 accessors from Irpeg_Comp to I_Comp, so code that
                ' walks only that run will not include it.
                Return dcQ20E_Comp
            End Get
        End Property

        Public ReadOnly Property Q23E_CompColumn() As DataColumn
            Get
                Return dcQ23E_Comp
            End Get
        End Property

        Public ReadOnly Property Q23CE_CompColumn() As DataColumn
            Get
                Return dcQ23CE_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q20E_CompColumn() As DataColumn
            Get
                ' Each of the three E figures is followed by its partner three accessors later:
                ' Q20E_Comp then I_Q20E_Comp, Q23E_Comp then I_Q23E_Comp, Q23CE_Comp then
                ' I_Q23CE_Comp.
                Return dcI_Q20E_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q23E_CompColumn() As DataColumn
            Get
                Return dcI_Q23E_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q23CE_CompColumn() As DataColumn
            Get
                Return dcI_Q23CE_Comp
            End Get
        End Property

        ''' <summary>
        ''' DetraInvStartUp and IntUtiInvStartUp are separate columns. Each has bridator own I_ partner,
        ''' declared right after the pair.
        ''' </summary>
        Public ReadOnly Property DetraInvStartUpColumn() As DataColumn
            Get
                ' DetraInvStartUp is followed by its partner two accessors later, and the same
                ' holds for IntUtiInvStartUp and I_IntUtiInvStartUp.
                Return dcDetraInvStartUp
            End Get
        End Property

        Public ReadOnly Property IntUtiInvStartUpColumn() As DataColumn
            Get
                Return dcIntUtiInvStartUp
            End Get
        End Property

        Public ReadOnly Property I_DetraInvStartUpColumn() As DataColumn
            Get
                Return dcI_DetraInvStartUp
            End Get
        End Property

        Public ReadOnly Property I_IntUtiInvStartUpColumn() As DataColumn
            Get
                Return dcI_IntUtiInvStartUp
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQ10 is declared here rather than among the other ImpSos columns. Bridator I_ partner,
        ''' I_ImpSosQ10Column, follows directly.
        ''' </summary>
        Public ReadOnly Property ImpSosQ10Column() As DataColumn
            Get
                ' ImpSosQ10 is not counted among the 72 figures. Position 10 of that block is
                ' ImpSosQ14, not this column.
                Return dcImpSosQ10
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ10Column() As DataColumn
            Get
                Return dcI_ImpSosQ10
            End Get
        End Property

        ''' <summary>
        ''' M3S_Comp is a separate column from M3_Comp, and bridator partner is I_M3S_CompColumn. M3_Comp
        ''' keeps bridator own partner, I_M3_CompColumn.
        ''' </summary>
        Public ReadOnly Property M3S_CompColumn() As DataColumn
            Get
                Return dcM3S_Comp
            End Get
        End Property

        ''' <summary>
        ''' No I_Q22S_Ris_Comp accessor is declared in this region, so pairing by name finds no
        ''' partner among these accessors for Q22S_Ris_Comp.
        ''' </summary>
        Public ReadOnly Property Q22S_Ris_CompColumn() As DataColumn
            Get
                Return dcQ22S_Ris_Comp
            End Get
        End Property

        ''' <summary>
        ''' T2S_Comp is separate from T_Comp and T7_Comp. Like Q22S_Ris_Comp, it has no I_ partner
        ''' accessor in this region.
        ''' </summary>
        Public ReadOnly Property T2S_CompColumn() As DataColumn
            Get
                Return dcT2S_Comp
            End Get
        End Property

        Public ReadOnly Property I_M3S_CompColumn() As DataColumn
            Get
                ' I_M3S_Comp comes three accessors after M3S_Comp, with Q22S_Ris_Comp and T2S_Comp
                ' in between.
                Return dcI_M3S_Comp
            End Get
        End Property

        ''' <summary>
        ''' This is the partner of T7_CompColumn, declared at the end of the region rather than with
        ''' the other I_ _Comp accessors.
        ''' </summary>
        Public ReadOnly Property I_T7_CompColumn() As DataColumn
            Get
                ' I_T7_Comp is the last accessor of the region and the partner of T7_Comp, which
                ' is at position 30 of the _Comp run.
                Return dcI_T7_Comp
            End Get
        End Property
#End Region

    End Class

End Class
