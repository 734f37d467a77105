Partial Public Class ds760_003
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_003DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable


        ''' <summary>
        ''' Every property in this part only hands back the DataColumn held in bridator backing field.
        ''' None of them creates, checks or caches anything. If a field has not been assigned yet,
        ''' the caller gets Nothing, and the failure appears later: either a NullReferenceException,
        ''' or an ArgumentNullException when Nothing is passed to the DataRow indexer.
        ''' </summary>
        Public ReadOnly Property VarDimCod26Column() As DataColumn
            Get
                ' The returned column belongs to this table instance only. Passing it to a row of
                ' another _760_003DataTable, such as one in a copied data set, makes the DataRow
                ' indexer throw an ArgumentException, so take the column from the row's own table.
                Return Me.dcVarDimCod26
            End Get
        End Property


        ''' <summary>
        ''' Each VarDimCod accessor has a VarDimVal partner with the same numeric suffix. Match them
        ''' by that suffix, not by where they sit in the file.
        ''' </summary>
        Public ReadOnly Property VarDimVal26Column() As DataColumn
            Get
                ' ReadOnly only stops the field being replaced through this property. The
                ' DataColumn returned is the live column, so changing bridator Caption, DefaultValue,
                ' AllowDBNull or Expression changes it for every user of the table.
                Return Me.dcVarDimVal26
            End Get
        End Property


        ''' <summary>
        ''' The getter returns the same DataColumn object on every call until the field is
        ''' reassigned, so handlers can test identity: in a ColumnChanged handler, e.Column Is
        ''' VarDimCod27Column picks out writes to this cell and no other.
        ''' </summary>
        Public ReadOnly Property VarDimCod27Column() As DataColumn
            Get
                Return Me.dcVarDimCod27
            End Get
        End Property


        ''' <summary>
        ''' Reading row(VarDimVal27Column) gives an Object, and DBNull.Value for an empty cell. Call
        ''' row.IsNull(VarDimVal27Column) before casting, or the cast of DBNull throws
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property VarDimVal27Column() As DataColumn
            Get
                Return Me.dcVarDimVal27
            End Get
        End Property


        ''' <summary>
        ''' Cod and Val columns with the same suffix are independent cells. Writing VarDimCod28 does
        ''' not clear, copy or check VarDimVal28, so code that fills one of a pair must fill the
        ''' other itself.
        ''' </summary>
        Public ReadOnly Property VarDimCod28Column() As DataColumn
            Get
                Return Me.dcVarDimCod28
            End Get
        End Property


        ''' <summary>
        ''' If the column was marked AllowDBNull = False, assigning DBNull.Value through
        ''' row(VarDimVal28Column) throws NoNullAllowedException. The getter does not reveal that
        ''' setting, so read it from the returned column when in doubt.
        ''' </summary>
        Public ReadOnly Property VarDimVal28Column() As DataColumn
            Get
                Return Me.dcVarDimVal28
            End Get
        End Property


        ''' <summary>
        ''' The getter does not set or check ColumnName. DataTable.Select filters, DataView.Sort
        ''' strings and Columns("...") lookups match the ColumnName of the returned object, which
        ''' may differ from the property name.
        ''' </summary>
        Public ReadOnly Property VarDimCod29Column() As DataColumn
            Get
                Return Me.dcVarDimCod29
            End Get
        End Property


        Public ReadOnly Property VarDimVal29Column() As DataColumn
            Get
                Return Me.dcVarDimVal29
            End Get
        End Property


        ''' <summary>
        ''' When suffixes are walked, for example 26 to 34, a loop that builds property names from
        ''' the number misses 99 and hits 33 and 34 only if they exist. Listing the column objects
        ''' is more reliable.
        ''' </summary>
        Public ReadOnly Property VarDimCod30Column() As DataColumn
            Get
                Return Me.dcVarDimCod30
            End Get
        End Property


        Public ReadOnly Property VarDimVal30Column() As DataColumn
            Get
                Return Me.dcVarDimVal30
            End Get
        End Property


        ''' <summary>
        ''' Nothing in this getter checks which table the column belongs to. After Columns.Remove,
        ''' the field would still hold the removed column, and using it on a row of this table then
        ''' throws ArgumentException.
        ''' </summary>
        Public ReadOnly Property VarDimCod31Column() As DataColumn
            Get
                Return Me.dcVarDimCod31
            End Get
        End Property


        Public ReadOnly Property VarDimVal31Column() As DataColumn
            Get
                Return Me.dcVarDimVal31
            End Get
        End Property


        ''' <summary>
        ''' Suffix 32 is the last one in the 26 to 32 run declared together at the top of the table.
        ''' The run picks up again with 33 and 34 further down, after 99.
        ''' </summary>
        Public ReadOnly Property VarDimCod32Column() As DataColumn
            Get
                Return Me.dcVarDimCod32
            End Get
        End Property


        ''' <summary>
        ''' The written value is converted to the column's DataType on assignment. A value that
        ''' cannot be converted makes the DataRow setter throw, and the cell keeps its old content.
        ''' </summary>
        Public ReadOnly Property VarDimVal32Column() As DataColumn
            Get
                Return Me.dcVarDimVal32
            End Get
        End Property


        ''' <summary>
        ''' Suffix 99 is declared right after 32, while 33 and 34 come much further down.
        ''' Declaration order here says nothing about numeric order, so code that walks the VarDim
        ''' pairs must list bridator suffixes explicitly.
        ''' </summary>
        Public ReadOnly Property VarDimCod99Column() As DataColumn
            Get
                ' In this part the VarDim Cod/Val pairs cover ten suffixes: 26 through 32, 33, 34
                ' and 99. For example, a loop that stops at 34 skips pair 99, and a loop over 26
                ' to 99 without gaps looks for 64 suffixes that do not exist.
                Return Me.dcVarDimCod99
            End Get
        End Property


        ''' <summary>
        ''' For pair 99, read this column together with VarDimCod99Column from the same row. A row
        ''' in DataRowState.Added has no Original version, so row(VarDimVal99Column,
        ''' DataRowVersion.Original) throws VersionNotFoundException there.
        ''' </summary>
        Public ReadOnly Property VarDimVal99Column() As DataColumn
            Get
                Return Me.dcVarDimVal99
            End Get
        End Property


        ''' <summary>
        ''' AltreVarDimTOT and VarDimTOT are two separate accessors with separate fields, next to
        ''' the individual VarDim pairs. Nothing shown here ties their values to the pairs above.
        ''' </summary>
        Public ReadOnly Property AltreVarDimTOTColumn() As DataColumn
            Get
                ' A caller that compares AltreVarDimTOT with a sum of VarDimVal cells must decide
                ' how to treat DBNull in the addends. Casting each cell straight to a number
                ' throws on the first empty one.
                Return Me.dcAltreVarDimTOT
            End Get
        End Property


        Public ReadOnly Property VarDimTOTColumn() As DataColumn
            Get
                ' If this column carries an Expression, it is read-only and writing it throws. If
                ' it does not, any code may store a value that no longer matches the VarDim cells.
                Return Me.dcVarDimTOT
            End Get
        End Property


        Public ReadOnly Property SommaAlgColumn() As DataColumn
            Get
                ' SommaAlg sits next to the totals but has its own field. Its value is not built
                ' here from the VarDim, VarAum or RidSommaAlgCoop cells.
                Return Me.dcSommaAlg
            End Get
        End Property


        ''' <summary>
        ''' S100_c2 is declared before S100_c1. The getters do not depend on each other, so their
        ''' order has no effect.
        ''' </summary>
        Public ReadOnly Property S100_c2Column() As DataColumn
            Get
                ' An S100 cell is read and written through the column object, for example
                ' row(S100_c2Column) = value. This avoids a string lookup and any mismatch between
                ' the property name and the ColumnName.
                Return Me.dcS100_c2
            End Get
        End Property


        Public ReadOnly Property S100_c1Column() As DataColumn
            Get
                ' S100_c1 and S100_c2 are independent columns. Changing one raises ColumnChanging
                ' and ColumnChanged for that column only.
                Return Me.dcS100_c1
            End Get
        End Property


        ''' <summary>
        ''' ReddPart has _c1, _c2, _c3 and _TOT accessors, with RedPartAltroMin declared among them.
        ''' Note the single d in RedPart in that name; use it exactly as written when looking the
        ''' column up by name.
        ''' </summary>
        Public ReadOnly Property ReddPart_c1Column() As DataColumn
            Get
                ' ReddPart_c1 pairs by suffix with ReddPart_c2 and _c3. ReddPart_TOT is a separate
                ' column whose value is not derived from them by any code here.
                Return Me.dcReddPart_c1
            End Get
        End Property


        Public ReadOnly Property RedPartAltroMinColumn() As DataColumn
            Get
                ' Three look-alike names exist in this part: RedPartAltroMin with one d,
                ' ReddPartAltro with two, and the ReddPart_cN set. Each maps to its own field, so
                ' a typo reaches a different column or none.
                Return Me.dcRedPartAltroMin
            End Get
        End Property


        Public ReadOnly Property ReddPart_c2Column() As DataColumn
            Get
                Return Me.dcReddPart_c2
            End Get
        End Property


        Public ReadOnly Property ReddPart_c3Column() As DataColumn
            Get
                ' ReddPart_c3 has no PerdPart counterpart in this part. Code that handles ReddPart
                ' and PerdPart in parallel must stop at _c2 for PerdPart.
                Return Me.dcReddPart_c3
            End Get
        End Property


        Public ReadOnly Property ReddPart_TOTColumn() As DataColumn
            Get
                ' The TOT column is written only by whoever assigns it. A row can hold a
                ' ReddPart_TOT that differs from the sum of _c1, _c2 and _c3 without any error
                ' from the table.
                Return Me.dcReddPart_TOT
            End Get
        End Property


        ''' <summary>
        ''' PerdPart has only _c1, _c2 and _TOT. Do not assume the _c3 that exists for ReddPart.
        ''' </summary>
        Public ReadOnly Property PerdPart_c1Column() As DataColumn
            Get
                ' PerdPart_c1 is independent of ReddPart_c1. Reading either returns DBNull.Value
                ' for a cell that was never set, even when the other holds a value.
                Return Me.dcPerdPart_c1
            End Get
        End Property


        Public ReadOnly Property PerdPart_c2Column() As DataColumn
            Get
                Return Me.dcPerdPart_c2
            End Get
        End Property


        Public ReadOnly Property PerdPart_TOTColumn() As DataColumn
            Get
                ' PerdPart_TOT is the last of the three PerdPart accessors. Nothing here relates
                ' it to ReddPart_TOT or to PerditeNoComp.
                Return Me.dcPerdPart_TOT
            End Get
        End Property


        Public ReadOnly Property PerditeNoCompColumn() As DataColumn
            Get
                ' PerditeNoComp, ConPerdNoComp, ImpPerdNoComp, PerdNoCompIlliImpr and
                ' PerdNoCompPNIres are five separate columns in this part. Choose by exact name,
                ' since similar prefixes hide different fields.
                Return Me.dcPerditeNoComp
            End Get
        End Property


        ''' <summary>
        ''' ReddLordo has only a _c2 accessor in this part. Code that expects a _c1 for each _c2
        ''' finds none for ReddLordo.
        ''' </summary>
        Public ReadOnly Property ReddLordo_c2Column() As DataColumn
            Get
                Return Me.dcReddLordo_c2
            End Get
        End Property


        ''' <summary>
        ''' ErogLib_c1 has a twin ErogLib_c1Ires further down. Writing one leaves the other
        ''' unchanged, so code that keeps both in step must write both.
        ''' </summary>
        Public ReadOnly Property ErogLib_c1Column() As DataColumn
            Get
                Return Me.dcErogLib_c1
            End Get
        End Property


        Public ReadOnly Property ErogLib_c2Column() As DataColumn
            Get
                Return Me.dcErogLib_c2
            End Get
        End Property


        ''' <summary>
        ''' ProvEse_c1 and ProvEse_c2 each have a field. Only _c1 has an Ires twin in this part.
        ''' </summary>
        Public ReadOnly Property ProvEse_c1Column() As DataColumn
            Get
                Return Me.dcProvEse_c1
            End Get
        End Property


        Public ReadOnly Property ProvEse_c2Column() As DataColumn
            Get
                Return Me.dcProvEse_c2
            End Get
        End Property


        ''' <summary>
        ''' Reddito, Reddito_ENC_PF and AgevTerrTotReddito are separate columns despite the shared
        ''' word. A string search for Reddito also matches AvegTerrReddito_1 to _3.
        ''' </summary>
        Public ReadOnly Property RedditoColumn() As DataColumn
            Get
                Return Me.dcReddito
            End Get
        End Property


        ''' <summary>
        ''' PerdTrasfLim and PerdTrasfPiena are two cells, each with an Ires twin. Four fields in
        ''' all, none computed from another here.
        ''' </summary>
        Public ReadOnly Property PerdTrasfLimColumn() As DataColumn
            Get
                Return Me.dcPerdTrasfLim
            End Get
        End Property


        Public ReadOnly Property PerdTrasfPienaColumn() As DataColumn
            Get
                Return Me.dcPerdTrasfPiena
            End Get
        End Property


        ''' <summary>
        ''' ACE_SP, ACE_SPIres and RendACE are three unrelated fields as far as this code shows. A
        ''' search on the ACE prefix alone misses RendACE.
        ''' </summary>
        Public ReadOnly Property ACE_SPColumn() As DataColumn
            Get
                Return Me.dcACE_SP
            End Get
        End Property


        ''' <summary>
        ''' The getter has no side effect, so calling it inside a loop over rows costs only a field
        ''' read. Caching the result in a local is equivalent while the field is not reassigned.
        ''' </summary>
        Public ReadOnly Property ReddPerd_EncSpPfColumn() As DataColumn
            Get
                Return Me.dcReddPerd_EncSpPf
            End Get
        End Property


        ''' <summary>
        ''' ConiugalePF and ReddImprPF each have an Ires twin declared with the other Ires
        ''' accessors. Keep both members of a pair in mind when changing either column's settings.
        ''' </summary>
        Public ReadOnly Property ConiugalePFColumn() As DataColumn
            Get
                Return Me.dcConiugalePF
            End Get
        End Property


        Public ReadOnly Property ReddImprPFColumn() As DataColumn
            Get
                Return Me.dcReddImprPF
            End Get
        End Property


        ''' <summary>
        ''' ConReddMin and ImprReddMin are declared as a pair. Their Ires twins appear in the same
        ''' order later, which helps when matching them by eye.
        ''' </summary>
        Public ReadOnly Property ConReddMinColumn() As DataColumn
            Get
                Return Me.dcConReddMin
            End Get
        End Property


        Public ReadOnly Property ImprReddMinColumn() As DataColumn
            Get
                Return Me.dcImprReddMin
            End Get
        End Property


        ''' <summary>
        ''' ConPerdNoComp and ImpPerdNoComp have Ires twins but no PN variant here. Only
        ''' PerdNoCompPNIres carries PN, and it has no unsuffixed partner in this part.
        ''' </summary>
        Public ReadOnly Property ConPerdNoCompColumn() As DataColumn
            Get
                Return Me.dcConPerdNoComp
            End Get
        End Property


        Public ReadOnly Property ImpPerdNoCompColumn() As DataColumn
            Get
                Return Me.dcImpPerdNoComp
            End Get
        End Property


        ''' <summary>
        ''' PerditeAnno and PerditePrec are separate cells. Only PerditePrec has an Ires twin here.
        ''' </summary>
        Public ReadOnly Property PerditeAnnoColumn() As DataColumn
            Get
                Return Me.dcPerditeAnno
            End Get
        End Property


        Public ReadOnly Property PerditePrecColumn() As DataColumn
            Get
                Return Me.dcPerditePrec
            End Get
        End Property


        ''' <summary>
        ''' PerditeComp runs from _c1 to _c4, each with bridator own field.
        ''' </summary>
        Public ReadOnly Property PerditeComp_c1Column() As DataColumn
            Get
                ' The four PerditeComp columns are independent. A row can hold any mix of values
                ' and DBNull across _c1 to _c4.
                Return Me.dcPerditeComp_c1
            End Get
        End Property


        Public ReadOnly Property PerditeComp_c2Column() As DataColumn
            Get
                Return Me.dcPerditeComp_c2
            End Get
        End Property


        Public ReadOnly Property PerditeComp_c3Column() As DataColumn
            Get
                Return Me.dcPerditeComp_c3
            End Get
        End Property


        Public ReadOnly Property PerditeComp_c4Column() As DataColumn
            Get
                ' _c4 is the highest PerditeComp suffix in this part. A loop over 1 to 5 builds a
                ' name with no matching column.
                Return Me.dcPerditeComp_c4
            End Get
        End Property


        Public ReadOnly Property Reddito_ENC_PFColumn() As DataColumn
            Get
                ' Reddito_ENC_PF and ReddPerd_EncSpPf differ in casing of Enc as well as wording.
                ' Case-sensitive name lookups must copy each name exactly.
                Return Me.dcReddito_ENC_PF
            End Get
        End Property


        Public ReadOnly Property ReddTrustPNColumn() As DataColumn
            Get
                ' Before casting ReddTrustPN, check DataType on the returned column. The getter
                ' gives no hint of the stored type.
                Return Me.dcReddTrustPN
            End Get
        End Property


        Public ReadOnly Property RitNonUtilColumn() As DataColumn
            Get
                ' RitNonUtil here and RitNoUtil_Flag later differ in Non versus No. They are two
                ' separate fields, and searching for either spelling misses the other.
                Return Me.dcRitNonUtil
            End Get
        End Property


        Public ReadOnly Property RendACEColumn() As DataColumn
            Get
                ' RendACE sits outside the ACE_SP group in declaration order. Declaration order
                ' does not affect how the getters behave.
                Return Me.dcRendACE
            End Get
        End Property


        ''' <summary>
        ''' The AV_ accessors with a C2 suffix attach the suffix directly, with no underscore,
        ''' unlike the _c1/_c2 forms elsewhere. AV_EccTrasTrust has no suffix at all.
        ''' </summary>
        Public ReadOnly Property AV_CreFondC2Column() As DataColumn
            Get
                ' The three AV_Cre accessors (Fond, Estero, Altri) each return their own column.
                ' No getter here sums them.
                Return Me.dcAV_CreFondC2
            End Get
        End Property


        Public ReadOnly Property AV_CreEsteroC2Column() As DataColumn
            Get
                Return Me.dcAV_CreEsteroC2
            End Get
        End Property


        Public ReadOnly Property AV_CreAltriC2Column() As DataColumn
            Get
                Return Me.dcAV_CreAltriC2
            End Get
        End Property


        Public ReadOnly Property AV_RitC2Column() As DataColumn
            Get
                Return Me.dcAV_RitC2
            End Get
        End Property


        Public ReadOnly Property AV_EccTrasC2Column() As DataColumn
            Get
                Return Me.dcAV_EccTrasC2
            End Get
        End Property


        Public ReadOnly Property AV_AccTrasC2Column() As DataColumn
            Get
                Return Me.dcAV_AccTrasC2
            End Get
        End Property


        Public ReadOnly Property AV_EccTrasTrustColumn() As DataColumn
            Get
                ' AV_EccTrasTrust has no C2 suffix. Code that appends C2 to every AV_ name fails
                ' to find this one.
                Return Me.dcAV_EccTrasTrust
            End Get
        End Property


        ''' <summary>
        ''' From here to PerditePrecIres, each Ires-suffixed accessor parallels an unsuffixed one
        ''' declared earlier, such as ErogLib_c1 or ProvEse_c1, through a separate field. Pick the
        ''' suffix deliberately when reading or writing either one.
        ''' </summary>
        Public ReadOnly Property ErogLib_c1IresColumn() As DataColumn
            Get
                ' The Ires twin of ErogLib_c1. Only _c1 has an Ires form for ErogLib in this part.
                Return Me.dcErogLib_c1Ires
            End Get
        End Property


        Public ReadOnly Property ProvEse_c1IresColumn() As DataColumn
            Get
                Return Me.dcProvEse_c1Ires
            End Get
        End Property


        Public ReadOnly Property PerdTrasfLimIresColumn() As DataColumn
            Get
                Return Me.dcPerdTrasfLimIres
            End Get
        End Property


        Public ReadOnly Property PerdTrasfPienaIresColumn() As DataColumn
            Get
                ' PerdTrasfPienaIres returns its own field, not the unsuffixed PerdTrasfPiena
                ' column. Comparing the two objects with Is gives False.
                Return Me.dcPerdTrasfPienaIres
            End Get
        End Property


        Public ReadOnly Property ACE_SPIresColumn() As DataColumn
            Get
                Return Me.dcACE_SPIres
            End Get
        End Property


        Public ReadOnly Property ConiugalePFIresColumn() As DataColumn
            Get
                Return Me.dcConiugalePFIres
            End Get
        End Property


        Public ReadOnly Property ReddImprPFIresColumn() As DataColumn
            Get
                ' ReddImprPFIres keeps the PF letters before the Ires suffix. Build the name as
                ' the base name plus Ires, not by replacing PF.
                Return Me.dcReddImprPFIres
            End Get
        End Property


        Public ReadOnly Property ConReddMinIresColumn() As DataColumn
            Get
                Return Me.dcConReddMinIres
            End Get
        End Property


        Public ReadOnly Property ImprReddMinIresColumn() As DataColumn
            Get
                Return Me.dcImprReddMinIres
            End Get
        End Property


        Public ReadOnly Property ConPerdNoCompIresColumn() As DataColumn
            Get
                Return Me.dcConPerdNoCompIres
            End Get
        End Property


        Public ReadOnly Property ImpPerdNoCompIresColumn() As DataColumn
            Get
                Return Me.dcImpPerdNoCompIres
            End Get
        End Property


        Public ReadOnly Property PerditePrecIresColumn() As DataColumn
            Get
                ' PerditePrecIres closes the run of twelve Ires twins that starts with
                ' ErogLib_c1Ires. Each has a matching unsuffixed accessor earlier in this part.
                Return Me.dcPerditePrecIres
            End Get
        End Property


        ''' <summary>
        ''' ProvenienzaBil comes first, followed by the BILANCI_ accessors. TotAttivo, TotPassivo
        ''' and Quadratura are declared between them without the BILANCI_ prefix, so a search on
        ''' that prefix misses them.
        ''' </summary>
        Public ReadOnly Property ProvenienzaBilColumn() As DataColumn
            Get
                ' ProvenienzaBil sits just before the BILANCI_ block but lacks the prefix. Treat
                ' it as a separate cell, not a balance item.
                Return Me.dcProvenienzaBil
            End Get
        End Property


        Public ReadOnly Property BILANCI_Ric85Column() As DataColumn
            Get
                ' BILANCI_Ric85 and BILANCI_Ric are distinct columns. A prefix match on
                ' BILANCI_Ric returns both, so match the full name.
                Return Me.dcBILANCI_Ric85
            End Get
        End Property


        Public ReadOnly Property BILANCI_RicColumn() As DataColumn
            Get
                Return Me.dcBILANCI_Ric
            End Get
        End Property


        Public ReadOnly Property BILANCI_CostiDipColumn() As DataColumn
            Get
                ' BILANCI_CostiDip and BILANCI_Costi are separate. Nothing here makes one part of
                ' the other.
                Return Me.dcBILANCI_CostiDip
            End Get
        End Property


        Public ReadOnly Property BILANCI_CostiColumn() As DataColumn
            Get
                Return Me.dcBILANCI_Costi
            End Get
        End Property


        Public ReadOnly Property BILANCI_ImmImmatColumn() As DataColumn
            Get
                Return Me.dcBILANCI_ImmImmat
            End Get
        End Property


        Public ReadOnly Property BILANCI_FdoAmmortColumn() As DataColumn
            Get
                Return Me.dcBILANCI_FdoAmmort
            End Get
        End Property


        Public ReadOnly Property BILANCI_ImmMatColumn() As DataColumn
            Get
                Return Me.dcBILANCI_ImmMat
            End Get
        End Property


        Public ReadOnly Property BILANCI_ImmFinColumn() As DataColumn
            Get
                Return Me.dcBILANCI_ImmFin
            End Get
        End Property


        Public ReadOnly Property BILANCI_RimanenzeColumn() As DataColumn
            Get
                Return Me.dcBILANCI_Rimanenze
            End Get
        End Property


        Public ReadOnly Property BILANCI_CrClientiColumn() As DataColumn
            Get
                Return Me.dcBILANCI_CrClienti
            End Get
        End Property


        Public ReadOnly Property BILANCI_AltriCredColumn() As DataColumn
            Get
                Return Me.dcBILANCI_AltriCred
            End Get
        End Property


        Public ReadOnly Property BILANCI_AttFinNoImmColumn() As DataColumn
            Get
                Return Me.dcBILANCI_AttFinNoImm
            End Get
        End Property


        Public ReadOnly Property BILANCI_DispLiqColumn() As DataColumn
            Get
                Return Me.dcBILANCI_DispLiq
            End Get
        End Property


        Public ReadOnly Property BILANCI_RatRiscAttColumn() As DataColumn
            Get
                Return Me.dcBILANCI_RatRiscAtt
            End Get
        End Property


        Public ReadOnly Property TotAttivoColumn() As DataColumn
            Get
                ' TotAttivo follows the BILANCI_ items from ImmImmat to RatRiscAtt. The getter
                ' does not add them up, so whether the cell matches their sum depends on what
                ' writes it or on its Expression.
                Return Me.dcTotAttivo
            End Get
        End Property


        Public ReadOnly Property BILANCI_PN_InizColumn() As DataColumn
            Get
                ' BILANCI_PN_Iniz and BILANCI_PN are two columns. Both start the passive block
                ' that ends with TotPassivo.
                Return Me.dcBILANCI_PN_Iniz
            End Get
        End Property


        Public ReadOnly Property BILANCI_PNColumn() As DataColumn
            Get
                Return Me.dcBILANCI_PN
            End Get
        End Property


        Public ReadOnly Property BILANCI_FdoRiscColumn() As DataColumn
            Get
                Return Me.dcBILANCI_FdoRisc
            End Get
        End Property


        Public ReadOnly Property BILANCI_TFRColumn() As DataColumn
            Get
                Return Me.dcBILANCI_TFR
            End Get
        End Property


        Public ReadOnly Property BILANCI_DebEntro12Column() As DataColumn
            Get
                ' DebEntro12 and DebOltre12 are separate cells from DebFor and AltriDeb. Code that
                ' totals debts must list each one.
                Return Me.dcBILANCI_DebEntro12
            End Get
        End Property


        Public ReadOnly Property BILANCI_DebOltre12Column() As DataColumn
            Get
                Return Me.dcBILANCI_DebOltre12
            End Get
        End Property


        Public ReadOnly Property BILANCI_DebForColumn() As DataColumn
            Get
                Return Me.dcBILANCI_DebFor
            End Get
        End Property


        Public ReadOnly Property BILANCI_AltriDebColumn() As DataColumn
            Get
                Return Me.dcBILANCI_AltriDeb
            End Get
        End Property


        Public ReadOnly Property BILANCI_RatRiscPassColumn() As DataColumn
            Get
                Return Me.dcBILANCI_RatRiscPass
            End Get
        End Property


        Public ReadOnly Property TotPassivoColumn() As DataColumn
            Get
                ' TotPassivo mirrors TotAttivo on the passive side and, like it, is not computed
                ' by this getter.
                Return Me.dcTotPassivo
            End Get
        End Property


        Public ReadOnly Property QuadraturaColumn() As DataColumn
            Get
                ' Quadratura has its own field. This code derives no value for it from TotAttivo
                ' or TotPassivo, and a row can hold any value here.
                Return Me.dcQuadratura
            End Get
        End Property


        ''' <summary>
        ''' F118 has _c1_Tot and _c2_Tot, but plain _c3 to _c6. Name-based lookups must use each
        ''' name exactly as it stands.
        ''' </summary>
        Public ReadOnly Property F118_c1_TotColumn() As DataColumn
            Get
                ' F118_c1_Tot and F118_c2_Tot carry _Tot after the column number. A name built as
                ' F118_c1 finds no column in this part.
                Return Me.dcF118_c1_Tot
            End Get
        End Property


        Public ReadOnly Property F118_c2_TotColumn() As DataColumn
            Get
                Return Me.dcF118_c2_Tot
            End Get
        End Property


        Public ReadOnly Property F118_c3Column() As DataColumn
            Get
                ' From _c3 on, F118 drops the _Tot ending. The six F118 accessors use two name
                ' shapes.
                Return Me.dcF118_c3
            End Get
        End Property


        Public ReadOnly Property F118_c4Column() As DataColumn
            Get
                Return Me.dcF118_c4
            End Get
        End Property


        Public ReadOnly Property F118_c5Column() As DataColumn
            Get
                Return Me.dcF118_c5
            End Get
        End Property


        Public ReadOnly Property F118_c6Column() As DataColumn
            Get
                Return Me.dcF118_c6
            End Get
        End Property


        ''' <summary>
        ''' F119 and F120 each run from _c1 to _c7 with no _Tot form.
        ''' </summary>
        Public ReadOnly Property F119_c1Column() As DataColumn
            Get
                ' F119_c1 begins a run of seven plain accessors. F120 repeats the same shape right
                ' after.
                Return Me.dcF119_c1
            End Get
        End Property


        Public ReadOnly Property F119_c2Column() As DataColumn
            Get
                Return Me.dcF119_c2
            End Get
        End Property


        Public ReadOnly Property F119_c3Column() As DataColumn
            Get
                Return Me.dcF119_c3
            End Get
        End Property


        Public ReadOnly Property F119_c4Column() As DataColumn
            Get
                Return Me.dcF119_c4
            End Get
        End Property


        Public ReadOnly Property F119_c5Column() As DataColumn
            Get
                Return Me.dcF119_c5
            End Get
        End Property


        Public ReadOnly Property F119_c6Column() As DataColumn
            Get
                Return Me.dcF119_c6
            End Get
        End Property


        Public ReadOnly Property F119_c7Column() As DataColumn
            Get
                Return Me.dcF119_c7
            End Get
        End Property


        Public ReadOnly Property F120_c1Column() As DataColumn
            Get
                ' F120_c1 is independent of F119_c1. Matching suffixes across F119 and F120 does
                ' not link the cells.
                Return Me.dcF120_c1
            End Get
        End Property


        Public ReadOnly Property F120_c2Column() As DataColumn
            Get
                Return Me.dcF120_c2
            End Get
        End Property


        Public ReadOnly Property F120_c3Column() As DataColumn
            Get
                Return Me.dcF120_c3
            End Get
        End Property


        Public ReadOnly Property F120_c4Column() As DataColumn
            Get
                Return Me.dcF120_c4
            End Get
        End Property


        Public ReadOnly Property F120_c5Column() As DataColumn
            Get
                Return Me.dcF120_c5
            End Get
        End Property


        Public ReadOnly Property F120_c6Column() As DataColumn
            Get
                Return Me.dcF120_c6
            End Get
        End Property


        Public ReadOnly Property F120_c7Column() As DataColumn
            Get
                Return Me.dcF120_c7
            End Get
        End Property


        ''' <summary>
        ''' F121 comes in two parallel sets of three: NoTras, Tras and the unsuffixed F121, then the
        ''' same three with an Att ending.
        ''' </summary>
        Public ReadOnly Property F121_NoTrasColumn() As DataColumn
            Get
                ' F121_NoTras, F121_Tras and F121 form the first set of three. Each maps to its
                ' own field, with no Total here.
                Return Me.dcF121_NoTras
            End Get
        End Property


        Public ReadOnly Property F121_TrasColumn() As DataColumn
            Get
                Return Me.dcF121_Tras
            End Get
        End Property


        Public ReadOnly Property F121Column() As DataColumn
            Get
                ' F121 has no suffix and is a column of its own, not a prefix group. Searching for
                ' F121 by prefix also returns the five other F121 accessors.
                Return Me.dcF121
            End Get
        End Property


        Public ReadOnly Property F121_NoTrasAttColumn() As DataColumn
            Get
                Return Me.dcF121_NoTrasAtt
            End Get
        End Property


        Public ReadOnly Property F121_TrasAttColumn() As DataColumn
            Get
                Return Me.dcF121_TrasAtt
            End Get
        End Property


        Public ReadOnly Property F121AttColumn() As DataColumn
            Get
                ' F121Att ends the second set. The Att versions parallel NoTras, Tras and F121 but
                ' share no field with them.
                Return Me.dcF121Att
            End Get
        End Property


        Public ReadOnly Property F122_ROLResColumn() As DataColumn
            Get
                ' F122_ROLRes and F122_IntPass are independent. Nothing here limits one by the
                ' other.
                Return Me.dcF122_ROLRes
            End Get
        End Property


        Public ReadOnly Property F122_IntPassColumn() As DataColumn
            Get
                Return Me.dcF122_IntPass
            End Get
        End Property


        ''' <summary>
        ''' F122_IntPassDed_Flag and F122_IntPassDed are separate columns with separate fields.
        ''' </summary>
        Public ReadOnly Property F122_IntPassDed_FlagColumn() As DataColumn
            Get
                ' Check DataType on F122_IntPassDed_Flag before casting. The getter says nothing
                ' about whether the flag is Boolean, numeric or text.
                Return Me.dcF122_IntPassDed_Flag
            End Get
        End Property


        Public ReadOnly Property F122_IntPassDedColumn() As DataColumn
            Get
                Return Me.dcF122_IntPassDed
            End Get
        End Property


        Public ReadOnly Property F122_EccColumn() As DataColumn
            Get
                ' F122_Ecc closes the F122 accessors in this part. Its value is not derived from
                ' the others by this code.
                Return Me.dcF122_Ecc
            End Get
        End Property


        Public ReadOnly Property NumModECredColumn() As DataColumn
            Get
                ' NumModECred and NumModStrumFin begin the NumMod names. Others follow further
                ' down: NumModAccCeduto, NumModUtiliEst and NumModImpFam.
                Return Me.dcNumModECred
            End Get
        End Property


        Public ReadOnly Property NumModStrumFinColumn() As DataColumn
            Get
                Return Me.dcNumModStrumFin
            End Get
        End Property


        Public ReadOnly Property UnicoStpColumn() As DataColumn
            Get
                ' UnicoStp returns its field unchanged. Any meaning of the stored value lies with
                ' whoever writes it.
                Return Me.dcUnicoStp
            End Get
        End Property


        Public ReadOnly Property C10AltriCompNeg_PFColumn() As DataColumn
            Get
                ' C10AltriCompNeg_PF begins with a letter-and-number code rather than a word.
                ' String lookups must keep the C10 prefix and the _PF ending.
                Return Me.dcC10AltriCompNeg_PF
            End Get
        End Property


        ''' <summary>
        ''' VarAumCod35 and VarAumVal35 follow the same Cod/Val pairing by suffix as the VarDim
        ''' accessors, under a different prefix.
        ''' </summary>
        Public ReadOnly Property VarAumCod35Column() As DataColumn
            Get
                ' VarAum has a single Cod/Val pair in this part, suffix 35. Suffix 35 does not
                ' appear in the VarDim set.
                Return Me.dcVarAumCod35
            End Get
        End Property


        Public ReadOnly Property VarAumVal35Column() As DataColumn
            Get
                Return Me.dcVarAumVal35
            End Get
        End Property


        Public ReadOnly Property Aum_RidSommaAlgCoopColumn() As DataColumn
            Get
                ' Aum_RidSommaAlgCoop and Dim_RidSommaAlgCoop put Aum and Dim at the start rather
                ' than after Var. A search on VarAum or VarDim misses them.
                Return Me.dcAum_RidSommaAlgCoop
            End Get
        End Property


        Public ReadOnly Property Dim_RidSommaAlgCoopColumn() As DataColumn
            Get
                Return Me.dcDim_RidSommaAlgCoop
            End Get
        End Property


        ''' <summary>
        ''' VarDimCod33 and VarDimVal34 belong with the VarDim pairs at the top, even though they
        ''' are declared here.
        ''' </summary>
        Public ReadOnly Property VarDimCod33Column() As DataColumn
            Get
                ' VarDimCod33 belongs to the ten VarDim pairs listed at VarDimCod99. Code that
                ' walks only the top of the class will skip it.
                Return Me.dcVarDimCod33
            End Get
        End Property


        Public ReadOnly Property VarDimVal33Column() As DataColumn
            Get
                Return Me.dcVarDimVal33
            End Get
        End Property


        Public ReadOnly Property VarDimCod34Column() As DataColumn
            Get
                Return Me.dcVarDimCod34
            End Get
        End Property


        Public ReadOnly Property VarDimVal34Column() As DataColumn
            Get
                ' VarDimVal34 is the last VarDim accessor declared. Suffix 34 is the highest in
                ' the 26 to 34 run, but 99 lies above it.
                Return Me.dcVarDimVal34
            End Get
        End Property


        ''' <summary>
        ''' FabbStrumImp and AltriFabbImp carry only the even suffixes _c2 and _c4. The odd suffixes
        ''' _c1 and _c3 are under the Num names further down, so the four positions are split across
        ''' two name forms.
        ''' </summary>
        Public ReadOnly Property FabbStrumImp_c2Column() As DataColumn
            Get
                ' FabbStrumImp_c2 pairs with FabbStrumNum_c1, not with a FabbStrumImp_c1, which
                ' does not exist in this part.
                Return Me.dcFabbStrumImp_c2
            End Get
        End Property


        Public ReadOnly Property FabbStrumImp_c4Column() As DataColumn
            Get
                Return Me.dcFabbStrumImp_c4
            End Get
        End Property


        Public ReadOnly Property AltriFabbImp_c2Column() As DataColumn
            Get
                Return Me.dcAltriFabbImp_c2
            End Get
        End Property


        Public ReadOnly Property AltriFabbImp_c4Column() As DataColumn
            Get
                Return Me.dcAltriFabbImp_c4
            End Get
        End Property


        ''' <summary>
        ''' AgevTerr has three numbered blocks (_1, _2, _3), each made of Tipo, Stato, AnnDecor,
        ''' AnnRich and Pr. AgevTerrTotReddito follows them and has no number.
        ''' </summary>
        Public ReadOnly Property AgevTerrTipo_1Column() As DataColumn
            Get
                ' The first AgevTerr block is Tipo_1, Stato_1, AnnDecor_1, AnnRich_1 and Pr_1.
                ' Code handling one block should take all five with the same number.
                Return Me.dcAgevTerrTipo_1
            End Get
        End Property


        Public ReadOnly Property AgevTerrStato_1Column() As DataColumn
            Get
                Return Me.dcAgevTerrStato_1
            End Get
        End Property


        Public ReadOnly Property AgevTerrAnnDecor_1Column() As DataColumn
            Get
                Return Me.dcAgevTerrAnnDecor_1
            End Get
        End Property


        Public ReadOnly Property AgevTerrAnnRich_1Column() As DataColumn
            Get
                Return Me.dcAgevTerrAnnRich_1
            End Get
        End Property


        Public ReadOnly Property AgevTerrPr_1Column() As DataColumn
            Get
                Return Me.dcAgevTerrPr_1
            End Get
        End Property


        ''' <summary>
        ''' Block 2 has the same five accessors as block 1. Its fields are separate, so copying
        ''' block 1 to block 2 means writing five cells.
        ''' </summary>
        Public ReadOnly Property AgevTerrTipo_2Column() As DataColumn
            Get
                Return Me.dcAgevTerrTipo_2
            End Get
        End Property


        Public ReadOnly Property AgevTerrStato_2Column() As DataColumn
            Get
                Return Me.dcAgevTerrStato_2
            End Get
        End Property


        Public ReadOnly Property AgevTerrAnnDecor_2Column() As DataColumn
            Get
                Return Me.dcAgevTerrAnnDecor_2
            End Get
        End Property


        Public ReadOnly Property AgevTerrAnnRich_2Column() As DataColumn
            Get
                Return Me.dcAgevTerrAnnRich_2
            End Get
        End Property


        Public ReadOnly Property AgevTerrPr_2Column() As DataColumn
            Get
                Return Me.dcAgevTerrPr_2
            End Get
        End Property


        ''' <summary>
        ''' Block 3 is the last in this part. A loop over blocks 1 to 4 builds names with no
        ''' matching column.
        ''' </summary>
        Public ReadOnly Property AgevTerrTipo_3Column() As DataColumn
            Get
                Return Me.dcAgevTerrTipo_3
            End Get
        End Property


        Public ReadOnly Property AgevTerrStato_3Column() As DataColumn
            Get
                Return Me.dcAgevTerrStato_3
            End Get
        End Property


        Public ReadOnly Property AgevTerrAnnDecor_3Column() As DataColumn
            Get
                Return Me.dcAgevTerrAnnDecor_3
            End Get
        End Property


        Public ReadOnly Property AgevTerrAnnRich_3Column() As DataColumn
            Get
                Return Me.dcAgevTerrAnnRich_3
            End Get
        End Property


        Public ReadOnly Property AgevTerrPr_3Column() As DataColumn
            Get
                Return Me.dcAgevTerrPr_3
            End Get
        End Property


        Public ReadOnly Property AgevTerrTotRedditoColumn() As DataColumn
            Get
                ' AgevTerrTotReddito has no block number. It is not computed here from the
                ' AvegTerrReddito cells, which are spelled differently.
                Return Me.dcAgevTerrTotReddito
            End Get
        End Property


        ''' <summary>
        ''' The S-number in these names is part of the column name and is not derived from anything
        ''' here.
        ''' </summary>
        Public ReadOnly Property RicProv_S24Column() As DataColumn
            Get
                ' RicProv_S24 through SpeseCompNeg_S26 are three consecutive S-numbers. The
                ' numbers are part of each name and are not computed.
                Return Me.dcRicProv_S24
            End Get
        End Property


        Public ReadOnly Property RicProvAttIst_S25Column() As DataColumn
            Get
                Return Me.dcRicProvAttIst_S25
            End Get
        End Property


        Public ReadOnly Property SpeseCompNeg_S26Column() As DataColumn
            Get
                Return Me.dcSpeseCompNeg_S26
            End Get
        End Property


        Public ReadOnly Property RisAnteTrasf_S44Column() As DataColumn
            Get
                ' The S-numbers jump from S26 to S44 in this part. RisAnteTrasf_S44 starts the S44
                ' to S47 run.
                Return Me.dcRisAnteTrasf_S44
            End Get
        End Property


        Public ReadOnly Property RisDivCopPerd_S45Column() As DataColumn
            Get
                Return Me.dcRisDivCopPerd_S45
            End Get
        End Property


        Public ReadOnly Property RisSenzaOrigine_S46Column() As DataColumn
            Get
                Return Me.dcRisSenzaOrigine_S46
            End Get
        End Property


        Public ReadOnly Property RisConOrigine_S47Column() As DataColumn
            Get
                Return Me.dcRisConOrigine_S47
            End Get
        End Property


        Public ReadOnly Property NumModAccCedutoColumn() As DataColumn
            Get
                ' NumModAccCeduto and TotAccontoCeduto are declared next to each other. This code
                ' does not compute either from the other.
                Return Me.dcNumModAccCeduto
            End Get
        End Property


        Public ReadOnly Property TotAccontoCedutoColumn() As DataColumn
            Get
                Return Me.dcTotAccontoCeduto
            End Get
        End Property


        Public ReadOnly Property SpNewCostEsPrecColumn() As DataColumn
            Get
                ' The four SpNewCost columns (EsPrec, EsCorr, ImpDed, Residuo) are independent. No
                ' getter here sets Residuo from the others.
                Return Me.dcSpNewCostEsPrec
            End Get
        End Property


        Public ReadOnly Property SpNewCostEsCorrColumn() As DataColumn
            Get
                Return Me.dcSpNewCostEsCorr
            End Get
        End Property


        Public ReadOnly Property SpNewCostImpDedColumn() As DataColumn
            Get
                Return Me.dcSpNewCostImpDed
            End Get
        End Property


        Public ReadOnly Property SpNewCostResiduoColumn() As DataColumn
            Get
                Return Me.dcSpNewCostResiduo
            End Get
        End Property


        Public ReadOnly Property NumModUtiliEstColumn() As DataColumn
            Get
                Return Me.dcNumModUtiliEst
            End Get
        End Property


        Public ReadOnly Property TotUtiliDistribuitiColumn() As DataColumn
            Get
                ' TotUtiliDistribuiti follows NumModUtiliEst. Both are plain cells with their own
                ' fields.
                Return Me.dcTotUtiliDistribuiti
            End Get
        End Property


        Public ReadOnly Property TotCredRedditiColumn() As DataColumn
            Get
                ' TotCredRedditi, TotCredReddPN, TotCredUtiliDist and TotCredUtiliPN are four
                ' separate totals. None is derived in this code.
                Return Me.dcTotCredRedditi
            End Get
        End Property


        Public ReadOnly Property TotCredReddPNColumn() As DataColumn
            Get
                Return Me.dcTotCredReddPN
            End Get
        End Property


        Public ReadOnly Property TotCredUtiliDistColumn() As DataColumn
            Get
                Return Me.dcTotCredUtiliDist
            End Get
        End Property


        Public ReadOnly Property TotCredUtiliPNColumn() As DataColumn
            Get
                Return Me.dcTotCredUtiliPN
            End Get
        End Property


        ''' <summary>
        ''' TipoContratto has three variants, A, B and C, each with bridator own field.
        ''' </summary>
        Public ReadOnly Property PossessoDocColumn() As DataColumn
            Get
                ' PossessoDoc comes before the TipoContratto variants but has no tie to them in
                ' this code.
                Return Me.dcPossessoDoc
            End Get
        End Property


        Public ReadOnly Property TipoContrattoAColumn() As DataColumn
            Get
                ' TipoContrattoA, B and C are three cells. Setting one does not clear the others,
                ' so code that treats them as exclusive must enforce that itself.
                Return Me.dcTipoContrattoA
            End Get
        End Property


        Public ReadOnly Property TipoContrattoBColumn() As DataColumn
            Get
                Return Me.dcTipoContrattoB
            End Get
        End Property


        Public ReadOnly Property TipoContrattoCColumn() As DataColumn
            Get
                Return Me.dcTipoContrattoC
            End Get
        End Property


        Public ReadOnly Property CompPositiviColumn() As DataColumn
            Get
                ' CompPositivi and CompNegativi are separate. This code does not net one against
                ' the other.
                Return Me.dcCompPositivi
            End Get
        End Property


        Public ReadOnly Property CompNegativiColumn() As DataColumn
            Get
                Return Me.dcCompNegativi
            End Get
        End Property


        Public ReadOnly Property FlagPerditaIlliColumn() As DataColumn
            Get
                ' FlagPerditaIlli shares Illi with PerdNoCompIlliImpr, but they are two columns
                ' with no link here.
                Return Me.dcFlagPerditaIlli
            End Get
        End Property


        Public ReadOnly Property PerdNoCompPNIresColumn() As DataColumn
            Get
                ' PerdNoCompPNIres has the Ires ending but no unsuffixed partner in this part,
                ' unlike the twelve Ires twins above.
                Return Me.dcPerdNoCompPNIres
            End Get
        End Property


        ''' <summary>
        ''' These three accessors are spelled AvegTerr, not AgevTerr, so a search on the AgevTerr
        ''' prefix misses them. Use the spelling exactly as it stands.
        ''' </summary>
        Public ReadOnly Property AvegTerrReddito_1Column() As DataColumn
            Get
                ' The AvegTerrReddito suffixes _1 to _3 line up with the AgevTerr block numbers.
                ' The two spellings are separate sets of fields, and no code here links them.
                Return Me.dcAvegTerrReddito_1
            End Get
        End Property


        Public ReadOnly Property AvegTerrReddito_2Column() As DataColumn
            Get
                Return Me.dcAvegTerrReddito_2
            End Get
        End Property


        Public ReadOnly Property AvegTerrReddito_3Column() As DataColumn
            Get
                Return Me.dcAvegTerrReddito_3
            End Get
        End Property


        Public ReadOnly Property ReddPartAltroColumn() As DataColumn
            Get
                ' ReddPartAltro is spelled with two d's, unlike RedPartAltroMin. It is a column of
                ' its own, not a fourth ReddPart suffix.
                Return Me.dcReddPartAltro
            End Get
        End Property


        Public ReadOnly Property AttAgrColumn() As DataColumn
            Get
                ' AttAgr returns its field unchanged. Check DataType before casting.
                Return Me.dcAttAgr
            End Get
        End Property


        Public ReadOnly Property TotOnPasColumn() As DataColumn
            Get
                ' TotOnPas, TotOnPasDed and TotOnPasInd are three totals with separate fields.
                ' None is computed from the others here.
                Return Me.dcTotOnPas
            End Get
        End Property


        Public ReadOnly Property TotRicCompColumn() As DataColumn
            Get
                Return Me.dcTotRicComp
            End Get
        End Property


        Public ReadOnly Property TotRicNoTasColumn() As DataColumn
            Get
                Return Me.dcTotRicNoTas
            End Get
        End Property


        Public ReadOnly Property RappDedColumn() As DataColumn
            Get
                ' RappDed is read like any other cell. If it holds a ratio, nothing in this getter
                ' computes it from TotOnPas or TotRicComp.
                Return Me.dcRappDed
            End Get
        End Property


        Public ReadOnly Property TotOnPasDedColumn() As DataColumn
            Get
                Return Me.dcTotOnPasDed
            End Get
        End Property


        Public ReadOnly Property TotOnPasIndColumn() As DataColumn
            Get
                Return Me.dcTotOnPasInd
            End Get
        End Property


        Public ReadOnly Property FlagCod03Column() As DataColumn
            Get
                ' FlagCod03 carries its digits as part of the name. Don't build it from a number
                ' without the leading zero.
                Return Me.dcFlagCod03
            End Get
        End Property


        ''' <summary>
        ''' RipToQ has accessors for 29, 30 and 31 only.
        ''' </summary>
        Public ReadOnly Property RipToQ29Column() As DataColumn
            Get
                ' RipToQ29 to 31 share numbers with VarDim suffixes 29 to 31. Nothing here links
                ' them, so don't pair them by number.
                Return Me.dcRipToQ29
            End Get
        End Property


        Public ReadOnly Property RipToQ30Column() As DataColumn
            Get
                Return Me.dcRipToQ30
            End Get
        End Property


        Public ReadOnly Property RipToQ31Column() As DataColumn
            Get
                Return Me.dcRipToQ31
            End Get
        End Property


        Public ReadOnly Property FlagExArt118e123Column() As DataColumn
            Get
                ' FlagExArt118e123 and FlagArt96 are independent flags. Check each column's
                ' DataType before reading them as Boolean.
                Return Me.dcFlagExArt118e123
            End Get
        End Property


        Public ReadOnly Property FlagArt96Column() As DataColumn
            Get
                Return Me.dcFlagArt96
            End Get
        End Property


        ''' <summary>
        ''' These Num accessors hold the odd suffixes _c1 and _c3 that complete the even-numbered
        ''' Imp accessors declared earlier.
        ''' </summary>
        Public ReadOnly Property FabbStrumNum_c1Column() As DataColumn
            Get
                ' FabbStrumNum_c1 and _c3 fill the odd positions left by FabbStrumImp_c2 and _c4.
                ' Together the four cover _c1 to _c4 under two names.
                Return Me.dcFabbStrumNum_c1
            End Get
        End Property


        Public ReadOnly Property FabbStrumNum_c3Column() As DataColumn
            Get
                Return Me.dcFabbStrumNum_c3
            End Get
        End Property


        Public ReadOnly Property AltriFabbNum_c1Column() As DataColumn
            Get
                Return Me.dcAltriFabbNum_c1
            End Get
        End Property


        Public ReadOnly Property AltriFabbNum_c3Column() As DataColumn
            Get
                Return Me.dcAltriFabbNum_c3
            End Get
        End Property


        Public ReadOnly Property DatCessAttColumn() As DataColumn
            Get
                ' DatCessAtt returns its field as is. Read DataType to see whether it holds a date
                ' before casting.
                Return Me.dcDatCessAtt
            End Get
        End Property


        Public ReadOnly Property F49DiCuiColumn() As DataColumn
            Get
                ' F49DiCui and F49Bar are two cells with no numeric column suffix.
                Return Me.dcF49DiCui
            End Get
        End Property


        Public ReadOnly Property F49BarColumn() As DataColumn
            Get
                Return Me.dcF49Bar
            End Get
        End Property


        ''' <summary>
        ''' F52c5Man and F52c5 attach c5 with no underscore, unlike the _cN form used elsewhere.
        ''' F49DiCui and F49Bar likewise have no column suffix.
        ''' </summary>
        Public ReadOnly Property F52c5ManColumn() As DataColumn
            Get
                ' F52c5Man and F52c5 are separate fields. Writing one does not copy into or
                ' override the other.
                Return Me.dcF52c5Man
            End Get
        End Property


        Public ReadOnly Property F52c5Column() As DataColumn
            Get
                Return Me.dcF52c5
            End Get
        End Property


        Public ReadOnly Property NumModImpFamColumn() As DataColumn
            Get
                ' NumModImpFam is the last NumMod accessor in this part.
                Return Me.dcNumModImpFam
            End Get
        End Property


        Public ReadOnly Property RitNoUtil_FlagColumn() As DataColumn
            Get
                ' RitNoUtil_Flag is spelled with No, not Non. It does not share a field with
                ' RitNonUtil.
                Return Me.dcRitNoUtil_Flag
            End Get
        End Property


        Public ReadOnly Property PerdNoCompIlliImprColumn() As DataColumn
            Get
                ' PerdNoCompIlliImpr is a fifth PerdNoComp variant, kept apart from PerditeNoComp
                ' by its spelling.
                Return Me.dcPerdNoCompIlliImpr
            End Get
        End Property


        ''' <summary>
        ''' Each IAS item below has a _c1 and a _c2 accessor. Keep the two together when adding an
        ''' item, so the pairing by suffix still holds.
        ''' </summary>
        Public ReadOnly Property IASImmobili_c1Column() As DataColumn
            Get
                ' IASImmobili starts ten IAS items in this part (Immobili, AttiImmat, AltreAtt,
                ' Partec, AltreAttFin, ImpDiff, InvImm, Rim, Crediti, AttFin). Each has a _c1 and
                ' a _c2, twenty accessors in all.
                Return Me.dcIASImmobili_c1
            End Get
        End Property


        Public ReadOnly Property IASImmobili_c2Column() As DataColumn
            Get
                Return Me.dcIASImmobili_c2
            End Get
        End Property


        Public ReadOnly Property IASAttiImmat_c1Column() As DataColumn
            Get
                Return Me.dcIASAttiImmat_c1
            End Get
        End Property


        Public ReadOnly Property IASAttiImmat_c2Column() As DataColumn
            Get
                Return Me.dcIASAttiImmat_c2
            End Get
        End Property


        Public ReadOnly Property IASAltreAtt_c1Column() As DataColumn
            Get
                ' IASAltreAtt and IASAltreAttFin share a prefix. A prefix search on IASAltreAtt
                ' returns both pairs.
                Return Me.dcIASAltreAtt_c1
            End Get
        End Property


        Public ReadOnly Property IASAltreAtt_c2Column() As DataColumn
            Get
                Return Me.dcIASAltreAtt_c2
            End Get
        End Property


        Public ReadOnly Property IASPartec_c1Column() As DataColumn
            Get
                Return Me.dcIASPartec_c1
            End Get
        End Property


        Public ReadOnly Property IASPartec_c2Column() As DataColumn
            Get
                Return Me.dcIASPartec_c2
            End Get
        End Property


        Public ReadOnly Property IASAltreAttFin_c1Column() As DataColumn
            Get
                Return Me.dcIASAltreAttFin_c1
            End Get
        End Property


        Public ReadOnly Property IASAltreAttFin_c2Column() As DataColumn
            Get
                Return Me.dcIASAltreAttFin_c2
            End Get
        End Property


        Public ReadOnly Property IASImpDiff_c1Column() As DataColumn
            Get
                Return Me.dcIASImpDiff_c1
            End Get
        End Property


        Public ReadOnly Property IASImpDiff_c2Column() As DataColumn
            Get
                Return Me.dcIASImpDiff_c2
            End Get
        End Property


        Public ReadOnly Property IASInvImm_c1Column() As DataColumn
            Get
                ' IASInvImm_c1 pairs with IASInvImm_c2 by suffix. Neither is tied to the
                ' BILANCI_Imm columns by this code.
                Return Me.dcIASInvImm_c1
            End Get
        End Property


        Public ReadOnly Property IASInvImm_c2Column() As DataColumn
            Get
                Return Me.dcIASInvImm_c2
            End Get
        End Property


        Public ReadOnly Property IASRim_c1Column() As DataColumn
            Get
                Return Me.dcIASRim_c1
            End Get
        End Property


        Public ReadOnly Property IASRim_c2Column() As DataColumn
            Get
                Return Me.dcIASRim_c2
            End Get
        End Property


        Public ReadOnly Property IASCrediti_c1Column() As DataColumn
            Get
                Return Me.dcIASCrediti_c1
            End Get
        End Property


        Public ReadOnly Property IASCrediti_c2Column() As DataColumn
            Get
                Return Me.dcIASCrediti_c2
            End Get
        End Property


        Public ReadOnly Property IASAttFin_c1Column() As DataColumn
            Get
                Return Me.dcIASAttFin_c1
            End Get
        End Property


        Public ReadOnly Property IASAttFin_c2Column() As DataColumn
            Get
                ' IASAttFin_c2 closes the IAS run. IASAttFin and IASAltreAttFin are different
                ' items.
                Return Me.dcIASAttFin_c2
            End Get
        End Property


        ''' <summary>
        ''' FondiLiq and LavCorso follow the same _c1/_c2 pairing as the IAS items, without the IAS
        ''' prefix.
        ''' </summary>
        Public ReadOnly Property FondiLiq_c1Column() As DataColumn
            Get
                ' FondiLiq has its own pair of fields and is not linked to BILANCI_DispLiq here.
                Return Me.dcFondiLiq_c1
            End Get
        End Property


        Public ReadOnly Property FondiLiq_c2Column() As DataColumn
            Get
                Return Me.dcFondiLiq_c2
            End Get
        End Property


        Public ReadOnly Property LavCorso_c1Column() As DataColumn
            Get
                ' LavCorso_c1 and _c2 are the last _c1/_c2 pair before CapSociale.
                Return Me.dcLavCorso_c1
            End Get
        End Property


        Public ReadOnly Property LavCorso_c2Column() As DataColumn
            Get
                Return Me.dcLavCorso_c2
            End Get
        End Property


        ''' <summary>
        ''' CapSociale is the only item in this block that runs from _c1 to _c4. The items after it
        ''' (Riserve, UtiliEsPrec, UtiliEs, FinObblig, Banche) stop at _c2.
        ''' </summary>
        Public ReadOnly Property CapSociale_c1Column() As DataColumn
            Get
                ' CapSociale_c1 begins the only four-column item in this block. Loops that stop at
                ' _c2 miss _c3 and _c4.
                Return Me.dcCapSociale_c1
            End Get
        End Property


        Public ReadOnly Property CapSociale_c2Column() As DataColumn
            Get
                Return Me.dcCapSociale_c2
            End Get
        End Property


        Public ReadOnly Property CapSociale_c3Column() As DataColumn
            Get
                Return Me.dcCapSociale_c3
            End Get
        End Property


        Public ReadOnly Property CapSociale_c4Column() As DataColumn
            Get
                ' CapSociale_c4 is the highest suffix in this block. No other item here has a _c3
                ' or _c4.
                Return Me.dcCapSociale_c4
            End Get
        End Property


        Public ReadOnly Property Riserve_c1Column() As DataColumn
            Get
                ' Riserve_c1 and _c2 are plain cells. Nothing here adds them into CapSociale or
                ' UtiliEs.
                Return Me.dcRiserve_c1
            End Get
        End Property


        Public ReadOnly Property Riserve_c2Column() As DataColumn
            Get
                Return Me.dcRiserve_c2
            End Get
        End Property


        Public ReadOnly Property UtiliEsPrec_c1Column() As DataColumn
            Get
                Return Me.dcUtiliEsPrec_c1
            End Get
        End Property


        Public ReadOnly Property UtiliEsPrec_c2Column() As DataColumn
            Get
                Return Me.dcUtiliEsPrec_c2
            End Get
        End Property


        ''' <summary>
        ''' UtiliEs and UtiliEsPrec are two items. A prefix search on UtiliEs returns both.
        ''' </summary>
        Public ReadOnly Property UtiliEs_c1Column() As DataColumn
            Get
                Return Me.dcUtiliEs_c1
            End Get
        End Property


        Public ReadOnly Property UtiliEs_c2Column() As DataColumn
            Get
                Return Me.dcUtiliEs_c2
            End Get
        End Property


        Public ReadOnly Property FinObblig_c1Column() As DataColumn
            Get
                ' FinObblig_c1 pairs with FinObblig_c2 and with no other column.
                Return Me.dcFinObblig_c1
            End Get
        End Property


        Public ReadOnly Property FinObblig_c2Column() As DataColumn
            Get
                Return Me.dcFinObblig_c2
            End Get
        End Property


        Public ReadOnly Property Banche_c1Column() As DataColumn
            Get
                Return Me.dcBanche_c1
            End Get
        End Property


        Public ReadOnly Property Banche_c2Column() As DataColumn
            Get
                ' Banche_c2 is the last accessor in this part of the table. Its returned column,
                ' like every other here, is the live column shared by all code using the table.
                Return Me.dcBanche_c2
            End Get
        End Property


    End Class


End Class
