Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_040

    Inherits DataSetBase


    Partial Public Class _760_040DataTable

        Inherits DataTableBase
        Implements IEnumerable

#Region "Metodi di accesso"

        ''' <summary>
        ''' Each accessor returns the column object, not a value. Use it with a row's indexer, or to
        ''' name the column in expressions and constraints. A DataColumn from one table instance
        ''' cannot index the rows of another, including a clone, because the row indexer throws
        ''' ArgumentException for a column of another table.
        ''' </summary>
        Public ReadOnly Property IS30Column() As DataColumn
            Get
                ' Returns the field itself, so every call gives the same object and
                ' table.IS30Column Is table.IS30Column is True. Indexing a row with this object
                ' skips the name lookup that r("name") performs on each call.
                Return Me.dcIS30
            End Get
        End Property

        ''' <summary>
        ''' For a row r of this table, r(table.IS31Column) reads the current value.
        ''' r(table.IS31Column, DataRowVersion.Original) reads the value as of the last
        ''' AcceptChanges, and it throws VersionNotFoundException for a row still in the Added
        ''' state, which has no Original version.
        ''' </summary>
        Public ReadOnly Property IS31Column() As DataColumn
            Get
                Return Me.dcIS31
            End Get
        End Property

        ''' <summary>
        ''' A null cell comes back as DBNull.Value, not Nothing. Test
        ''' r.IsNull(table.AltRegImpostaColumn) before converting, because CDec(DBNull.Value) throws
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property AltRegImpostaColumn() As DataColumn
            Get
                Return Me.dcAltRegImposta
            End Get
        End Property

        ''' <summary>
        ''' Filter and aggregate strings take names, not column objects. table.Select(col.ColumnName
        ''' &amp; " &gt; 0") and table.Compute("Sum(" &amp; col.ColumnName &amp; ")", "") both work,
        ''' and Compute returns DBNull.Value when no row passes the filter.
        ''' </summary>
        Public ReadOnly Property AltRegTotImpoColumn() As DataColumn
            Get
                Return Me.dcAltRegTotImpo
            End Get
        End Property

        ''' <summary>
        ''' The object returned is the live schema column, not a snapshot. Setting its ReadOnly to
        ''' True makes every later write through r(col) throw ReadOnlyException, on all rows of this
        ''' table at once.
        ''' </summary>
        Public ReadOnly Property AltRegAccoRidColumn() As DataColumn
            Get
                Return Me.dcAltRegAccoRid
            End Get
        End Property

        ''' <summary>
        ''' Changing DataType on the returned column throws once the table holds rows. Any type
        ''' change has to happen before data is loaded.
        ''' </summary>
        Public ReadOnly Property OpzIrapBilColumn() As DataColumn
            Get
                Return Me.dcOpzIrapBil
            End Get
        End Property

        ''' <summary>
        ''' A DefaultValue set on this column affects only rows built afterwards by New_760_040Row.
        ''' Rows created earlier, attached or detached, keep the values they already had.
        ''' </summary>
        Public ReadOnly Property FlagOpzArt5bisColumn() As DataColumn
            Get
                Return Me.dcFlagOpzArt5bis
            End Get
        End Property

        ''' <summary>
        ''' Setting AllowDBNull to False on this column checks the existing rows at once and throws
        ''' if any of them holds DBNull here. After that, adding a new row with a null in this
        ''' column fails.
        ''' </summary>
        Public ReadOnly Property AnnoOpzArt5bisColumn() As DataColumn
            Get
                Return Me.dcAnnoOpzArt5bis
            End Get
        End Property

        ''' <summary>
        ''' Setting Unique to True adds a UniqueConstraint on this single column, separate from the
        ''' three-part key FindByKey uses. It throws immediately if two rows already share a value.
        ''' </summary>
        Public ReadOnly Property FlagIS35Column() As DataColumn
            Get
                Return Me.dcFlagIS35
            End Get
        End Property

        ''' <summary>
        ''' IS35Sez1 through IS35Cod5 form five numbered Sez/Cod pairs, ten columns in all. Writing
        ''' one slot leaves the other nine cells unchanged, so clearing the whole group takes one
        ''' write per column.
        ''' </summary>
        Public ReadOnly Property IS35Sez1Column() As DataColumn
            Get
                Return Me.dcIS35Sez1
            End Get
        End Property

        ''' <summary>
        ''' Ordinal gives this column's position in ItemArray, so
        ''' r.ItemArray(table.IS35Cod1Column.Ordinal) equals r(table.IS35Cod1Column). The position
        ''' shifts if an earlier column is removed or moved with SetOrdinal, while the accessor
        ''' keeps returning the same object.
        ''' </summary>
        Public ReadOnly Property IS35Cod1Column() As DataColumn
            Get
                Return Me.dcIS35Cod1
            End Get
        End Property

        ''' <summary>
        ''' r.SetColumnError(table.IS35Sez2Column, text) attaches a message to this one cell.
        ''' r.HasErrors then turns True, and r.GetColumnsInError includes this column until
        ''' r.ClearErrors runs.
        ''' </summary>
        Public ReadOnly Property IS35Sez2Column() As DataColumn
            Get
                Return Me.dcIS35Sez2
            End Get
        End Property

        ''' <summary>
        ''' In ColumnChanging and ColumnChanged handlers, the test e.Column Is table.IS35Cod2Column
        ''' identifies a change to this cell by reference. That test keeps working even if the
        ''' column's ColumnName is later changed.
        ''' </summary>
        Public ReadOnly Property IS35Cod2Column() As DataColumn
            Get
                Return Me.dcIS35Cod2
            End Get
        End Property

        Public ReadOnly Property IS35Sez3Column() As DataColumn
            Get
                Return Me.dcIS35Sez3
            End Get
        End Property

        ''' <summary>
        ''' Column.Table returns the table that owns the column. Comparing
        ''' table.IS35Cod3Column.Table with r.Table before indexing avoids the ArgumentException
        ''' thrown when a row is indexed with another table's column.
        ''' </summary>
        Public ReadOnly Property IS35Cod3Column() As DataColumn
            Get
                Return Me.dcIS35Cod3
            End Get
        End Property

        Public ReadOnly Property IS35Sez4Column() As DataColumn
            Get
                Return Me.dcIS35Sez4
            End Get
        End Property

        Public ReadOnly Property IS35Cod4Column() As DataColumn
            Get
                Return Me.dcIS35Cod4
            End Get
        End Property

        ''' <summary>
        ''' IS35Sez5 and IS35Cod5, which follow, close the five pairs. For a loop over slot n from 1
        ''' to 5, build an array of the ten accessors, because each slot is its own property.
        ''' </summary>
        Public ReadOnly Property IS35Sez5Column() As DataColumn
            Get
                Return Me.dcIS35Sez5
            End Get
        End Property

        Public ReadOnly Property IS35Cod5Column() As DataColumn
            Get
                Return Me.dcIS35Cod5
            End Get
        End Property

        ''' <summary>
        ''' If this column is given an Expression, it becomes computed. Writes through r(col) then
        ''' throw, and the value is recalculated from the columns named in the expression.
        ''' </summary>
        Public ReadOnly Property IS38TotColumn() As DataColumn
            Get
                Return Me.dcIS38Tot
            End Get
        End Property

        ''' <summary>
        ''' DataView sort strings also use ColumnName. A name with spaces or symbols must be
        ''' bracketed, for example "[" &amp; col.ColumnName &amp; "] DESC".
        ''' </summary>
        Public ReadOnly Property QuotaGeieISColumn() As DataColumn
            Get
                Return Me.dcQuotaGeieIS
            End Get
        End Property

        ''' <summary>
        ''' The GEIE stem also appears in UltDedGEIE_Rid, ValProdNet_GEIE_Rid and UltDedEsclGEIE_P.
        ''' Each of these is a distinct column, so writing one leaves the others unchanged.
        ''' </summary>
        Public ReadOnly Property UltDedGEIEISColumn() As DataColumn
            Get
                Return Me.dcUltDedGEIEIS
            End Get
        End Property

        ''' <summary>
        ''' This file has four accessors ending in ZFU: TotAgAccZFU, TotAgevZFU, DiffZFU and EccZFU.
        ''' They are separate columns with no link between them in this code.
        ''' </summary>
        Public ReadOnly Property TotAgAccZFUColumn() As DataColumn
            Get
                Return Me.dcTotAgAccZFU
            End Get
        End Property

        Public ReadOnly Property TotAgevZFUColumn() As DataColumn
            Get
                Return Me.dcTotAgevZFU
            End Get
        End Property

        ''' <summary>
        ''' CreAceIV, CreAceIII, CreAceII, CreAceI and CreAceCorr are five distinct columns,
        ''' declared in that order. The roman suffix is only part of the name, and no accessor here
        ''' chooses among them by number.
        ''' </summary>
        Public ReadOnly Property CreAceIVColumn() As DataColumn
            Get
                Return Me.dcCreAceIV
            End Get
        End Property

        Public ReadOnly Property CreAceIIIColumn() As DataColumn
            Get
                Return Me.dcCreAceIII
            End Get
        End Property

        Public ReadOnly Property CreAceIIColumn() As DataColumn
            Get
                Return Me.dcCreAceII
            End Get
        End Property

        Public ReadOnly Property CreAceIColumn() As DataColumn
            Get
                Return Me.dcCreAceI
            End Get
        End Property

        Public ReadOnly Property CreAceCorrColumn() As DataColumn
            Get
                Return Me.dcCreAceCorr
            End Get
        End Property

        ''' <summary>
        ''' In this file the Periodo group has four accessors, IV down to I, and the plain CreRes
        ''' group that follows has three, IV down to II. Code that walks both groups has to list
        ''' each accessor explicitly.
        ''' </summary>
        Public ReadOnly Property CreResIVPeriodoColumn() As DataColumn
            Get
                Return Me.dcCreResIVPeriodo
            End Get
        End Property

        Public ReadOnly Property CreResIIIPeriodoColumn() As DataColumn
            Get
                Return Me.dcCreResIIIPeriodo
            End Get
        End Property

        Public ReadOnly Property CreResIIPeriodoColumn() As DataColumn
            Get
                Return Me.dcCreResIIPeriodo
            End Get
        End Property

        Public ReadOnly Property CreResIPeriodoColumn() As DataColumn
            Get
                Return Me.dcCreResIPeriodo
            End Get
        End Property

        Public ReadOnly Property CreResIVColumn() As DataColumn
            Get
                Return Me.dcCreResIV
            End Get
        End Property

        Public ReadOnly Property CreResIIIColumn() As DataColumn
            Get
                Return Me.dcCreResIII
            End Get
        End Property

        Public ReadOnly Property CreResIIColumn() As DataColumn
            Get
                Return Me.dcCreResII
            End Get
        End Property

        ''' <summary>
        ''' ResPrecDichIS and ResPresDichIS, which follows, differ by a single letter. Swapping one
        ''' for the other still compiles and quietly reads or writes the wrong cell.
        ''' </summary>
        Public ReadOnly Property ResPrecDichISColumn() As DataColumn
            Get
                Return Me.dcResPrecDichIS
            End Get
        End Property

        Public ReadOnly Property ResPresDichISColumn() As DataColumn
            Get
                Return Me.dcResPresDichIS
            End Get
        End Property

        ''' <summary>
        ''' When the table is written with WriteXml, this column appears as an element named after
        ''' its ColumnName. Setting its ColumnMapping to MappingType.Hidden leaves it out of the
        ''' XML.
        ''' </summary>
        Public ReadOnly Property CreResUtiColumn() As DataColumn
            Get
                Return Me.dcCreResUti
            End Get
        End Property

        Public ReadOnly Property CreResDaRipColumn() As DataColumn
            Get
                Return Me.dcCreResDaRip
            End Get
        End Property

        ''' <summary>
        ''' Caption defaults to ColumnName. Setting Caption changes only the labels that bound
        ''' controls show, not the name that filters and Compute expect.
        ''' </summary>
        Public ReadOnly Property RecDedExtNegColumn() As DataColumn
            Get
                Return Me.dcRecDedExtNeg
            End Get
        End Property

        ''' <summary>
        ''' ValProdEsclPat/ValProdEsclDoc and PlusvEsclPat/PlusvEsclDoc form two Pat/Doc pairs of
        ''' separate columns. Updating one member of a pair does not touch the other.
        ''' </summary>
        Public ReadOnly Property ValProdEsclPatColumn() As DataColumn
            Get
                Return Me.dcValProdEsclPat
            End Get
        End Property

        Public ReadOnly Property ValProdEsclDocColumn() As DataColumn
            Get
                Return Me.dcValProdEsclDoc
            End Get
        End Property

        Public ReadOnly Property PlusvEsclPatColumn() As DataColumn
            Get
                Return Me.dcPlusvEsclPat
            End Get
        End Property

        Public ReadOnly Property PlusvEsclDocColumn() As DataColumn
            Get
                Return Me.dcPlusvEsclDoc
            End Get
        End Property

        ''' <summary>
        ''' A DataRelation built on this column needs a partner column from a table in the same
        ''' DataSet. A relation that links it to a table outside that DataSet throws when it is
        ''' created.
        ''' </summary>
        Public ReadOnly Property PatentAgevPrecColumn() As DataColumn
            Get
                Return Me.dcPatentAgevPrec
            End Get
        End Property

        Public ReadOnly Property PatentRecTassColumn() As DataColumn
            Get
                Return Me.dcPatentRecTass
            End Get
        End Property

        ''' <summary>
        ''' The four Cre190 accessors, EccPrDich, CompF24, CredUtilComp and CreCons, are separate
        ''' columns declared next to each other. Declaration order here has no effect on their
        ''' Ordinal values.
        ''' </summary>
        Public ReadOnly Property EccPrDichCre190Column() As DataColumn
            Get
                Return Me.dcEccPrDichCre190
            End Get
        End Property

        Public ReadOnly Property CompF24Cre190Column() As DataColumn
            Get
                Return Me.dcCompF24Cre190
            End Get
        End Property

        Public ReadOnly Property CredUtilCompCre190Column() As DataColumn
            Get
                Return Me.dcCredUtilCompCre190
            End Get
        End Property

        Public ReadOnly Property CreConsCre190Column() As DataColumn
            Get
                Return Me.dcCreConsCre190
            End Get
        End Property

        ''' <summary>
        ''' Calling r.BeginEdit before writing this and other columns defers row validation and the
        ''' RowChanged event until r.EndEdit runs. r.CancelEdit restores every value that was held
        ''' before BeginEdit.
        ''' </summary>
        Public ReadOnly Property ErroriContInteColumn() As DataColumn
            Get
                Return Me.dcErroriContInte
            End Get
        End Property

        Public ReadOnly Property MaggiorCreditoColumn() As DataColumn
            Get
                Return Me.dcMaggiorCredito
            End Get
        End Property

        ''' <summary>
        ''' Inside an edit opened by BeginEdit, r(table.TipoAiutoColumn, DataRowVersion.Proposed)
        ''' returns the pending value, while the Current version still returns the old one until
        ''' EndEdit.
        ''' </summary>
        Public ReadOnly Property TipoAiutoColumn() As DataColumn
            Get
                Return Me.dcTipoAiuto
            End Get
        End Property

        Public ReadOnly Property CodAiutoColumn() As DataColumn
            Get
                Return Me.dcCodAiuto
            End Get
        End Property

        ''' <summary>
        ''' CodRegBase, CodRegProg and CodReg are three different columns. Be sure to choose the
        ''' accessor whose exact name matches the cell you mean.
        ''' </summary>
        Public ReadOnly Property CodRegBaseColumn() As DataColumn
            Get
                Return Me.dcCodRegBase
            End Get
        End Property

        Public ReadOnly Property QuadroColumn() As DataColumn
            Get
                Return Me.dcQuadro
            End Get
        End Property

        Public ReadOnly Property TipoNormaColumn() As DataColumn
            Get
                Return Me.dcTipoNorma
            End Get
        End Property

        ''' <summary>
        ''' After table.RejectChanges, a Modified row reads its Original value here again, and a row
        ''' still in the Added state is removed from the table altogether.
        ''' </summary>
        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return Me.dcAnno
            End Get
        End Property

        Public ReadOnly Property NumeroColumn() As DataColumn
            Get
                Return Me.dcNumero
            End Get
        End Property

        Public ReadOnly Property ArticoloColumn() As DataColumn
            Get
                Return Me.dcArticolo
            End Get
        End Property

        Public ReadOnly Property EstensioneColumn() As DataColumn
            Get
                Return Me.dcEstensione
            End Get
        End Property

        ''' <summary>
        ''' Comma_Num, Comma_Est and Comma_Let are three columns. The underscore is part of each
        ''' accessor's name, as it is in the other underscored accessors in this file.
        ''' </summary>
        Public ReadOnly Property Comma_NumColumn() As DataColumn
            Get
                Return Me.dcComma_Num
            End Get
        End Property

        Public ReadOnly Property Comma_EstColumn() As DataColumn
            Get
                Return Me.dcComma_Est
            End Get
        End Property

        Public ReadOnly Property Comma_LetColumn() As DataColumn
            Get
                Return Me.dcComma_Let
            End Get
        End Property

        Public ReadOnly Property CodCarColumn() As DataColumn
            Get
                Return Me.dcCodCar
            End Get
        End Property

        Public ReadOnly Property CodForGiuColumn() As DataColumn
            Get
                Return Me.dcCodForGiu
            End Get
        End Property

        ''' <summary>
        ''' Assigning r.ItemArray = values fills cells by Ordinal, not by accessor order. An array
        ''' built in the order these properties are declared fills the wrong cells whenever the two
        ''' orders differ.
        ''' </summary>
        Public ReadOnly Property DimImpresaColumn() As DataColumn
            Get
                Return Me.dcDimImpresa
            End Get
        End Property

        Public ReadOnly Property CodAttColumn() As DataColumn
            Get
                Return Me.dcCodAtt
            End Get
        End Property

        Public ReadOnly Property SettoreColumn() As DataColumn
            Get
                Return Me.dcSettore
            End Get
        End Property

        Public ReadOnly Property TipoSIEGColumn() As DataColumn
            Get
                Return Me.dcTipoSIEG
            End Get
        End Property

        ''' <summary>
        ''' A written value is converted to the column's DataType where possible. A string that
        ''' cannot be converted to a numeric DataType throws ArgumentException and leaves the cell
        ''' unchanged.
        ''' </summary>
        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return Me.dcImporto
            End Get
        End Property

        ''' <summary>
        ''' The NumMod accessors, for IS201, IS202, IS210, IS211, IS231 and IS240, are spread
        ''' through this list. Each returns its own column, and their spacing here says nothing
        ''' about their Ordinal positions.
        ''' </summary>
        Public ReadOnly Property NumModIS201Column() As DataColumn
            Get
                Return Me.dcNumModIS201
            End Get
        End Property

        ''' <summary>
        ''' Comparing DataIni with DataFin through the row indexer needs IsNull checks on both cells
        ''' first, because CDate(DBNull.Value) throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property DataIniColumn() As DataColumn
            Get
                Return Me.dcDataIni
            End Get
        End Property

        Public ReadOnly Property DataFinColumn() As DataColumn
            Get
                Return Me.dcDataFin
            End Get
        End Property

        Public ReadOnly Property CodRegProgColumn() As DataColumn
            Get
                Return Me.dcCodRegProg
            End Get
        End Property

        Public ReadOnly Property CodComColumn() As DataColumn
            Get
                Return Me.dcCodCom
            End Get
        End Property

        Public ReadOnly Property TipologiaCostiColumn() As DataColumn
            Get
                Return Me.dcTipologiaCosti
            End Get
        End Property

        Public ReadOnly Property CostiAgevColumn() As DataColumn
            Get
                Return Me.dcCostiAgev
            End Get
        End Property

        Public ReadOnly Property IntAiutoColumn() As DataColumn
            Get
                Return Me.dcIntAiuto
            End Get
        End Property

        Public ReadOnly Property ImpAiutoSpetColumn() As DataColumn
            Get
                Return Me.dcImpAiutoSpet
            End Get
        End Property

        Public ReadOnly Property TotImpSpetUltColumn() As DataColumn
            Get
                Return Me.dcTotImpSpetUlt
            End Get
        End Property

        Public ReadOnly Property AssImpUnicaColumn() As DataColumn
            Get
                Return Me.dcAssImpUnica
            End Get
        End Property

        ''' <summary>
        ''' ParIva1 through ParIva6 are six numbered columns. To loop over them, build
        ''' {t.ParIva1Column, …, t.ParIva6Column} and index rows with each element in turn.
        ''' </summary>
        Public ReadOnly Property ParIva1Column() As DataColumn
            Get
                Return Me.dcParIva1
            End Get
        End Property

        Public ReadOnly Property ParIva2Column() As DataColumn
            Get
                Return Me.dcParIva2
            End Get
        End Property

        Public ReadOnly Property ParIva3Column() As DataColumn
            Get
                Return Me.dcParIva3
            End Get
        End Property

        Public ReadOnly Property ParIva4Column() As DataColumn
            Get
                Return Me.dcParIva4
            End Get
        End Property

        Public ReadOnly Property ParIva5Column() As DataColumn
            Get
                Return Me.dcParIva5
            End Get
        End Property

        Public ReadOnly Property ParIva6Column() As DataColumn
            Get
                Return Me.dcParIva6
            End Get
        End Property

        Public ReadOnly Property NumModIS202Column() As DataColumn
            Get
                Return Me.dcNumModIS202
            End Get
        End Property

        ''' <summary>
        ''' AliCampione, ImpCampione, ImpCampioneUlt, TotAbbattimento and TotImpCampione sit side by
        ''' side, yet each is an independent column. A total stored in one is not updated when the
        ''' others change unless code writes it.
        ''' </summary>
        Public ReadOnly Property AliCampioneColumn() As DataColumn
            Get
                Return Me.dcAliCampione
            End Get
        End Property

        Public ReadOnly Property ImpCampioneColumn() As DataColumn
            Get
                Return Me.dcImpCampione
            End Get
        End Property

        Public ReadOnly Property ImpCampioneUltColumn() As DataColumn
            Get
                Return Me.dcImpCampioneUlt
            End Get
        End Property

        Public ReadOnly Property TotAbbattimentoColumn() As DataColumn
            Get
                Return Me.dcTotAbbattimento
            End Get
        End Property

        Public ReadOnly Property TotImpCampioneColumn() As DataColumn
            Get
                Return Me.dcTotImpCampione
            End Get
        End Property

        Public ReadOnly Property NumModIS210Column() As DataColumn
            Get
                Return Me.dcNumModIS210
            End Get
        End Property

        ''' <summary>
        ''' NumRighi1UltIS210 here, NumRighi1UltUnica and NumRighi1UltIS211 further down are three
        ''' separate columns. They differ only in the suffix after NumRighi1Ult.
        ''' </summary>
        Public ReadOnly Property NumRighi1UltIS210Column() As DataColumn
            Get
                Return Me.dcNumRighi1UltIS210
            End Get
        End Property

        Public ReadOnly Property NumModIS211Column() As DataColumn
            Get
                Return Me.dcNumModIS211
            End Get
        End Property

        Public ReadOnly Property CodAliCampioneColumn() As DataColumn
            Get
                Return Me.dcCodAliCampione
            End Get
        End Property

        ''' <summary>
        ''' ProdEuroCampione and ProdFranchiCampione form one Euro/Franchi pair. RipEuroCampione and
        ''' RipFranchiCampione, further down, are another pair of distinct columns.
        ''' </summary>
        Public ReadOnly Property ProdEuroCampioneColumn() As DataColumn
            Get
                Return Me.dcProdEuroCampione
            End Get
        End Property

        Public ReadOnly Property ProdFranchiCampioneColumn() As DataColumn
            Get
                Return Me.dcProdFranchiCampione
            End Get
        End Property

        ''' <summary>
        ''' ResPrecAllogSoc, CredImpAllogSoc and CredRipAllogSoc are three AllogSoc columns declared
        ''' together. Each must be read or written on its own.
        ''' </summary>
        Public ReadOnly Property ResPrecAllogSocColumn() As DataColumn
            Get
                Return Me.dcResPrecAllogSoc
            End Get
        End Property

        Public ReadOnly Property CredImpAllogSocColumn() As DataColumn
            Get
                Return Me.dcCredImpAllogSoc
            End Get
        End Property

        Public ReadOnly Property CredRipAllogSocColumn() As DataColumn
            Get
                Return Me.dcCredRipAllogSoc
            End Get
        End Property

        Public ReadOnly Property NumModIS231Column() As DataColumn
            Get
                Return Me.dcNumModIS231
            End Get
        End Property

        ''' <summary>
        ''' AmmCompVerCOVID and AmmCompCOVID_RIP231, further down, are different columns even though
        ''' their names overlap. Check the exact accessor name before using either.
        ''' </summary>
        Public ReadOnly Property AmmCompVerCOVIDColumn() As DataColumn
            Get
                Return Me.dcAmmCompVerCOVID
            End Get
        End Property

        Public ReadOnly Property NumRifTransfColumn() As DataColumn
            Get
                Return Me.dcNumRifTransf
            End Get
        End Property

        ''' <summary>
        ''' The IR accessors here and the _P accessors further down, IR21_P through IR27_P, are
        ''' distinct columns. Writing IR21Column leaves IR21_PColumn as it was, and the reverse
        ''' holds too.
        ''' </summary>
        Public ReadOnly Property IR20Column() As DataColumn
            Get
                Return Me.dcIR20
            End Get
        End Property

        Public ReadOnly Property IR21Column() As DataColumn
            Get
                Return Me.dcIR21
            End Get
        End Property

        ''' <summary>
        ''' IR21CalcImp is its own column, separate from IR21Column just above. A change to one does
        ''' not show up in the other.
        ''' </summary>
        Public ReadOnly Property IR21CalcImpColumn() As DataColumn
            Get
                Return Me.dcIR21CalcImp
            End Get
        End Property

        Public ReadOnly Property CreAceIRColumn() As DataColumn
            Get
                Return Me.dcCreAceIR
            End Get
        End Property

        Public ReadOnly Property CreAceIRResColumn() As DataColumn
            Get
                Return Me.dcCreAceIRRes
            End Get
        End Property

        ''' <summary>
        ''' IR22c2 and IR22c3 are two columns, and IR22c3_P later is a third. The c suffix is part
        ''' of each name only.
        ''' </summary>
        Public ReadOnly Property IR22c2Column() As DataColumn
            Get
                Return Me.dcIR22c2
            End Get
        End Property

        Public ReadOnly Property IR22c3Column() As DataColumn
            Get
                Return Me.dcIR22c3
            End Get
        End Property

        Public ReadOnly Property IR23Column() As DataColumn
            Get
                Return Me.dcIR23
            End Get
        End Property

        Public ReadOnly Property IR23ModColumn() As DataColumn
            Get
                Return Me.dcIR23Mod
            End Get
        End Property

        Public ReadOnly Property IR24Column() As DataColumn
            Get
                Return Me.dcIR24
            End Get
        End Property

        Public ReadOnly Property DiffZFUColumn() As DataColumn
            Get
                Return Me.dcDiffZFU
            End Get
        End Property

        Public ReadOnly Property IAccDovIRColumn() As DataColumn
            Get
                Return Me.dcIAccDovIR
            End Get
        End Property

        Public ReadOnly Property IAccVerIRColumn() As DataColumn
            Get
                Return Me.dcIAccVerIR
            End Get
        End Property

        Public ReadOnly Property IIAccDovIRColumn() As DataColumn
            Get
                Return Me.dcIIAccDovIR
            End Get
        End Property

        Public ReadOnly Property IIAccVerIRColumn() As DataColumn
            Get
                Return Me.dcIIAccVerIR
            End Get
        End Property

        Public ReadOnly Property CreRivAttiRecColumn() As DataColumn
            Get
                Return Me.dcCreRivAttiRec
            End Get
        End Property

        Public ReadOnly Property IR25VersF24Column() As DataColumn
            Get
                Return Me.dcIR25VersF24
            End Get
        End Property

        ''' <summary>
        ''' CodReg is the third Cod Reg column after CodRegBase and CodRegProg, and DesReg_Irap
        ''' follows it as a separate column.
        ''' </summary>
        Public ReadOnly Property CodRegColumn() As DataColumn
            Get
                Return Me.dcCodReg
            End Get
        End Property

        Public ReadOnly Property DesReg_IrapColumn() As DataColumn
            Get
                Return Me.dcDesReg_Irap
            End Get
        End Property

        Public ReadOnly Property IrapDaVersColumn() As DataColumn
            Get
                Return Me.dcIrapDaVers
            End Get
        End Property

        ''' <summary>
        ''' IR26 and IR27 here have counterparts IR26_P and IR27_P further down, and IR28Man and
        ''' IR28c3 between them are two more distinct IR28 columns.
        ''' </summary>
        Public ReadOnly Property IR26Column() As DataColumn
            Get
                Return Me.dcIR26
            End Get
        End Property

        Public ReadOnly Property IR27Column() As DataColumn
            Get
                Return Me.dcIR27
            End Get
        End Property

        Public ReadOnly Property IR28ManColumn() As DataColumn
            Get
                Return Me.dcIR28Man
            End Get
        End Property

        Public ReadOnly Property EccZFUColumn() As DataColumn
            Get
                Return Me.dcEccZFU
            End Get
        End Property

        Public ReadOnly Property IR28c3Column() As DataColumn
            Get
                Return Me.dcIR28c3
            End Get
        End Property

        Public ReadOnly Property IR29Column() As DataColumn
            Get
                Return Me.dcIR29
            End Get
        End Property

        Public ReadOnly Property IR30Column() As DataColumn
            Get
                Return Me.dcIR30
            End Get
        End Property

        ''' <summary>
        ''' IR31ParIva and IR31 are separate columns. Indexing a row with one never reaches the
        ''' other's cell.
        ''' </summary>
        Public ReadOnly Property IR31ParIvaColumn() As DataColumn
            Get
                Return Me.dcIR31ParIva
            End Get
        End Property

        Public ReadOnly Property IR31Column() As DataColumn
            Get
                Return Me.dcIR31
            End Get
        End Property

        Public ReadOnly Property UtiCreIrapColumn() As DataColumn
            Get
                Return Me.dcUtiCreIrap
            End Get
        End Property

        Public ReadOnly Property ModCompIntColumn() As DataColumn
            Get
                Return Me.dcModCompInt
            End Get
        End Property

        ''' <summary>
        ''' TotValProd_Rid and TotValProd_Rid_Flag are two columns. Writing the value column does
        ''' not set the _Flag column, and writing the flag does not set the value.
        ''' </summary>
        Public ReadOnly Property TotValProd_RidColumn() As DataColumn
            Get
                Return Me.dcTotValProd_Rid
            End Get
        End Property

        Public ReadOnly Property TotValProd_Rid_FlagColumn() As DataColumn
            Get
                Return Me.dcTotValProd_Rid_Flag
            End Get
        End Property

        Public ReadOnly Property Dedart11c1letta_RidColumn() As DataColumn
            Get
                Return Me.dcDedart11c1letta_Rid
            End Get
        End Property

        Public ReadOnly Property Dedart11c1aIC67_RidColumn() As DataColumn
            Get
                Return Me.dcDedart11c1aIC67_Rid
            End Get
        End Property

        Public ReadOnly Property DedCosPersDip_RidColumn() As DataColumn
            Get
                Return Me.dcDedCosPersDip_Rid
            End Get
        End Property

        Public ReadOnly Property DedRicercatori_RidColumn() As DataColumn
            Get
                Return Me.dcDedRicercatori_Rid
            End Get
        End Property

        Public ReadOnly Property DedCoopSoc_RidColumn() As DataColumn
            Get
                Return Me.dcDedCoopSoc_Rid
            End Get
        End Property

        Public ReadOnly Property ValProdEsSIIQ_RidColumn() As DataColumn
            Get
                Return Me.dcValProdEsSIIQ_Rid
            End Get
        End Property

        Public ReadOnly Property Dedart15c4_RidColumn() As DataColumn
            Get
                Return Me.dcDedart15c4_Rid
            End Get
        End Property

        Public ReadOnly Property DedContrCons_RidColumn() As DataColumn
            Get
                Return Me.dcDedContrCons_Rid
            End Get
        End Property

        Public ReadOnly Property UlterioreDed_RidColumn() As DataColumn
            Get
                Return Me.dcUlterioreDed_Rid
            End Get
        End Property

        Public ReadOnly Property UltDedGEIE_RidColumn() As DataColumn
            Get
                Return Me.dcUltDedGEIE_Rid
            End Get
        End Property

        Public ReadOnly Property ValProdNet_GEIE_RidColumn() As DataColumn
            Get
                Return Me.dcValProdNet_GEIE_Rid
            End Get
        End Property

        Public ReadOnly Property ValProdNet_RidColumn() As DataColumn
            Get
                Return Me.dcValProdNet_Rid
            End Get
        End Property

        Public ReadOnly Property Esonero_RidColumn() As DataColumn
            Get
                Return Me.dcEsonero_Rid
            End Get
        End Property

        Public ReadOnly Property ReddMin_RidColumn() As DataColumn
            Get
                Return Me.dcReddMin_Rid
            End Get
        End Property

        ''' <summary>
        ''' RetrSomme and IntPass each come as a _Cont_Rid column and a _Rid column, giving four
        ''' separate cells for the two stems.
        ''' </summary>
        Public ReadOnly Property RetrSomme_Cont_RidColumn() As DataColumn
            Get
                Return Me.dcRetrSomme_Cont_Rid
            End Get
        End Property

        Public ReadOnly Property RetrSomme_RidColumn() As DataColumn
            Get
                Return Me.dcRetrSomme_Rid
            End Get
        End Property

        Public ReadOnly Property IntPass_Cont_RidColumn() As DataColumn
            Get
                Return Me.dcIntPass_Cont_Rid
            End Get
        End Property

        Public ReadOnly Property IntPass_RidColumn() As DataColumn
            Get
                Return Me.dcIntPass_Rid
            End Get
        End Property

        Public ReadOnly Property Deduzioni_RidColumn() As DataColumn
            Get
                Return Me.dcDeduzioni_Rid
            End Get
        End Property

        Public ReadOnly Property ValProd_RidColumn() As DataColumn
            Get
                Return Me.dcValProd_Rid
            End Get
        End Property

        Public ReadOnly Property TotImpRid_RidColumn() As DataColumn
            Get
                Return Me.dcTotImpRid_Rid
            End Get
        End Property

        ''' <summary>
        ''' The _P accessors from here through IR27_P, together with DedContrCons_P further down,
        ''' each return their own column. A _P column and a similarly named _Rid column never share
        ''' storage.
        ''' </summary>
        Public ReadOnly Property TotValProdNetc_3_PColumn() As DataColumn
            Get
                Return Me.dcTotValProdNetc_3_P
            End Get
        End Property

        Public ReadOnly Property DedArt11C1LettA_PColumn() As DataColumn
            Get
                Return Me.dcDedArt11C1LettA_P
            End Get
        End Property

        Public ReadOnly Property DedArt11c_4Bis_PColumn() As DataColumn
            Get
                Return Me.dcDedArt11c_4Bis_P
            End Get
        End Property

        Public ReadOnly Property DedIncOcc_PColumn() As DataColumn
            Get
                Return Me.dcDedIncOcc_P
            End Get
        End Property

        Public ReadOnly Property DedCosResPersDip_PColumn() As DataColumn
            Get
                Return Me.dcDedCosResPersDip_P
            End Get
        End Property

        Public ReadOnly Property DeduzRicercatori_PColumn() As DataColumn
            Get
                Return Me.dcDeduzRicercatori_P
            End Get
        End Property

        Public ReadOnly Property DedCoopSociali_PColumn() As DataColumn
            Get
                Return Me.dcDedCoopSociali_P
            End Get
        End Property

        Public ReadOnly Property UltDedEsclGEIE_PColumn() As DataColumn
            Get
                Return Me.dcUltDedEsclGEIE_P
            End Get
        End Property

        Public ReadOnly Property AltreDeduz_PColumn() As DataColumn
            Get
                Return Me.dcAltreDeduz_P
            End Get
        End Property

        Public ReadOnly Property ValoreProdNetta_PColumn() As DataColumn
            Get
                Return Me.dcValoreProdNetta_P
            End Get
        End Property

        Public ReadOnly Property IR21_PColumn() As DataColumn
            Get
                Return Me.dcIR21_P
            End Get
        End Property

        Public ReadOnly Property IR22c3_PColumn() As DataColumn
            Get
                Return Me.dcIR22c3_P
            End Get
        End Property

        Public ReadOnly Property IR23Mod_PColumn() As DataColumn
            Get
                Return Me.dcIR23Mod_P
            End Get
        End Property

        Public ReadOnly Property IR24_PColumn() As DataColumn
            Get
                Return Me.dcIR24_P
            End Get
        End Property

        Public ReadOnly Property IR25VersF24_PColumn() As DataColumn
            Get
                Return Me.dcIR25VersF24_P
            End Get
        End Property

        Public ReadOnly Property IR26_PColumn() As DataColumn
            Get
                Return Me.dcIR26_P
            End Get
        End Property

        Public ReadOnly Property IR27_PColumn() As DataColumn
            Get
                Return Me.dcIR27_P
            End Get
        End Property

        ''' <summary>
        ''' NumRighiProg, NumRighiUlt and NumRighi1UltUnica are three separate counters. An update
        ''' to one leaves the others as they were.
        ''' </summary>
        Public ReadOnly Property NumRighiProgColumn() As DataColumn
            Get
                Return Me.dcNumRighiProg
            End Get
        End Property

        Public ReadOnly Property NumRighiUltColumn() As DataColumn
            Get
                Return Me.dcNumRighiUlt
            End Get
        End Property

        Public ReadOnly Property NumRighi1UltUnicaColumn() As DataColumn
            Get
                Return Me.dcNumRighi1UltUnica
            End Get
        End Property

        Public ReadOnly Property MaggCompColumn() As DataColumn
            Get
                Return Me.dcMaggComp
            End Get
        End Property

        Public ReadOnly Property RetrperdipColumn() As DataColumn
            Get
                Return Me.dcRetrperdip
            End Get
        End Property

        Public ReadOnly Property ReddAssLavDipColumn() As DataColumn
            Get
                Return Me.dcReddAssLavDip
            End Get
        End Property

        Public ReadOnly Property ReddLavAutExArt67Column() As DataColumn
            Get
                Return Me.dcReddLavAutExArt67
            End Get
        End Property

        ''' <summary>
        ''' ValProdNetta, ValProdNet_Rid and ValoreProdNetta_P have three different spellings of a
        ''' similar stem. Each accessor name has to be matched exactly.
        ''' </summary>
        Public ReadOnly Property ValProdNettaColumn() As DataColumn
            Get
                Return Me.dcValProdNetta
            End Get
        End Property

        Public ReadOnly Property SemplifColumn() As DataColumn
            Get
                Return Me.dcSemplif
            End Get
        End Property

        Public ReadOnly Property ValprodVarColumn() As DataColumn
            Get
                Return Me.dcValprodVar
            End Get
        End Property

        ''' <summary>
        ''' IE34DaCont and IE34DaRg are two independent columns declared as a pair.
        ''' </summary>
        Public ReadOnly Property IE34DaContColumn() As DataColumn
            Get
                Return Me.dcIE34DaCont
            End Get
        End Property

        Public ReadOnly Property IE34DaRgColumn() As DataColumn
            Get
                Return Me.dcIE34DaRg
            End Get
        End Property

        Public ReadOnly Property ValprodForfColumn() As DataColumn
            Get
                Return Me.dcValprodForf
            End Get
        End Property

        ''' <summary>
        ''' The M1 and M2 groups repeat the same three stems, CorrAgr, AcqxProd and ValProdAgr,
        ''' giving six distinct columns. Copying M1 code to M2 means changing all three accessors.
        ''' </summary>
        Public ReadOnly Property CorrAgrM1Column() As DataColumn
            Get
                Return Me.dcCorrAgrM1
            End Get
        End Property

        Public ReadOnly Property AcqxProdM1Column() As DataColumn
            Get
                Return Me.dcAcqxProdM1
            End Get
        End Property

        Public ReadOnly Property ValProdAgrM1Column() As DataColumn
            Get
                Return Me.dcValProdAgrM1
            End Get
        End Property

        Public ReadOnly Property CorrAgrM2Column() As DataColumn
            Get
                Return Me.dcCorrAgrM2
            End Get
        End Property

        Public ReadOnly Property AcqxProdM2Column() As DataColumn
            Get
                Return Me.dcAcqxProdM2
            End Get
        End Property

        Public ReadOnly Property ValProdAgrM2Column() As DataColumn
            Get
                Return Me.dcValProdAgrM2
            End Get
        End Property

        ''' <summary>
        ''' CompProfArtc1, RettCompensi and CompProfArtc2 are three separate columns declared in
        ''' sequence.
        ''' </summary>
        Public ReadOnly Property CompProfArtc1Column() As DataColumn
            Get
                Return Me.dcCompProfArtc1
            End Get
        End Property

        Public ReadOnly Property RettCompensiColumn() As DataColumn
            Get
                Return Me.dcRettCompensi
            End Get
        End Property

        Public ReadOnly Property CompProfArtc2Column() As DataColumn
            Get
                Return Me.dcCompProfArtc2
            End Get
        End Property

        ''' <summary>
        ''' CostiAttEsRE, CostiAttEsRettc1 and CostiAttEs share a stem but are three cells.
        ''' </summary>
        Public ReadOnly Property CostiAttEsREColumn() As DataColumn
            Get
                Return Me.dcCostiAttEsRE
            End Get
        End Property

        Public ReadOnly Property CostiAttEsRettc1Column() As DataColumn
            Get
                Return Me.dcCostiAttEsRettc1
            End Get
        End Property

        Public ReadOnly Property CostiAttEsColumn() As DataColumn
            Get
                Return Me.dcCostiAttEs
            End Get
        End Property

        ''' <summary>
        ''' The ValProdS accessors form a grid of sections S1 to S5, each with C1 to C3, which is 15
        ''' columns. The S4MII row adds three more, for 18 in total.
        ''' </summary>
        Public ReadOnly Property ValProdS1C1Column() As DataColumn
            Get
                Return Me.dcValProdS1C1
            End Get
        End Property

        Public ReadOnly Property ValProdS1C2Column() As DataColumn
            Get
                Return Me.dcValProdS1C2
            End Get
        End Property

        Public ReadOnly Property ValProdS1C3Column() As DataColumn
            Get
                Return Me.dcValProdS1C3
            End Get
        End Property

        Public ReadOnly Property ValProdS2C1Column() As DataColumn
            Get
                Return Me.dcValProdS2C1
            End Get
        End Property

        Public ReadOnly Property ValProdS2C2Column() As DataColumn
            Get
                Return Me.dcValProdS2C2
            End Get
        End Property

        Public ReadOnly Property ValProdS2C3Column() As DataColumn
            Get
                Return Me.dcValProdS2C3
            End Get
        End Property

        Public ReadOnly Property ValProdS3C1Column() As DataColumn
            Get
                Return Me.dcValProdS3C1
            End Get
        End Property

        Public ReadOnly Property ValProdS3C2Column() As DataColumn
            Get
                Return Me.dcValProdS3C2
            End Get
        End Property

        Public ReadOnly Property ValProdS3C3Column() As DataColumn
            Get
                Return Me.dcValProdS3C3
            End Get
        End Property

        Public ReadOnly Property ValProdS4C1Column() As DataColumn
            Get
                Return Me.dcValProdS4C1
            End Get
        End Property

        Public ReadOnly Property ValProdS4C2Column() As DataColumn
            Get
                Return Me.dcValProdS4C2
            End Get
        End Property

        Public ReadOnly Property ValProdS4C3Column() As DataColumn
            Get
                Return Me.dcValProdS4C3
            End Get
        End Property

        ''' <summary>
        ''' The S4MII row sits between ValProdS4C3 and ValProdS5C1 in declaration order. Code that
        ''' walks the grid by section must handle this extra row on its own.
        ''' </summary>
        Public ReadOnly Property ValProdS4MIIC1Column() As DataColumn
            Get
                Return Me.dcValProdS4MIIC1
            End Get
        End Property

        Public ReadOnly Property ValProdS4MIIC2Column() As DataColumn
            Get
                Return Me.dcValProdS4MIIC2
            End Get
        End Property

        Public ReadOnly Property ValProdS4MIIC3Column() As DataColumn
            Get
                Return Me.dcValProdS4MIIC3
            End Get
        End Property

        Public ReadOnly Property ValProdS5C1Column() As DataColumn
            Get
                Return Me.dcValProdS5C1
            End Get
        End Property

        Public ReadOnly Property ValProdS5C2Column() As DataColumn
            Get
                Return Me.dcValProdS5C2
            End Get
        End Property

        Public ReadOnly Property ValProdS5C3Column() As DataColumn
            Get
                Return Me.dcValProdS5C3
            End Get
        End Property

        ''' <summary>
        ''' TotValProdNetc_3 and TotValProdNetc_3_P are two separate columns. Writing one leaves the
        ''' other unchanged.
        ''' </summary>
        Public ReadOnly Property TotValProdNetc_3Column() As DataColumn
            Get
                Return Me.dcTotValProdNetc_3
            End Get
        End Property

        Public ReadOnly Property IS4DiCuiColumn() As DataColumn
            Get
                Return Me.dcIS4DiCui
            End Get
        End Property

        Public ReadOnly Property IS5PosColumn() As DataColumn
            Get
                Return Me.dcIS5Pos
            End Get
        End Property

        ''' <summary>
        ''' IS33Opzione and IS33Revoca are two independent columns, and no code here keeps their
        ''' values consistent.
        ''' </summary>
        Public ReadOnly Property IS33OpzioneColumn() As DataColumn
            Get
                Return Me.dcIS33Opzione
            End Get
        End Property

        Public ReadOnly Property IS33RevocaColumn() As DataColumn
            Get
                Return Me.dcIS33Revoca
            End Get
        End Property

        Public ReadOnly Property SezPerDeduzColumn() As DataColumn
            Get
                Return Me.dcSezPerDeduz
            End Get
        End Property

        ''' <summary>
        ''' DedContrCons_P here and DedContrCons_Rid further up are different columns with the same
        ''' stem.
        ''' </summary>
        Public ReadOnly Property DedContrCons_PColumn() As DataColumn
            Get
                Return Me.dcDedContrCons_P
            End Get
        End Property

        ''' <summary>
        ''' The stems in this group are spelled differently: AltriceProvCont, then AlRicContAum,
        ''' AlRicImpAum and AlRicContDim. Look accessors up by their exact names.
        ''' </summary>
        Public ReadOnly Property AltriceProvContColumn() As DataColumn
            Get
                Return Me.dcAltriceProvCont
            End Get
        End Property

        Public ReadOnly Property AlRicContAumColumn() As DataColumn
            Get
                Return Me.dcAlRicContAum
            End Get
        End Property

        Public ReadOnly Property AlRicImpAumColumn() As DataColumn
            Get
                Return Me.dcAlRicImpAum
            End Get
        End Property

        Public ReadOnly Property AlRicContDimColumn() As DataColumn
            Get
                Return Me.dcAlRicContDim
            End Get
        End Property

        ''' <summary>
        ''' Six CosServ accessors follow, and CostservRfRg uses a different spelling. All seven are
        ''' distinct columns.
        ''' </summary>
        Public ReadOnly Property CosServContColumn() As DataColumn
            Get
                Return Me.dcCosServCont
            End Get
        End Property

        Public ReadOnly Property CosServImpAumColumn() As DataColumn
            Get
                Return Me.dcCosServImpAum
            End Get
        End Property

        Public ReadOnly Property CosServAumColumn() As DataColumn
            Get
                Return Me.dcCosServAum
            End Get
        End Property

        Public ReadOnly Property CosServImpDimColumn() As DataColumn
            Get
                Return Me.dcCosServImpDim
            End Get
        End Property

        Public ReadOnly Property CosServDimColumn() As DataColumn
            Get
                Return Me.dcCosServDim
            End Get
        End Property

        Public ReadOnly Property CostservRfRgColumn() As DataColumn
            Get
                Return Me.dcCostservRfRg
            End Get
        End Property

        ''' <summary>
        ''' NumRighi1UltIS211 pairs by name with NumModIS211 above, but the two are separate columns
        ''' with separate values.
        ''' </summary>
        Public ReadOnly Property NumRighi1UltIS211Column() As DataColumn
            Get
                Return Me.dcNumRighi1UltIS211
            End Get
        End Property

        Public ReadOnly Property RipEuroCampioneColumn() As DataColumn
            Get
                Return Me.dcRipEuroCampione
            End Get
        End Property

        Public ReadOnly Property RipFranchiCampioneColumn() As DataColumn
            Get
                Return Me.dcRipFranchiCampione
            End Get
        End Property

        ''' <summary>
        ''' The RIP231 suffix ties this name to NumModIS231 only by spelling. The two cells are
        ''' independent.
        ''' </summary>
        Public ReadOnly Property AmmCompCOVID_RIP231Column() As DataColumn
            Get
                Return Me.dcAmmCompCOVID_RIP231
            End Get
        End Property

        ''' <summary>
        ''' Deduzioni_Rid_Flag is declared far from Deduzioni_Rid. The place where an accessor is
        ''' declared has no effect on the column it returns or on that column's Ordinal.
        ''' </summary>
        Public ReadOnly Property Deduzioni_Rid_FlagColumn() As DataColumn
            Get
                Return Me.dcDeduzioni_Rid_Flag
            End Get
        End Property

        ''' <summary>
        ''' NumModIS240 is the last of the NumMod accessors in this file.
        ''' </summary>
        Public ReadOnly Property NumModIS240Column() As DataColumn
            Get
                Return Me.dcNumModIS240
            End Get
        End Property

        ''' <summary>
        ''' NumRighiMeccFront is the last accessor before the Sys columns.
        ''' </summary>
        Public ReadOnly Property NumRighiMeccFrontColumn() As DataColumn
            Get
                Return Me.dcNumRighiMeccFront
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the third part of the key used by FindByKey. Changing bridator values on
        ''' existing rows changes which row a lookup returns, and it can collide with another row's
        ''' key.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                ' If the primary key is made of these three columns and constraints are enforced,
                ' writing a Sys_NumArc value that another row already has with the same
                ' ChiavePadre and ChiaveCustom throws ConstraintException at the write.
                Return Me.dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' Sys_Identity is not one of FindByKey's three arguments, so that method cannot find a row
        ''' by it. Use table.Select with this column's ColumnName instead.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumDic is also outside FindByKey's arguments. On a detached row from New_760_040Row,
        ''' r(col) already works and returns the column's default value.
        ''' </summary>
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted that have not yet been
        ''' accepted. It can therefore be larger than the number of rows whose values can be read.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Example: with three Unchanged rows, table(0).Delete() leaves Count at 3 until
                ' AcceptChanges makes it 2. Deleting a row still in the Added state removes it at
                ' once, so Count drops immediately.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' This is the default property, so table(i) works. The index runs from 0 to Count - 1, and
        ''' a value outside that range throws. A row in the Deleted state is still returned, but
        ''' reading bridator current values throws DeletedRowInaccessibleException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_040Row
            Get
                ' With Count at 3, indexes 0 to 2 are valid and Item(3) throws
                ' IndexOutOfRangeException. The CType does not fail, because NewRowFromBuilder
                ' builds every row of this table as a _760_040Row.
                Return CType(Me.Rows(index), _760_040Row)
            End Get
        End Property

        ''' <summary>
        ''' Returns an empty copy with the same schema and no rows. Callers get a DataTable, but the
        ''' object is always this typed table, because the cast on the next line would throw
        ''' otherwise.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable

            ' The cast relies on the base clone creating an instance of the runtime type of this
            ' table. If the base ever returned a plain DataTable, this line would throw
            ' InvalidCastException.
            Dim dt As _760_040DataTable = CType(MyBase.Clone, _760_040DataTable)

            ' The base clone copies the columns, but the dc fields that the accessors return
            ' belong to each instance. InitVars runs on the copy before it is handed out, so the
            ' accessors on the copy are not left tied to this table's columns.
            dt.InitVars()

            ' The copy belongs to no DataSet, so it can be added to another one. Rows added to it
            ' are found by the copy's own FindByKey, never by this table's.
            Return dt

        End Function

        ''' <summary>
        ''' The new row is detached. It takes the columns' default values, and it is not counted,
        ''' enumerated or found by FindByKey until it is passed to Add_760_040Row.
        ''' </summary>
        Public Function New_760_040Row() As _760_040Row

            ' NewRow builds the row through NewRowFromBuilder, which is why this cast succeeds.
            ' The row's RowState is Detached, and dropping the reference without calling
            ' Add_760_040Row leaves no trace in the table.
            Return CType(Me.NewRow, _760_040Row)

        End Function


        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once. Unlike Delete, it leaves no
        ''' Deleted row behind, so an adapter update run later has nothing to delete from storage
        ''' for this row. The row must belong to this table, or the call throws.
        ''' </summary>
        Public Sub Remove_760_040Row(ByVal row As _760_040Row)
            ' Example: for an Unchanged row, Remove acts as Delete followed by AcceptChanges on
            ' that row. Count drops by 1 at once, GetChanges() reports nothing for the row, and
            ' its RowState becomes Detached.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The row must be detached and created by this table, normally through New_760_040Row.
        ''' Adding a row that already belongs to a table, or Nothing, throws an exception. When
        ''' constraints are enforced, a row whose three-part key duplicates an existing row throws
        ''' ConstraintException, and the row is not added.
        ''' </summary>
        Public Sub Add_760_040Row(ByVal row As _760_040Row)
            ' Example: with Count at 2, adding a row makes Count 3 and sets the row's RowState to
            ' Added. The add raises RowChanging and then RowChanged, and an exception thrown in a
            ' RowChanging handler stops the add.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run over the table directly. Each item is typed as Object but is always a
        ''' _760_040Row. Adding or removing rows inside the loop throws InvalidOperationException,
        ''' so collect the changes first and apply them after the loop. Deleted rows are included in
        ''' the enumeration.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            ' To skip deleted rows in a For Each loop, test row.RowState <> DataRowState.Deleted
            ' before reading any value. Declaring the loop variable As _760_040Row lets you use
            ' the items without a cast in the body.
            Return Me.Rows.GetEnumerator
        End Function

#End Region
        ''' <summary>
        ''' DataTable calls this whenever it builds a row, whether through NewRow or while loading
        ''' data. Every row in this table is therefore a _760_040Row, and that is why the casts in
        ''' Item, New_760_040Row and FindByKey succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            ' The builder is passed straight to the row constructor. DataRowBuilder has no public
            ' constructor, so rows of this type can only come from the table itself.
            Return New _760_040Row(builder)

        End Function

        ''' <summary>
        ''' This must name the same type that NewRowFromBuilder creates. DataTable uses it when it
        ''' builds row arrays, so a mismatch would break those arrays even though single rows would
        ''' still be created.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type

            ' Example: DirectCast(table.Select(filter), _760_040Row()) works because Select
            ' creates its result array with the element type returned here.
            Return GetType(_760_040Row)

        End Function

        ''' <summary>
        ''' Looks a row up by primary key. The three values are matched in the order of the table's
        ''' PrimaryKey columns, so the primary key must be set with exactly three columns in this
        ''' order. With no primary key, Rows.Find throws MissingPrimaryKeyException; with a key of a
        ''' different length it throws ArgumentException. When no row matches, Find returns Nothing
        ''' and the cast passes Nothing through, so callers must test the result before using it.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_040Row

            ' Sys_NumArc is passed as a String like the other two parts. Find converts each value
            ' to bridator key column's type, so a value that cannot be converted fails here rather than
            ' simply not matching.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_040Row)

        End Function

    End Class

    <DebuggerStepThrough()>
    Partial Public Class _760_040Row

        Inherits DataRowBase

#Region "Costruttore"

        ''' <summary>
        ''' This is Friend, so code outside the assembly cannot create rows directly. Rows come from
        ''' the table, through New_760_040Row or NewRow, and NewRowFromBuilder is what calls this
        ''' constructor.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)

            ' VB requires MyBase.New to be the first statement of the constructor. That fixes the
            ' order: dt760_040 can only be set after the base has taken the builder and attached
            ' the row to its table.
            MyBase.New(rb)

            ' Table is already set from the builder by the time MyBase.New returns, so the cast
            ' has to come after it. If this row type were built for any table other than
            ' _760_040DataTable, the cast would throw InvalidCastException.
            dt760_040 = CType(Me.Table, _760_040DataTable)

        End Sub

#End Region


    End Class

End Class
