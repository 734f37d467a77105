' Exposes read-only properties on the nested table _BIL_001DataTable of the dsTraBIL_Periodo
' dataset, each returning the DataColumn object held in its matching dc field. No getter computes,
' validates or caches anything: each returns its field exactly as it stands at the moment of the
' call, so the fields must already hold the table's columns before any caller uses them. Callers
' take a column from these properties and pass it to a DataRow of the same table to read or write
' a cell, or read its ColumnName, DataType and other schema settings from it. The columns fall
' into repeated families that share stems and suffixes, such as sets numbered one to five, paired
' date and time columns, Leg and Fis address blocks, and Filler columns numbered 01 to 22.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Periodo
    Inherits DataSetBase

    Partial Public Class _BIL_001DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Each accessor here hands back the live DataColumn object held in bridator dc field, not a
        ''' cell value. Read or write a cell with row(table.FLAGColumn). Indexing a DataRow by
        ''' DataColumn avoids a lookup by name, and a renamed accessor fails at compile time instead
        ''' of at run time. DataColumn is a reference type, so setting AllowDBNull, DefaultValue,
        ''' MaxLength or Caption on the returned object changes the schema for every row of this
        ''' table. ReadOnly only stops callers from replacing the field; it does not stop them
        ''' changing the column. If the field is Nothing, the getter returns Nothing without error,
        ''' and the DataRow indexer then throws ArgumentNullException. A column taken from a
        ''' different table instance makes the indexer throw ArgumentException, so take the accessor
        ''' from the table that owns the row. The Implements IEnumerable clause lets callers run For
        ''' Each over the table itself.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' No lookup happens here. The getter reads dcFLAG afresh on each call, so a
                ' DataColumn reference saved earlier in a local variable keeps pointing at the old
                ' object if the field is later given a different column.
                Return (Me.dcFLAG)
            End Get
        End Property

        ''' <summary>
        ''' DatVar and OraVar are two separate columns, as are the later DatVarOmn/OraVarOmn,
        ''' DatVarAmm/OraVarAmm and Var_Data/Var_Ora pairs, and setting one never sets its partner
        ''' through these accessors. The column's DataType decides what a cell holds, so check
        ''' DatVarColumn.DataType before a cast such as CDate(row(t.DatVarColumn)). If that type is
        ''' String, CDate parses the text using the current culture, so the same string can give
        ''' different dates on different machines.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return (Me.dcDatVar)
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return (Me.dcOraVar)
            End Get
        End Property

        ''' <summary>
        ''' A row made with NewRow and never given a FlagEdit value holds the column's DefaultValue,
        ''' which is DBNull.Value unless another default was set on the column. CBool(DBNull.Value)
        ''' throws InvalidCastException, so test row.IsNull(t.FlagEditColumn) first. Alternatively,
        ''' read row.Field(Of Boolean?)(t.FlagEditColumn), which returns Nothing for DBNull;
        ''' Field(Of Boolean) without the question mark throws instead.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return (Me.dcFlagEdit)
            End Get
        End Property

        ''' <summary>
        ''' KeyDic, KeyRagSoc and KeyCodFis are ordinary columns as far as these getters go, and the
        ''' Key prefix does not place them in the table's PrimaryKey. Rows.Find searches only the
        ''' columns listed in PrimaryKey and throws MissingPrimaryKeyException when that array is
        ''' empty. Compare t.PrimaryKey against these accessors before calling Find with their
        ''' values.
        ''' </summary>
        Public ReadOnly Property KeyDicColumn() As DataColumn
            Get
                Return (Me.dcKeyDic)
            End Get
        End Property

        Public ReadOnly Property KeyRagSocColumn() As DataColumn
            Get
                Return (Me.dcKeyRagSoc)
            End Get
        End Property

        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return (Me.dcKeyCodFis)
            End Get
        End Property

        Public ReadOnly Property TipoSocColumn() As DataColumn
            Get
                Return (Me.dcTipoSoc)
            End Get
        End Property

        ''' <summary>
        ''' ParIva, CodFis and the later KeyCodFis, CodFisAmm and ProfCF are distinct columns, and
        ''' nothing here copies one into another. MaxLength defaults to -1, meaning no limit, but
        ''' once it is set, assigning a longer string to a String column throws ArgumentException.
        ''' For example, a 17-character value fails on a column whose MaxLength is 16. Read
        ''' t.ParIvaColumn.MaxLength to trim or reject input before assigning it.
        ''' </summary>
        Public ReadOnly Property ParIvaColumn() As DataColumn
            Get
                Return (Me.dcParIva)
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return (Me.dcCodFis)
            End Get
        End Property

        Public ReadOnly Property SubInsColumn() As DataColumn
            Get
                Return (Me.dcSubIns)
            End Get
        End Property

        Public ReadOnly Property Denom1Column() As DataColumn
            Get
                Return (Me.dcDenom1)
            End Get
        End Property

        ''' <summary>
        ''' Filler01 is the first of 22 Filler columns, numbered 01 to 22 and scattered in four
        ''' runs: 01, then 02 to 14, then 15 to 21, then 22. To loop over them, build an array such
        ''' as {t.Filler01Column, t.Filler02Column, …, t.Filler22Column}. Index 0 then maps to
        ''' Filler01 and index 21 to Filler22. The order of the accessors in this file says nothing
        ''' about DataColumn.Ordinal, so read Ordinal when the position in the table matters.
        ''' </summary>
        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                Return (Me.dcFiller01)
            End Get
        End Property

        Public ReadOnly Property ReddIrapColumn() As DataColumn
            Get
                Return (Me.dcReddIrap)
            End Get
        End Property

        ''' <summary>
        ''' TipoDich, TipoDichIrap, TipoDichCNM and TipoDichSemp770 form one family. The later Prg
        ''' accessors match it by suffix for CNM and Irap only. PrgTipoDichRed has no TipoDichRed
        ''' accessor to pair with, so code that pairs TipoDich and Prg columns by suffix has to
        ''' treat Red on its own.
        ''' </summary>
        Public ReadOnly Property TipoDichColumn() As DataColumn
            Get
                Return (Me.dcTipoDich)
            End Get
        End Property

        Public ReadOnly Property TipoDichIrapColumn() As DataColumn
            Get
                Return (Me.dcTipoDichIrap)
            End Get
        End Property

        Public ReadOnly Property TipoDichCNMColumn() As DataColumn
            Get
                Return (Me.dcTipoDichCNM)
            End Get
        End Property

        Public ReadOnly Property TipoDichSemp770Column() As DataColumn
            Get
                Return (Me.dcTipoDichSemp770)
            End Get
        End Property

        Public ReadOnly Property CorrIntParz770Column() As DataColumn
            Get
                Return (Me.dcCorrIntParz770)
            End Get
        End Property

        ''' <summary>
        ''' DataTable.Select and DataView.RowFilter take filter text written with column names, not
        ''' DataColumn objects. Build that text from t.ImpDalColumn.ColumnName and
        ''' t.ImpAlColumn.ColumnName, because these getters do not tie the property name to
        ''' ColumnName. If the name were ImpDal, a filter would read "ImpDal &lt;= 100". A name
        ''' containing spaces or special characters must be wrapped in square brackets.
        ''' </summary>
        Public ReadOnly Property ImpDalColumn() As DataColumn
            Get
                Return (Me.dcImpDal)
            End Get
        End Property

        Public ReadOnly Property ImpAlColumn() As DataColumn
            Get
                Return (Me.dcImpAl)
            End Get
        End Property

        ''' <summary>
        ''' row(t.SimulazioneColumn, DataRowVersion.Original) reads the value the cell held as of
        ''' the last AcceptChanges. A row in Added state has no Original version, so that call
        ''' throws VersionNotFoundException; check row.HasVersion(DataRowVersion.Original) first.
        ''' </summary>
        Public ReadOnly Property SimulazioneColumn() As DataColumn
            Get
                Return (Me.dcSimulazione)
            End Get
        End Property

        Public ReadOnly Property PrgTipoDichCNMColumn() As DataColumn
            Get
                Return (Me.dcPrgTipoDichCNM)
            End Get
        End Property

        Public ReadOnly Property PrgTipoDichIrapColumn() As DataColumn
            Get
                Return (Me.dcPrgTipoDichIrap)
            End Get
        End Property

        Public ReadOnly Property PrgTipoDichRedColumn() As DataColumn
            Get
                Return (Me.dcPrgTipoDichRed)
            End Get
        End Property

        ''' <summary>
        ''' DatVarOmn and OraVarOmn share the DatVar and OraVar stems but are their own DataColumn
        ''' objects with their own fields. Assigning row(t.DatVarOmnColumn) leaves
        ''' row(t.DatVarColumn) unchanged.
        ''' </summary>
        Public ReadOnly Property DatVarOmnColumn() As DataColumn
            Get
                Return (Me.dcDatVarOmn)
            End Get
        End Property

        Public ReadOnly Property OraVarOmnColumn() As DataColumn
            Get
                Return (Me.dcOraVarOmn)
            End Get
        End Property

        Public ReadOnly Property CodAnagColumn() As DataColumn
            Get
                Return (Me.dcCodAnag)
            End Get
        End Property

        Public ReadOnly Property NoGestAnagColumn() As DataColumn
            Get
                Return (Me.dcNoGestAnag)
            End Get
        End Property

        ''' <summary>
        ''' CodComLeg, ComLeg, ProLeg, IndLeg and CapLeg form a block that the later Fis block
        ''' mirrors stem for stem. When writing several of them together, call row.BeginEdit first.
        ''' RowChanging and RowChanged are then raised once at EndEdit instead of once per
        ''' assignment, and CancelEdit puts every column back to its value from before BeginEdit.
        ''' </summary>
        Public ReadOnly Property CodComLegColumn() As DataColumn
            Get
                Return (Me.dcCodComLeg)
            End Get
        End Property

        Public ReadOnly Property ComLegColumn() As DataColumn
            Get
                Return (Me.dcComLeg)
            End Get
        End Property

        Public ReadOnly Property ProLegColumn() As DataColumn
            Get
                Return (Me.dcProLeg)
            End Get
        End Property

        Public ReadOnly Property IndLegColumn() As DataColumn
            Get
                Return (Me.dcIndLeg)
            End Get
        End Property

        Public ReadOnly Property CapLegColumn() As DataColumn
            Get
                Return (Me.dcCapLeg)
            End Get
        End Property

        ''' <summary>
        ''' PreTel and NumTel are separate from the later Telefono column, and from ProfPreTel,
        ''' ProfNumTel and ProfTelefono. These getters do nothing to keep the pairs and the single
        ''' column in step. If any of these columns has a non-empty Expression, its value is
        ''' computed and the column is read-only, so assigning it throws ReadOnlyException.
        ''' </summary>
        Public ReadOnly Property PreTelColumn() As DataColumn
            Get
                Return (Me.dcPreTel)
            End Get
        End Property

        Public ReadOnly Property NumTelColumn() As DataColumn
            Get
                Return (Me.dcNumTel)
            End Get
        End Property

        ''' <summary>
        ''' CodPro1, DesPro1 and NumRea1 form a set numbered 1, and CodPro2, DesPro2 and NumRea2
        ''' further down repeat the same three stems with 2. Each of the six returns its own field,
        ''' so filling set 1 leaves set 2 as it was.
        ''' </summary>
        Public ReadOnly Property CodPro1Column() As DataColumn
            Get
                Return (Me.dcCodPro1)
            End Get
        End Property

        Public ReadOnly Property DesPro1Column() As DataColumn
            Get
                Return (Me.dcDesPro1)
            End Get
        End Property

        Public ReadOnly Property NumRea1Column() As DataColumn
            Get
                Return (Me.dcNumRea1)
            End Get
        End Property

        ''' <summary>
        ''' For CapSocEuro, NumAzioni, SotCapitale and CapVersEuro, check the column's DataType
        ''' before converting. Convert.ToDecimal(DBNull.Value) throws InvalidCastException, whereas
        ''' row.Field(Of Decimal?)(t.CapSocEuroColumn) returns Nothing for an empty cell. Field
        ''' throws if the stored type is not the one requested: for example, a cell holding a Double
        ''' cannot be read as Decimal.
        ''' </summary>
        Public ReadOnly Property CapSocEuroColumn() As DataColumn
            Get
                Return (Me.dcCapSocEuro)
            End Get
        End Property

        Public ReadOnly Property NumAzioniColumn() As DataColumn
            Get
                Return (Me.dcNumAzioni)
            End Get
        End Property

        Public ReadOnly Property SotCapitaleColumn() As DataColumn
            Get
                Return (Me.dcSotCapitale)
            End Get
        End Property

        Public ReadOnly Property CapVersEuroColumn() As DataColumn
            Get
                Return (Me.dcCapVersEuro)
            End Get
        End Property

        Public ReadOnly Property ComCamComColumn() As DataColumn
            Get
                Return (Me.dcComCamCom)
            End Get
        End Property

        Public ReadOnly Property NomeTribColumn() As DataColumn
            Get
                Return (Me.dcNomeTrib)
            End Get
        End Property

        Public ReadOnly Property QuotaBorsaColumn() As DataColumn
            Get
                Return (Me.dcQuotaBorsa)
            End Get
        End Property

        Public ReadOnly Property AlboCooperativoColumn() As DataColumn
            Get
                Return (Me.dcAlboCooperativo)
            End Get
        End Property

        Public ReadOnly Property SocDirColumn() As DataColumn
            Get
                Return (Me.dcSocDir)
            End Get
        End Property

        Public ReadOnly Property CodiceAttiColumn() As DataColumn
            Get
                Return (Me.dcCodiceAtti)
            End Get
        End Property

        Public ReadOnly Property DescrAttColumn() As DataColumn
            Get
                Return (Me.dcDescrAtt)
            End Get
        End Property

        Public ReadOnly Property DenomCapoColumn() As DataColumn
            Get
                Return (Me.dcDenomCapo)
            End Get
        End Property

        Public ReadOnly Property CodEstColumn() As DataColumn
            Get
                Return (Me.dcCodEst)
            End Get
        End Property

        Public ReadOnly Property EsteroColumn() As DataColumn
            Get
                Return (Me.dcEstero)
            End Get
        End Property

        Public ReadOnly Property IndicazioneXBRLColumn() As DataColumn
            Get
                Return (Me.dcIndicazioneXBRL)
            End Get
        End Property

        Public ReadOnly Property SocLiquidaColumn() As DataColumn
            Get
                Return (Me.dcSocLiquida)
            End Get
        End Property

        Public ReadOnly Property SocUnicoColumn() As DataColumn
            Get
                Return (Me.dcSocUnico)
            End Get
        End Property

        ''' <summary>
        ''' Filler02 opens the longest unbroken run of Filler columns, 02 to 14, which is thirteen
        ''' accessors in a row. Each returns a distinct field, so writing Filler03 leaves Filler02
        ''' and Filler04 untouched.
        ''' </summary>
        Public ReadOnly Property Filler02Column() As DataColumn
            Get
                Return (Me.dcFiller02)
            End Get
        End Property

        Public ReadOnly Property Filler03Column() As DataColumn
            Get
                Return (Me.dcFiller03)
            End Get
        End Property

        Public ReadOnly Property Filler04Column() As DataColumn
            Get
                Return (Me.dcFiller04)
            End Get
        End Property

        Public ReadOnly Property Filler05Column() As DataColumn
            Get
                Return (Me.dcFiller05)
            End Get
        End Property

        Public ReadOnly Property Filler06Column() As DataColumn
            Get
                Return (Me.dcFiller06)
            End Get
        End Property

        Public ReadOnly Property Filler07Column() As DataColumn
            Get
                Return (Me.dcFiller07)
            End Get
        End Property

        Public ReadOnly Property Filler08Column() As DataColumn
            Get
                Return (Me.dcFiller08)
            End Get
        End Property

        Public ReadOnly Property Filler09Column() As DataColumn
            Get
                Return (Me.dcFiller09)
            End Get
        End Property

        Public ReadOnly Property Filler10Column() As DataColumn
            Get
                Return (Me.dcFiller10)
            End Get
        End Property

        Public ReadOnly Property Filler11Column() As DataColumn
            Get
                Return (Me.dcFiller11)
            End Get
        End Property

        Public ReadOnly Property Filler12Column() As DataColumn
            Get
                Return (Me.dcFiller12)
            End Get
        End Property

        Public ReadOnly Property Filler13Column() As DataColumn
            Get
                Return (Me.dcFiller13)
            End Get
        End Property

        Public ReadOnly Property Filler14Column() As DataColumn
            Get
                Return (Me.dcFiller14)
            End Get
        End Property

        ''' <summary>
        ''' EMail and NonInviareMail are adjacent but independent columns, and ProfEMail near the
        ''' end is a third, separate one. A value written to EMail appears only in
        ''' row(t.EMailColumn).
        ''' </summary>
        Public ReadOnly Property EMailColumn() As DataColumn
            Get
                Return (Me.dcEMail)
            End Get
        End Property

        Public ReadOnly Property NonInviareMailColumn() As DataColumn
            Get
                Return (Me.dcNonInviareMail)
            End Get
        End Property

        ''' <summary>
        ''' For many suffixes the table repeats the same three stems: CognX, NomeX and CodAnaX, for
        ''' X in Amm, Liq, Pres, AmmiDel, AmmiDis, AmmiCon1 to AmmiCon5, PresDual, Coll, PresComi
        ''' and PresCons. Some sets break this pattern: Reviso and Segre put the suffix first
        ''' (RevisoCognome), Segre has no CodAna column, and PresDir and PresDel have Cogn and Nome
        ''' only. Code that builds names from the pattern therefore misses these, while the
        ''' accessors always match.
        ''' </summary>
        Public ReadOnly Property TipoAmmColumn() As DataColumn
            Get
                Return (Me.dcTipoAmm)
            End Get
        End Property

        Public ReadOnly Property DatVarAmmColumn() As DataColumn
            Get
                Return (Me.dcDatVarAmm)
            End Get
        End Property

        Public ReadOnly Property OraVarAmmColumn() As DataColumn
            Get
                Return (Me.dcOraVarAmm)
            End Get
        End Property

        Public ReadOnly Property CognAmmColumn() As DataColumn
            Get
                Return (Me.dcCognAmm)
            End Get
        End Property

        Public ReadOnly Property NomeAmmColumn() As DataColumn
            Get
                Return (Me.dcNomeAmm)
            End Get
        End Property

        Public ReadOnly Property CodAnaAmmColumn() As DataColumn
            Get
                Return (Me.dcCodAnaAmm)
            End Get
        End Property

        Public ReadOnly Property CognLiqColumn() As DataColumn
            Get
                Return (Me.dcCognLiq)
            End Get
        End Property

        Public ReadOnly Property NomeLiqColumn() As DataColumn
            Get
                Return (Me.dcNomeLiq)
            End Get
        End Property

        Public ReadOnly Property CodAnaLiqColumn() As DataColumn
            Get
                Return (Me.dcCodAnaLiq)
            End Get
        End Property

        Public ReadOnly Property CognPresColumn() As DataColumn
            Get
                Return (Me.dcCognPres)
            End Get
        End Property

        Public ReadOnly Property NomePresColumn() As DataColumn
            Get
                Return (Me.dcNomePres)
            End Get
        End Property

        ''' <summary>
        ''' FirmaDocPDFPres sits between NomePres and CodAnaPres, and only a few sets have such a
        ''' column: Pres, AmmiDel and AmmiCon1 to AmmiCon5. Amm, Liq and AmmiDis have no FirmaDocPDF
        ''' accessor.
        ''' </summary>
        Public ReadOnly Property FirmaDocPDFPresColumn() As DataColumn
            Get
                Return (Me.dcFirmaDocPDFPres)
            End Get
        End Property

        Public ReadOnly Property CodAnaPresColumn() As DataColumn
            Get
                Return (Me.dcCodAnaPres)
            End Get
        End Property

        ''' <summary>
        ''' The AmmiDel set here is spelled with Ammi, but its later birth and place columns are
        ''' DatNasAmmDel, CodComAmmDel and ComAmmDel, without the i. Matching the two groups by
        ''' string therefore fails unless that difference is handled.
        ''' </summary>
        Public ReadOnly Property CognAmmiDelColumn() As DataColumn
            Get
                Return (Me.dcCognAmmiDel)
            End Get
        End Property

        Public ReadOnly Property NomeAmmiDelColumn() As DataColumn
            Get
                Return (Me.dcNomeAmmiDel)
            End Get
        End Property

        Public ReadOnly Property FirmaDocPDFAmmiDelColumn() As DataColumn
            Get
                Return (Me.dcFirmaDocPDFAmmiDel)
            End Get
        End Property

        Public ReadOnly Property CodAnaAmmiDelColumn() As DataColumn
            Get
                Return (Me.dcCodAnaAmmiDel)
            End Get
        End Property

        Public ReadOnly Property CognAmmiDisColumn() As DataColumn
            Get
                Return (Me.dcCognAmmiDis)
            End Get
        End Property

        Public ReadOnly Property NomeAmmiDisColumn() As DataColumn
            Get
                Return (Me.dcNomeAmmiDis)
            End Get
        End Property

        Public ReadOnly Property CodAnaAmmiDisColumn() As DataColumn
            Get
                Return (Me.dcCodAnaAmmiDis)
            End Get
        End Property

        ''' <summary>
        ''' AmmiCon1 to AmmiCon5 each have four columns here and three more further down. For n = 3,
        ''' the set is CognAmmiCon3, NomeAmmiCon3, FirmaDocPDF03 and CodAnaAmmiCon3, plus
        ''' DatNasAmmiCon3, CodComAmmiCon3 and ComAmmiCon3. The signature column drops the AmmiCon
        ''' stem and uses two digits, so set n maps to FirmaDocPDF0n.
        ''' </summary>
        Public ReadOnly Property CognAmmiCon1Column() As DataColumn
            Get
                Return (Me.dcCognAmmiCon1)
            End Get
        End Property

        Public ReadOnly Property NomeAmmiCon1Column() As DataColumn
            Get
                Return (Me.dcNomeAmmiCon1)
            End Get
        End Property

        Public ReadOnly Property FirmaDocPDF01Column() As DataColumn
            Get
                Return (Me.dcFirmaDocPDF01)
            End Get
        End Property

        Public ReadOnly Property CodAnaAmmiCon1Column() As DataColumn
            Get
                Return (Me.dcCodAnaAmmiCon1)
            End Get
        End Property

        Public ReadOnly Property CognAmmiCon2Column() As DataColumn
            Get
                Return (Me.dcCognAmmiCon2)
            End Get
        End Property

        Public ReadOnly Property NomeAmmiCon2Column() As DataColumn
            Get
                Return (Me.dcNomeAmmiCon2)
            End Get
        End Property

        Public ReadOnly Property FirmaDocPDF02Column() As DataColumn
            Get
                Return (Me.dcFirmaDocPDF02)
            End Get
        End Property

        Public ReadOnly Property CodAnaAmmiCon2Column() As DataColumn
            Get
                Return (Me.dcCodAnaAmmiCon2)
            End Get
        End Property

        Public ReadOnly Property CognAmmiCon3Column() As DataColumn
            Get
                Return (Me.dcCognAmmiCon3)
            End Get
        End Property

        Public ReadOnly Property NomeAmmiCon3Column() As DataColumn
            Get
                Return (Me.dcNomeAmmiCon3)
            End Get
        End Property

        Public ReadOnly Property FirmaDocPDF03Column() As DataColumn
            Get
                Return (Me.dcFirmaDocPDF03)
            End Get
        End Property

        Public ReadOnly Property CodAnaAmmiCon3Column() As DataColumn
            Get
                Return (Me.dcCodAnaAmmiCon3)
            End Get
        End Property

        Public ReadOnly Property CognAmmiCon4Column() As DataColumn
            Get
                Return (Me.dcCognAmmiCon4)
            End Get
        End Property

        Public ReadOnly Property NomeAmmiCon4Column() As DataColumn
            Get
                Return (Me.dcNomeAmmiCon4)
            End Get
        End Property

        Public ReadOnly Property FirmaDocPDF04Column() As DataColumn
            Get
                Return (Me.dcFirmaDocPDF04)
            End Get
        End Property

        Public ReadOnly Property CodAnaAmmiCon4Column() As DataColumn
            Get
                Return (Me.dcCodAnaAmmiCon4)
            End Get
        End Property

        Public ReadOnly Property CognAmmiCon5Column() As DataColumn
            Get
                Return (Me.dcCognAmmiCon5)
            End Get
        End Property

        Public ReadOnly Property NomeAmmiCon5Column() As DataColumn
            Get
                Return (Me.dcNomeAmmiCon5)
            End Get
        End Property

        Public ReadOnly Property FirmaDocPDF05Column() As DataColumn
            Get
                Return (Me.dcFirmaDocPDF05)
            End Get
        End Property

        Public ReadOnly Property CodAnaAmmiCon5Column() As DataColumn
            Get
                Return (Me.dcCodAnaAmmiCon5)
            End Get
        End Property

        ''' <summary>
        ''' PresDual, Coll, PresComi and PresCons follow the Cogn, Nome, CodAna order with no
        ''' signature column. Only PresDual has later DatNas, CodCom and Com columns among these
        ''' four.
        ''' </summary>
        Public ReadOnly Property CognPresDualColumn() As DataColumn
            Get
                Return (Me.dcCognPresDual)
            End Get
        End Property

        Public ReadOnly Property NomePresDualColumn() As DataColumn
            Get
                Return (Me.dcNomePresDual)
            End Get
        End Property

        Public ReadOnly Property CodAnaPresDualColumn() As DataColumn
            Get
                Return (Me.dcCodAnaPresDual)
            End Get
        End Property

        Public ReadOnly Property CognCollColumn() As DataColumn
            Get
                Return (Me.dcCognColl)
            End Get
        End Property

        Public ReadOnly Property NomeCollColumn() As DataColumn
            Get
                Return (Me.dcNomeColl)
            End Get
        End Property

        Public ReadOnly Property CodAnaCollColumn() As DataColumn
            Get
                Return (Me.dcCodAnaColl)
            End Get
        End Property

        Public ReadOnly Property CognPresComiColumn() As DataColumn
            Get
                Return (Me.dcCognPresComi)
            End Get
        End Property

        Public ReadOnly Property NomePresComiColumn() As DataColumn
            Get
                Return (Me.dcNomePresComi)
            End Get
        End Property

        Public ReadOnly Property CodAnaPresComiColumn() As DataColumn
            Get
                Return (Me.dcCodAnaPresComi)
            End Get
        End Property

        Public ReadOnly Property CognPresConsColumn() As DataColumn
            Get
                Return (Me.dcCognPresCons)
            End Get
        End Property

        Public ReadOnly Property NomePresConsColumn() As DataColumn
            Get
                Return (Me.dcNomePresCons)
            End Get
        End Property

        Public ReadOnly Property CodAnaPresConsColumn() As DataColumn
            Get
                Return (Me.dcCodAnaPresCons)
            End Get
        End Property

        ''' <summary>
        ''' Reviso reverses the usual word order (RevisoCognome, RevisoNome), and its code column
        ''' uses the shorter stem Rev (CodAnaRev), not Reviso.
        ''' </summary>
        Public ReadOnly Property RevisoCognomeColumn() As DataColumn
            Get
                Return (Me.dcRevisoCognome)
            End Get
        End Property

        Public ReadOnly Property RevisoNomeColumn() As DataColumn
            Get
                Return (Me.dcRevisoNome)
            End Get
        End Property

        Public ReadOnly Property CodAnaRevColumn() As DataColumn
            Get
                Return (Me.dcCodAnaRev)
            End Get
        End Property

        ''' <summary>
        ''' Segre has only SegreCognome and SegreNome. No CodAna or DatNas accessor carries the
        ''' Segre stem.
        ''' </summary>
        Public ReadOnly Property SegreCognomeColumn() As DataColumn
            Get
                Return (Me.dcSegreCognome)
            End Get
        End Property

        Public ReadOnly Property SegreNomeColumn() As DataColumn
            Get
                Return (Me.dcSegreNome)
            End Get
        End Property

        Public ReadOnly Property ModalitaColumn() As DataColumn
            Get
                Return (Me.dcModalita)
            End Get
        End Property

        ''' <summary>
        ''' CodUfficio, SubCodUfficio and DesUfficio are three independent columns. Nothing in these
        ''' getters derives DesUfficio from the two code columns.
        ''' </summary>
        Public ReadOnly Property CodUfficioColumn() As DataColumn
            Get
                Return (Me.dcCodUfficio)
            End Get
        End Property

        Public ReadOnly Property SubCodUfficioColumn() As DataColumn
            Get
                Return (Me.dcSubCodUfficio)
            End Get
        End Property

        Public ReadOnly Property DesUfficioColumn() As DataColumn
            Get
                Return (Me.dcDesUfficio)
            End Get
        End Property

        Public ReadOnly Property CodPro2Column() As DataColumn
            Get
                Return (Me.dcCodPro2)
            End Get
        End Property

        Public ReadOnly Property DesPro2Column() As DataColumn
            Get
                Return (Me.dcDesPro2)
            End Get
        End Property

        Public ReadOnly Property NumRea2Column() As DataColumn
            Get
                Return (Me.dcNumRea2)
            End Get
        End Property

        Public ReadOnly Property AutorizzazioneColumn() As DataColumn
            Get
                Return (Me.dcAutorizzazione)
            End Get
        End Property

        ''' <summary>
        ''' DataSottAll and DataRegVerb are date-named columns, but their stored type is whatever
        ''' DataColumn.DataType says. With a Date type, row.Field(Of Date?)(t.DataSottAllColumn)
        ''' returns Nothing for an empty cell, whereas CDate(DBNull.Value) throws
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property DataSottAllColumn() As DataColumn
            Get
                Return (Me.dcDataSottAll)
            End Get
        End Property

        Public ReadOnly Property CodComSottAllColumn() As DataColumn
            Get
                Return (Me.dcCodComSottAll)
            End Get
        End Property

        Public ReadOnly Property ComSottAllColumn() As DataColumn
            Get
                Return (Me.dcComSottAll)
            End Get
        End Property

        Public ReadOnly Property DataRegVerbColumn() As DataColumn
            Get
                Return (Me.dcDataRegVerb)
            End Get
        End Property

        Public ReadOnly Property NumRegVerbColumn() As DataColumn
            Get
                Return (Me.dcNumRegVerb)
            End Get
        End Property

        Public ReadOnly Property CodicePraticaColumn() As DataColumn
            Get
                Return (Me.dcCodicePratica)
            End Get
        End Property

        Public ReadOnly Property PagineNIColumn() As DataColumn
            Get
                Return (Me.dcPagineNI)
            End Get
        End Property

        ''' <summary>
        ''' PresDir has no CodAna column in this table. Its birth and place data appear later as
        ''' DatNasPresDir, CodComPresDir and ComPresDir.
        ''' </summary>
        Public ReadOnly Property CognPresDirColumn() As DataColumn
            Get
                Return (Me.dcCognPresDir)
            End Get
        End Property

        Public ReadOnly Property NomePresDirColumn() As DataColumn
            Get
                Return (Me.dcNomePresDir)
            End Get
        End Property

        ''' <summary>
        ''' The Prof stem groups ProfCognome, ProfNome, ProfCF and ProfQualifica here, and the later
        ''' ProfCodAnaInt, the ProfCodComFis to ProfCapFis address block, ProfPreTel, ProfNumTel,
        ''' ProfEMail and ProfTelefono. NumeroAlbo, SiglaProvincia and DesProvincia sit inside this
        ''' run without the prefix.
        ''' </summary>
        Public ReadOnly Property ProfCognomeColumn() As DataColumn
            Get
                Return (Me.dcProfCognome)
            End Get
        End Property

        Public ReadOnly Property ProfNomeColumn() As DataColumn
            Get
                Return (Me.dcProfNome)
            End Get
        End Property

        Public ReadOnly Property ProfCFColumn() As DataColumn
            Get
                Return (Me.dcProfCF)
            End Get
        End Property

        Public ReadOnly Property ProfQualificaColumn() As DataColumn
            Get
                Return (Me.dcProfQualifica)
            End Get
        End Property

        Public ReadOnly Property NumeroAlboColumn() As DataColumn
            Get
                Return (Me.dcNumeroAlbo)
            End Get
        End Property

        Public ReadOnly Property SiglaProvinciaColumn() As DataColumn
            Get
                Return (Me.dcSiglaProvincia)
            End Get
        End Property

        Public ReadOnly Property DesProvinciaColumn() As DataColumn
            Get
                Return (Me.dcDesProvincia)
            End Get
        End Property

        Public ReadOnly Property CognPresDelColumn() As DataColumn
            Get
                Return (Me.dcCognPresDel)
            End Get
        End Property

        Public ReadOnly Property NomePresDelColumn() As DataColumn
            Get
                Return (Me.dcNomePresDel)
            End Get
        End Property

        ''' <summary>
        ''' ConformitaDesNI is the first of five ConformitaDes columns. The other four, VA, AA, AI
        ''' and XX, follow after DichConfCod and DichConfNPag rather than next to it.
        ''' </summary>
        Public ReadOnly Property ConformitaDesNIColumn() As DataColumn
            Get
                Return (Me.dcConformitaDesNI)
            End Get
        End Property

        ''' <summary>
        ''' DichConfNPag carries no letter suffix, unlike DichConfVANPag, DichConfXXNPag and
        ''' DichConfAANPag, which are declared much further down. Treat it as bridator own column when
        ''' iterating over the lettered set instead of mapping it onto one of the letters.
        ''' </summary>
        Public ReadOnly Property DichConfCodColumn() As DataColumn
            Get
                Return (Me.dcDichConfCod)
            End Get
        End Property

        Public ReadOnly Property DichConfNPagColumn() As DataColumn
            Get
                Return (Me.dcDichConfNPag)
            End Get
        End Property

        ''' <summary>
        ''' The ConformitaDes suffixes are NI, VA, AA, AI and XX, while the Escludi_ suffixes are
        ''' NI, VA, VP, AA and AI. XX has no Escludi_ column and VP has no ConformitaDes column.
        ''' Code that pairs the two families by suffix must handle both gaps.
        ''' </summary>
        Public ReadOnly Property ConformitaDesVAColumn() As DataColumn
            Get
                Return (Me.dcConformitaDesVA)
            End Get
        End Property

        Public ReadOnly Property ConformitaDesAAColumn() As DataColumn
            Get
                Return (Me.dcConformitaDesAA)
            End Get
        End Property

        Public ReadOnly Property ConformitaDesAIColumn() As DataColumn
            Get
                Return (Me.dcConformitaDesAI)
            End Get
        End Property

        Public ReadOnly Property ConformitaDesXXColumn() As DataColumn
            Get
                Return (Me.dcConformitaDesXX)
            End Get
        End Property

        Public ReadOnly Property DenGruppoSocColumn() As DataColumn
            Get
                Return (Me.dcDenGruppoSoc)
            End Get
        End Property

        ''' <summary>
        ''' Filler15 to Filler21 form the third run of Filler columns, seven in a row. Filler22
        ''' stands alone, between Qualifica and CodiceValuta.
        ''' </summary>
        Public ReadOnly Property Filler15Column() As DataColumn
            Get
                Return (Me.dcFiller15)
            End Get
        End Property

        Public ReadOnly Property Filler16Column() As DataColumn
            Get
                Return (Me.dcFiller16)
            End Get
        End Property

        Public ReadOnly Property Filler17Column() As DataColumn
            Get
                Return (Me.dcFiller17)
            End Get
        End Property

        Public ReadOnly Property Filler18Column() As DataColumn
            Get
                Return (Me.dcFiller18)
            End Get
        End Property

        Public ReadOnly Property Filler19Column() As DataColumn
            Get
                Return (Me.dcFiller19)
            End Get
        End Property

        Public ReadOnly Property Filler20Column() As DataColumn
            Get
                Return (Me.dcFiller20)
            End Get
        End Property

        Public ReadOnly Property Filler21Column() As DataColumn
            Get
                Return (Me.dcFiller21)
            End Get
        End Property

        ''' <summary>
        ''' Escludi_ uses an underscore before its suffix, while ConformitaDes and DichConf append
        ''' theirs directly. For example, the NI members are Escludi_NI and ConformitaDesNI, so
        ''' string matching must strip the underscore before comparing suffixes.
        ''' </summary>
        Public ReadOnly Property Escludi_NIColumn() As DataColumn
            Get
                Return (Me.dcEscludi_NI)
            End Get
        End Property

        Public ReadOnly Property Escludi_VAColumn() As DataColumn
            Get
                Return (Me.dcEscludi_VA)
            End Get
        End Property

        Public ReadOnly Property Escludi_VPColumn() As DataColumn
            Get
                Return (Me.dcEscludi_VP)
            End Get
        End Property

        Public ReadOnly Property Escludi_AAColumn() As DataColumn
            Get
                Return (Me.dcEscludi_AA)
            End Get
        End Property

        Public ReadOnly Property Escludi_AIColumn() As DataColumn
            Get
                Return (Me.dcEscludi_AI)
            End Get
        End Property

        Public ReadOnly Property DataApproBilColumn() As DataColumn
            Get
                Return (Me.dcDataApproBil)
            End Get
        End Property

        Public ReadOnly Property QualificaColumn() As DataColumn
            Get
                Return (Me.dcQualifica)
            End Get
        End Property

        ''' <summary>
        ''' Filler22 is the last Filler accessor. The array example above stops at index 21 for this
        ''' reason.
        ''' </summary>
        Public ReadOnly Property Filler22Column() As DataColumn
            Get
                Return (Me.dcFiller22)
            End Get
        End Property

        Public ReadOnly Property CodiceValutaColumn() As DataColumn
            Get
                Return (Me.dcCodiceValuta)
            End Get
        End Property

        ''' <summary>
        ''' ColleLiqui1 to ColleLiqui5 each have Cogn, Nome and CodAna columns here. Their signature
        ''' columns, FirmaPDFLiqui01 to FirmaPDFLiqui05, come after AziendaDiProva. Their birth and
        ''' place columns are DatNasColleLiquin, CodComColleLiquin and ComColleLiquin. For n = 2,
        ''' that gives CognColleLiqui2, NomeColleLiqui2, CodAnaColleLiqui2, FirmaPDFLiqui02,
        ''' DatNasColleLiqui2, CodComColleLiqui2 and ComColleLiqui2.
        ''' </summary>
        Public ReadOnly Property CognColleLiqui1Column() As DataColumn
            Get
                Return (Me.dcCognColleLiqui1)
            End Get
        End Property

        Public ReadOnly Property NomeColleLiqui1Column() As DataColumn
            Get
                Return (Me.dcNomeColleLiqui1)
            End Get
        End Property

        Public ReadOnly Property CodAnaColleLiqui1Column() As DataColumn
            Get
                Return (Me.dcCodAnaColleLiqui1)
            End Get
        End Property

        Public ReadOnly Property CognColleLiqui2Column() As DataColumn
            Get
                Return (Me.dcCognColleLiqui2)
            End Get
        End Property

        Public ReadOnly Property NomeColleLiqui2Column() As DataColumn
            Get
                Return (Me.dcNomeColleLiqui2)
            End Get
        End Property

        Public ReadOnly Property CodAnaColleLiqui2Column() As DataColumn
            Get
                Return (Me.dcCodAnaColleLiqui2)
            End Get
        End Property

        Public ReadOnly Property CognColleLiqui3Column() As DataColumn
            Get
                Return (Me.dcCognColleLiqui3)
            End Get
        End Property

        Public ReadOnly Property NomeColleLiqui3Column() As DataColumn
            Get
                Return (Me.dcNomeColleLiqui3)
            End Get
        End Property

        Public ReadOnly Property CodAnaColleLiqui3Column() As DataColumn
            Get
                Return (Me.dcCodAnaColleLiqui3)
            End Get
        End Property

        Public ReadOnly Property CognColleLiqui4Column() As DataColumn
            Get
                Return (Me.dcCognColleLiqui4)
            End Get
        End Property

        Public ReadOnly Property NomeColleLiqui4Column() As DataColumn
            Get
                Return (Me.dcNomeColleLiqui4)
            End Get
        End Property

        Public ReadOnly Property CodAnaColleLiqui4Column() As DataColumn
            Get
                Return (Me.dcCodAnaColleLiqui4)
            End Get
        End Property

        Public ReadOnly Property CognColleLiqui5Column() As DataColumn
            Get
                Return (Me.dcCognColleLiqui5)
            End Get
        End Property

        Public ReadOnly Property NomeColleLiqui5Column() As DataColumn
            Get
                Return (Me.dcNomeColleLiqui5)
            End Get
        End Property

        Public ReadOnly Property CodAnaColleLiqui5Column() As DataColumn
            Get
                Return (Me.dcCodAnaColleLiqui5)
            End Get
        End Property

        Public ReadOnly Property AziendaDiProvaColumn() As DataColumn
            Get
                Return (Me.dcAziendaDiProva)
            End Get
        End Property

        ''' <summary>
        ''' FirmaPDFLiqui01 to FirmaPDFLiqui05 use two-digit numbers and no ColleLiqui stem, in the
        ''' same way as the FirmaDocPDF01 to FirmaDocPDF05 columns of the AmmiCon sets. Each getter
        ''' returns only its own field and makes no link to any other column.
        ''' </summary>
        Public ReadOnly Property FirmaPDFLiqui01Column() As DataColumn
            Get
                Return (Me.dcFirmaPDFLiqui01)
            End Get
        End Property

        Public ReadOnly Property FirmaPDFLiqui02Column() As DataColumn
            Get
                Return (Me.dcFirmaPDFLiqui02)
            End Get
        End Property

        Public ReadOnly Property FirmaPDFLiqui03Column() As DataColumn
            Get
                Return (Me.dcFirmaPDFLiqui03)
            End Get
        End Property

        Public ReadOnly Property FirmaPDFLiqui04Column() As DataColumn
            Get
                Return (Me.dcFirmaPDFLiqui04)
            End Get
        End Property

        Public ReadOnly Property FirmaPDFLiqui05Column() As DataColumn
            Get
                Return (Me.dcFirmaPDFLiqui05)
            End Get
        End Property

        ''' <summary>
        ''' The lettered DichConf NPag columns are VA, XX and AA only. Unlike the ConformitaDes
        ''' family, there is no AI or NI member.
        ''' </summary>
        Public ReadOnly Property DichConfVANPagColumn() As DataColumn
            Get
                Return (Me.dcDichConfVANPag)
            End Get
        End Property

        Public ReadOnly Property DichConfXXNPagColumn() As DataColumn
            Get
                Return (Me.dcDichConfXXNPag)
            End Get
        End Property

        Public ReadOnly Property DichConfAANPagColumn() As DataColumn
            Get
                Return (Me.dcDichConfAANPag)
            End Get
        End Property

        ''' <summary>
        ''' Var_Data, Var_Ora and Var_SiglaOp are a third date-and-time group, separate from
        ''' DatVar/OraVar and DatVarOmn/OraVarOmn. Writing one group updates neither of the others.
        ''' </summary>
        Public ReadOnly Property Var_DataColumn() As DataColumn
            Get
                Return (Me.dcVar_Data)
            End Get
        End Property

        Public ReadOnly Property Var_OraColumn() As DataColumn
            Get
                Return (Me.dcVar_Ora)
            End Get
        End Property

        Public ReadOnly Property Var_SiglaOpColumn() As DataColumn
            Get
                Return (Me.dcVar_SiglaOp)
            End Get
        End Property

        Public ReadOnly Property ID_PosizioneColumn() As DataColumn
            Get
                Return (Me.dcID_Posizione)
            End Get
        End Property

        Public ReadOnly Property ProfCodAnaIntColumn() As DataColumn
            Get
                Return (Me.dcProfCodAnaInt)
            End Get
        End Property

        ''' <summary>
        ''' From here on, the table lists DatNas, CodCom and Com columns for each person set, in
        ''' this order: Amm, Liq, ColleLiqui1 to ColleLiqui5, Pre or Pres, AmmDel, AmmiDis, AmmiCon1
        ''' to AmmiCon5, PresDir and PresDual. Liq and ColleLiqui sets therefore get their birth
        ''' data here, not beside their name columns.
        ''' </summary>
        Public ReadOnly Property DatNasAmmColumn() As DataColumn
            Get
                Return (Me.dcDatNasAmm)
            End Get
        End Property

        Public ReadOnly Property CodComAmmColumn() As DataColumn
            Get
                Return (Me.dcCodComAmm)
            End Get
        End Property

        Public ReadOnly Property ComAmmColumn() As DataColumn
            Get
                Return (Me.dcComAmm)
            End Get
        End Property

        Public ReadOnly Property DatNasLiqColumn() As DataColumn
            Get
                Return (Me.dcDatNasLiq)
            End Get
        End Property

        Public ReadOnly Property CodComLiqColumn() As DataColumn
            Get
                Return (Me.dcCodComLiq)
            End Get
        End Property

        Public ReadOnly Property ComLiqColumn() As DataColumn
            Get
                Return (Me.dcComLiq)
            End Get
        End Property

        Public ReadOnly Property DatNasColleLiqui1Column() As DataColumn
            Get
                Return (Me.dcDatNasColleLiqui1)
            End Get
        End Property

        Public ReadOnly Property CodComColleLiqui1Column() As DataColumn
            Get
                Return (Me.dcCodComColleLiqui1)
            End Get
        End Property

        Public ReadOnly Property ComColleLiqui1Column() As DataColumn
            Get
                Return (Me.dcComColleLiqui1)
            End Get
        End Property

        Public ReadOnly Property DatNasColleLiqui2Column() As DataColumn
            Get
                Return (Me.dcDatNasColleLiqui2)
            End Get
        End Property

        Public ReadOnly Property CodComColleLiqui2Column() As DataColumn
            Get
                Return (Me.dcCodComColleLiqui2)
            End Get
        End Property

        Public ReadOnly Property ComColleLiqui2Column() As DataColumn
            Get
                Return (Me.dcComColleLiqui2)
            End Get
        End Property

        Public ReadOnly Property DatNasColleLiqui3Column() As DataColumn
            Get
                Return (Me.dcDatNasColleLiqui3)
            End Get
        End Property

        Public ReadOnly Property CodComColleLiqui3Column() As DataColumn
            Get
                Return (Me.dcCodComColleLiqui3)
            End Get
        End Property

        Public ReadOnly Property ComColleLiqui3Column() As DataColumn
            Get
                Return (Me.dcComColleLiqui3)
            End Get
        End Property

        Public ReadOnly Property DatNasColleLiqui4Column() As DataColumn
            Get
                Return (Me.dcDatNasColleLiqui4)
            End Get
        End Property

        Public ReadOnly Property CodComColleLiqui4Column() As DataColumn
            Get
                Return (Me.dcCodComColleLiqui4)
            End Get
        End Property

        Public ReadOnly Property ComColleLiqui4Column() As DataColumn
            Get
                Return (Me.dcComColleLiqui4)
            End Get
        End Property

        Public ReadOnly Property DatNasColleLiqui5Column() As DataColumn
            Get
                Return (Me.dcDatNasColleLiqui5)
            End Get
        End Property

        Public ReadOnly Property CodComColleLiqui5Column() As DataColumn
            Get
                Return (Me.dcCodComColleLiqui5)
            End Get
        End Property

        Public ReadOnly Property ComColleLiqui5Column() As DataColumn
            Get
                Return (Me.dcComColleLiqui5)
            End Get
        End Property

        ''' <summary>
        ''' This set mixes stems: the birth column is DatNasPre, while its partners are CodComPres
        ''' and ComPres, and the name columns above use Pres. Look it up through the accessors, not
        ''' by building names from one stem.
        ''' </summary>
        Public ReadOnly Property DatNasPreColumn() As DataColumn
            Get
                Return (Me.dcDatNasPre)
            End Get
        End Property

        Public ReadOnly Property CodComPresColumn() As DataColumn
            Get
                Return (Me.dcCodComPres)
            End Get
        End Property

        Public ReadOnly Property ComPresColumn() As DataColumn
            Get
                Return (Me.dcComPres)
            End Get
        End Property

        ''' <summary>
        ''' AmmDel here corresponds to the AmmiDel name set above (CognAmmiDel, NomeAmmiDel,
        ''' CodAnaAmmiDel), but the two spellings differ by one letter.
        ''' </summary>
        Public ReadOnly Property DatNasAmmDelColumn() As DataColumn
            Get
                Return (Me.dcDatNasAmmDel)
            End Get
        End Property

        Public ReadOnly Property CodComAmmDelColumn() As DataColumn
            Get
                Return (Me.dcCodComAmmDel)
            End Get
        End Property

        Public ReadOnly Property ComAmmDelColumn() As DataColumn
            Get
                Return (Me.dcComAmmDel)
            End Get
        End Property

        Public ReadOnly Property DatNasAmmiDisColumn() As DataColumn
            Get
                Return (Me.dcDatNasAmmiDis)
            End Get
        End Property

        Public ReadOnly Property CodComAmmiDisColumn() As DataColumn
            Get
                Return (Me.dcCodComAmmiDis)
            End Get
        End Property

        Public ReadOnly Property ComAmmiDisColumn() As DataColumn
            Get
                Return (Me.dcComAmmiDis)
            End Get
        End Property

        Public ReadOnly Property DatNasAmmiCon1Column() As DataColumn
            Get
                Return (Me.dcDatNasAmmiCon1)
            End Get
        End Property

        Public ReadOnly Property CodComAmmiCon1Column() As DataColumn
            Get
                Return (Me.dcCodComAmmiCon1)
            End Get
        End Property

        Public ReadOnly Property ComAmmiCon1Column() As DataColumn
            Get
                Return (Me.dcComAmmiCon1)
            End Get
        End Property

        Public ReadOnly Property DatNasAmmiCon2Column() As DataColumn
            Get
                Return (Me.dcDatNasAmmiCon2)
            End Get
        End Property

        Public ReadOnly Property CodComAmmiCon2Column() As DataColumn
            Get
                Return (Me.dcCodComAmmiCon2)
            End Get
        End Property

        Public ReadOnly Property ComAmmiCon2Column() As DataColumn
            Get
                Return (Me.dcComAmmiCon2)
            End Get
        End Property

        Public ReadOnly Property DatNasAmmiCon3Column() As DataColumn
            Get
                Return (Me.dcDatNasAmmiCon3)
            End Get
        End Property

        Public ReadOnly Property CodComAmmiCon3Column() As DataColumn
            Get
                Return (Me.dcCodComAmmiCon3)
            End Get
        End Property

        Public ReadOnly Property ComAmmiCon3Column() As DataColumn
            Get
                Return (Me.dcComAmmiCon3)
            End Get
        End Property

        Public ReadOnly Property DatNasAmmiCon4Column() As DataColumn
            Get
                Return (Me.dcDatNasAmmiCon4)
            End Get
        End Property

        Public ReadOnly Property CodComAmmiCon4Column() As DataColumn
            Get
                Return (Me.dcCodComAmmiCon4)
            End Get
        End Property

        Public ReadOnly Property ComAmmiCon4Column() As DataColumn
            Get
                Return (Me.dcComAmmiCon4)
            End Get
        End Property

        Public ReadOnly Property DatNasAmmiCon5Column() As DataColumn
            Get
                Return (Me.dcDatNasAmmiCon5)
            End Get
        End Property

        Public ReadOnly Property CodComAmmiCon5Column() As DataColumn
            Get
                Return (Me.dcCodComAmmiCon5)
            End Get
        End Property

        Public ReadOnly Property ComAmmiCon5Column() As DataColumn
            Get
                Return (Me.dcComAmmiCon5)
            End Get
        End Property

        Public ReadOnly Property DatNasPresDirColumn() As DataColumn
            Get
                Return (Me.dcDatNasPresDir)
            End Get
        End Property

        Public ReadOnly Property CodComPresDirColumn() As DataColumn
            Get
                Return (Me.dcCodComPresDir)
            End Get
        End Property

        Public ReadOnly Property ComPresDirColumn() As DataColumn
            Get
                Return (Me.dcComPresDir)
            End Get
        End Property

        Public ReadOnly Property DatNasPresDualColumn() As DataColumn
            Get
                Return (Me.dcDatNasPresDual)
            End Get
        End Property

        Public ReadOnly Property CodComPresDualColumn() As DataColumn
            Get
                Return (Me.dcCodComPresDual)
            End Get
        End Property

        Public ReadOnly Property ComPresDualColumn() As DataColumn
            Get
                Return (Me.dcComPresDual)
            End Get
        End Property

        ''' <summary>
        ''' ProfCodComFis, ProfComFis, ProfProFis, ProfIndFis and ProfCapFis mirror the Leg block
        ''' stem for stem, with Prof in front and Fis in place of Leg. For example, CodComLeg
        ''' corresponds to ProfCodComFis and CapLeg to ProfCapFis. The two blocks are independent
        ''' columns.
        ''' </summary>
        Public ReadOnly Property ProfCodComFisColumn() As DataColumn
            Get
                Return (Me.dcProfCodComFis)
            End Get
        End Property

        Public ReadOnly Property ProfComFisColumn() As DataColumn
            Get
                Return (Me.dcProfComFis)
            End Get
        End Property

        Public ReadOnly Property ProfProFisColumn() As DataColumn
            Get
                Return (Me.dcProfProFis)
            End Get
        End Property

        Public ReadOnly Property ProfIndFisColumn() As DataColumn
            Get
                Return (Me.dcProfIndFis)
            End Get
        End Property

        Public ReadOnly Property ProfCapFisColumn() As DataColumn
            Get
                Return (Me.dcProfCapFis)
            End Get
        End Property

        Public ReadOnly Property ProfPreTelColumn() As DataColumn
            Get
                Return (Me.dcProfPreTel)
            End Get
        End Property

        Public ReadOnly Property ProfNumTelColumn() As DataColumn
            Get
                Return (Me.dcProfNumTel)
            End Get
        End Property

        Public ReadOnly Property ProfEMailColumn() As DataColumn
            Get
                Return (Me.dcProfEMail)
            End Get
        End Property

        ''' <summary>
        ''' Only the column object is returned. Whether Sys_Identity is auto-increment or read-only
        ''' is set on that object, so check bridator AutoIncrement and ReadOnly properties instead of
        ''' assuming from the name before writing to it.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return (Me.dcSys_Identity)
            End Get
        End Property

        ''' <summary>
        ''' Telefono and ProfTelefono are separate columns from the PreTel/NumTel and
        ''' ProfPreTel/ProfNumTel pairs. These getters never combine or split between the pair and
        ''' the single column.
        ''' </summary>
        Public ReadOnly Property TelefonoColumn() As DataColumn
            Get
                Return (Me.dcTelefono)
            End Get
        End Property

        Public ReadOnly Property ProfTelefonoColumn() As DataColumn
            Get
                Return (Me.dcProfTelefono)
            End Get
        End Property

        Public ReadOnly Property CodFisAmmColumn() As DataColumn
            Get
                Return (Me.dcCodFisAmm)
            End Get
        End Property

        ''' <summary>
        ''' CodComResAmm and ComResAmm are a separate pair from CodComAmm and ComAmm. Filling one
        ''' pair leaves the other pair's cells as they were.
        ''' </summary>
        Public ReadOnly Property CodComResAmmColumn() As DataColumn
            Get
                Return (Me.dcCodComResAmm)
            End Get
        End Property

        Public ReadOnly Property ComResAmmColumn() As DataColumn
            Get
                Return (Me.dcComResAmm)
            End Get
        End Property

    End Class

End Class
