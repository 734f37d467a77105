Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_001DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each public property of this table hands out the DataColumn held in the matching dc
        ''' field, which lets callers index rows by column object instead of by name string. A typo
        ''' in a name string only fails at run time, while a wrong property name fails at compile
        ''' time. A row read through any of these columns gives back an Object that may be
        ''' DBNull.Value. Under Option Strict Off, assigning that to a typed variable converts at
        ''' run time, and a DBNull there raises InvalidCastException, so test the row with IsNull
        ''' before converting. The table implements the non-generic IEnumerable, so For Each over it
        ''' yields items typed as Object that must be cast before use.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' This returns the same DataColumn object the field holds, not a copy. ReadOnly
                ' only stops callers from replacing the reference; changing the returned column's
                ' own settings changes them for the whole table and every row in it. The getter
                ' neither creates nor checks the field, so if it was never assigned the result is
                ' Nothing. Passing that to a DataRow indexer raises ArgumentNullException.
                Return Me.dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' DatVarColumn and OraVarColumn return two different column objects, so a row keeps the
        ''' two values apart. Code that needs them as one moment must read both and join them
        ''' itself.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                ' The returned column can only index rows of this table. A row belonging to
                ' another table, even one with the same column names, raises ArgumentException
                ' when indexed with it.
                Return Me.dcDatVar
            End Get
        End Property

        ''' <summary>
        ''' The getter returns the field itself, so the DataColumnChangeEventArgs.Column seen in a
        ''' ColumnChanging or ColumnChanged handler can be tested against this property with Is.
        ''' That lets a handler react only to writes on this column.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' FlagEditColumn and FLAGColumn are distinct objects. A handler that tests e.Column Is
        ''' FLAGColumn does not see writes made through this one, and the reverse also holds.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                ' A write through this column on an Unchanged row moves its RowState to Modified.
                ' The row then appears in GetChanges(DataRowState.Modified) until AcceptChanges or
                ' RejectChanges is called.
                Return Me.dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' Rows.Find looks only at the columns listed in the table's PrimaryKey, and this getter
        ''' does not add the column to that key. Looking a row up by this value without it needs
        ''' Select or a loop over Rows.
        ''' </summary>
        Public ReadOnly Property KeyDicColumn() As DataColumn
            Get
                ' Setting Unique to True on the returned column adds a UniqueConstraint to the
                ' table. From then on, a second row holding an equal value raises
                ' ConstraintException.
                Return Me.dcKeyDic
            End Get
        End Property

        Public ReadOnly Property KeyRagSocColumn() As DataColumn
            Get
                ' Filter strings passed to Select and DataView.RowFilter name columns by
                ' ColumnName, and this property's name is not consulted. A filter on this column
                ' must spell the name the column was created with.
                Return Me.dcKeyRagSoc
            End Get
        End Property

        ''' <summary>
        ''' When the table's CaseSensitive is False, Select and Find match text in this column
        ''' without regard to case. Flipping that setting changes which rows match without any
        ''' change to the column.
        ''' </summary>
        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return Me.dcKeyCodFis
            End Get
        End Property

        ''' <summary>
        ''' What Row(TipoSocColumn) returns depends on the column's DataType. Under Option Strict
        ''' Off, comparing that Object with a literal of another type converts at run time, and a
        ''' failed conversion raises InvalidCastException instead of a compile error.
        ''' </summary>
        Public ReadOnly Property TipoSocColumn() As DataColumn
            Get
                Return Me.dcTipoSoc
            End Get
        End Property

        Public ReadOnly Property ParIvaColumn() As DataColumn
            Get
                ' With MaxLength set on a String column, assigning a longer value through it
                ' raises ArgumentException. The default MaxLength of -1 places no limit on length.
                Return Me.dcParIva
            End Get
        End Property

        ''' <summary>
        ''' CodFisColumn and KeyCodFisColumn return different objects, so writing one leaves the
        ''' other as it was. Any rule that the two agree must be kept by the code that writes them.
        ''' </summary>
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property

        ''' <summary>
        ''' Row(column, DataRowVersion.Original) reads the value as it stood at the last
        ''' AcceptChanges. A row in the Added state has no Original version, and that read raises
        ''' VersionNotFoundException.
        ''' </summary>
        Public ReadOnly Property SubInsColumn() As DataColumn
            Get
                Return Me.dcSubIns
            End Get
        End Property

        ''' <summary>
        ''' Denom1 is independent of DenomCapo further down. Neither accessor copies into or reads
        ''' from the other.
        ''' </summary>
        Public ReadOnly Property Denom1Column() As DataColumn
            Get
                ' Reading through this column on a Deleted row raises
                ' DeletedRowInaccessibleException. Row(column, DataRowVersion.Original) still
                ' returns the old value until AcceptChanges removes the row.
                Return Me.dcDenom1
            End Get
        End Property

        ''' <summary>
        ''' The Filler columns get accessors exactly like the named columns, so they appear in any
        ''' code that walks these properties. Their numbers are part of the public property names,
        ''' so renumbering them breaks every caller compiled against the old names.
        ''' </summary>
        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                ' DataRow, GetChanges and RejectChanges treat a Filler column like any other. A
                ' write here marks the row Modified exactly as a write to a named column does.
                Return Me.dcFiller01
            End Get
        End Property

        ''' <summary>
        ''' If the returned column has an Expression, its value is computed from other columns of
        ''' the row and writing through it raises ReadOnlyException. Reading is unaffected.
        ''' </summary>
        Public ReadOnly Property ReddIrapColumn() As DataColumn
            Get
                Return Me.dcReddIrap
            End Get
        End Property

        ''' <summary>
        ''' TipoDich, TipoDichIrap, TipoDichCNM and TipoDichSemp770 are four separate columns. No
        ''' accessor picks one of them from a mode value, so the caller chooses which property to
        ''' use.
        ''' </summary>
        Public ReadOnly Property TipoDichColumn() As DataColumn
            Get
                Return Me.dcTipoDich
            End Get
        End Property

        Public ReadOnly Property TipoDichIrapColumn() As DataColumn
            Get
                Return Me.dcTipoDichIrap
            End Get
        End Property

        Public ReadOnly Property TipoDichCNMColumn() As DataColumn
            Get
                Return Me.dcTipoDichCNM
            End Get
        End Property

        Public ReadOnly Property TipoDichSemp770Column() As DataColumn
            Get
                Return Me.dcTipoDichSemp770
            End Get
        End Property

        ''' <summary>
        ''' CorrIntParz770 and TipoDichSemp770 share the 770 suffix only in their names. Each
        ''' accessor returns its own column, and neither column is read or written by the other.
        ''' </summary>
        Public ReadOnly Property CorrIntParz770Column() As DataColumn
            Get
                Return Me.dcCorrIntParz770
            End Get
        End Property

        ''' <summary>
        ''' ImpDalColumn and ImpAlColumn return separate columns. Nothing here compares their two
        ''' values, so any check between them has to be coded by the caller.
        ''' </summary>
        Public ReadOnly Property ImpDalColumn() As DataColumn
            Get
                Return Me.dcImpDal
            End Get
        End Property

        Public ReadOnly Property ImpAlColumn() As DataColumn
            Get
                Return Me.dcImpAl
            End Get
        End Property

        ''' <summary>
        ''' Setting DefaultValue on the returned column makes NewRow fill it in each new row. A
        ''' DefaultValue set later applies only to rows created afterwards.
        ''' </summary>
        Public ReadOnly Property SimulazioneColumn() As DataColumn
            Get
                Return Me.dcSimulazione
            End Get
        End Property

        ''' <summary>
        ''' The Prg series has three accessors with the suffixes CNM, Irap and Red, while the
        ''' TipoDich series has four with none, Irap, CNM and Semp770. The two series do not line up
        ''' one to one by name, so code pairing them must map the suffixes itself.
        ''' </summary>
        Public ReadOnly Property PrgTipoDichCNMColumn() As DataColumn
            Get
                Return Me.dcPrgTipoDichCNM
            End Get
        End Property

        Public ReadOnly Property PrgTipoDichIrapColumn() As DataColumn
            Get
                Return Me.dcPrgTipoDichIrap
            End Get
        End Property

        Public ReadOnly Property PrgTipoDichRedColumn() As DataColumn
            Get
                Return Me.dcPrgTipoDichRed
            End Get
        End Property

        ''' <summary>
        ''' DataTable.Merge and ImportRow match columns by ColumnName, not by these column objects.
        ''' A source table whose names differ leaves this column's values untouched.
        ''' </summary>
        Public ReadOnly Property DatVarOmnColumn() As DataColumn
            Get
                Return Me.dcDatVarOmn
            End Get
        End Property

        ''' <summary>
        ''' SetOrdinal can change the column's Ordinal, but this property keeps returning the same
        ''' object. Code indexing rows through the property is unaffected, while code indexing by
        ''' number is not.
        ''' </summary>
        Public ReadOnly Property OraVarOmnColumn() As DataColumn
            Get
                Return Me.dcOraVarOmn
            End Get
        End Property

        ''' <summary>
        ''' CodAnag is spelled differently from the CodAna prefix used by columns such as CodAnaAmm
        ''' and CodAnaPres. Code that builds names from a prefix must handle this one on its own.
        ''' </summary>
        Public ReadOnly Property CodAnagColumn() As DataColumn
            Get
                Return Me.dcCodAnag
            End Get
        End Property

        ''' <summary>
        ''' Row.SetColumnError(NoGestAnagColumn, text) attaches a message to this column of that row
        ''' only. HasErrors then becomes True, and GetColumnsInError returns this column object.
        ''' </summary>
        Public ReadOnly Property NoGestAnagColumn() As DataColumn
            Get
                Return Me.dcNoGestAnag
            End Get
        End Property

        ''' <summary>
        ''' CodComLeg and ComLeg are independent, and nothing here fills one from the other. A
        ''' writer that changes one must decide about the other itself.
        ''' </summary>
        Public ReadOnly Property CodComLegColumn() As DataColumn
            Get
                Return Me.dcCodComLeg
            End Get
        End Property

        Public ReadOnly Property ComLegColumn() As DataColumn
            Get
                Return Me.dcComLeg
            End Get
        End Property

        ''' <summary>
        ''' ProLeg, IndLeg and CapLeg are stored as three separate columns, and nothing here joins
        ''' them. Code that shows them together must assemble them and check each part with IsNull.
        ''' </summary>
        Public ReadOnly Property ProLegColumn() As DataColumn
            Get
                Return Me.dcProLeg
            End Get
        End Property

        Public ReadOnly Property IndLegColumn() As DataColumn
            Get
                Return Me.dcIndLeg
            End Get
        End Property

        ''' <summary>
        ''' If AllowDBNull is False on the returned column, assigning DBNull.Value through it raises
        ''' NoNullAllowedException. With the default of True the assignment succeeds, and IsNull
        ''' then returns True.
        ''' </summary>
        Public ReadOnly Property CapLegColumn() As DataColumn
            Get
                Return Me.dcCapLeg
            End Get
        End Property

        ''' <summary>
        ''' PreTel and NumTel are separate columns from Telefono, further down. These accessors do
        ''' nothing to keep the two forms in step, so code that writes one must decide for itself
        ''' whether the other needs updating.
        ''' </summary>
        Public ReadOnly Property PreTelColumn() As DataColumn
            Get
                Return Me.dcPreTel
            End Get
        End Property

        Public ReadOnly Property NumTelColumn() As DataColumn
            Get
                Return Me.dcNumTel
            End Get
        End Property

        ''' <summary>
        ''' The 1 in CodPro1, DesPro1 and NumRea1 pairs them with CodPro2, DesPro2 and NumRea2
        ''' further down by name alone. No accessor takes the digit as an argument.
        ''' </summary>
        Public ReadOnly Property CodPro1Column() As DataColumn
            Get
                Return Me.dcCodPro1
            End Get
        End Property

        ''' <summary>
        ''' DesPro1 holds whatever was written to it, independent of CodPro1. A row can therefore
        ''' carry values in the two that do not agree.
        ''' </summary>
        Public ReadOnly Property DesPro1Column() As DataColumn
            Get
                Return Me.dcDesPro1
            End Get
        End Property

        Public ReadOnly Property NumRea1Column() As DataColumn
            Get
                Return Me.dcNumRea1
            End Get
        End Property

        ''' <summary>
        ''' CapSocEuro, NumAzioni, SotCapitale and CapVersEuro are separate columns, and these
        ''' accessors do no arithmetic. Any total or ratio across them must convert each Object
        ''' after checking IsNull.
        ''' </summary>
        Public ReadOnly Property CapSocEuroColumn() As DataColumn
            Get
                Return Me.dcCapSocEuro
            End Get
        End Property

        Public ReadOnly Property NumAzioniColumn() As DataColumn
            Get
                Return Me.dcNumAzioni
            End Get
        End Property

        Public ReadOnly Property SotCapitaleColumn() As DataColumn
            Get
                Return Me.dcSotCapitale
            End Get
        End Property

        Public ReadOnly Property CapVersEuroColumn() As DataColumn
            Get
                Return Me.dcCapVersEuro
            End Get
        End Property

        ''' <summary>
        ''' DataTable.Compute can aggregate this column, but its expression and filter strings name
        ''' the column by ColumnName, not through this property.
        ''' </summary>
        Public ReadOnly Property ComCamComColumn() As DataColumn
            Get
                Return Me.dcComCamCom
            End Get
        End Property

        Public ReadOnly Property NomeTribColumn() As DataColumn
            Get
                Return Me.dcNomeTrib
            End Get
        End Property

        Public ReadOnly Property QuotaBorsaColumn() As DataColumn
            Get
                Return Me.dcQuotaBorsa
            End Get
        End Property

        ''' <summary>
        ''' A write made between BeginEdit and CancelEdit is rolled back to the earlier value.
        ''' EndEdit keeps the write and raises RowChanged.
        ''' </summary>
        Public ReadOnly Property AlboCooperativoColumn() As DataColumn
            Get
                Return Me.dcAlboCooperativo
            End Get
        End Property

        Public ReadOnly Property SocDirColumn() As DataColumn
            Get
                Return Me.dcSocDir
            End Get
        End Property

        ''' <summary>
        ''' CodiceAtti and DescrAtt are independent columns, and the accessors do not check one
        ''' against the other.
        ''' </summary>
        Public ReadOnly Property CodiceAttiColumn() As DataColumn
            Get
                Return Me.dcCodiceAtti
            End Get
        End Property

        Public ReadOnly Property DescrAttColumn() As DataColumn
            Get
                Return Me.dcDescrAtt
            End Get
        End Property

        Public ReadOnly Property DenomCapoColumn() As DataColumn
            Get
                Return Me.dcDenomCapo
            End Get
        End Property

        ''' <summary>
        ''' CodEst and Estero are separate columns, and nothing here sets either one from the other.
        ''' </summary>
        Public ReadOnly Property CodEstColumn() As DataColumn
            Get
                Return Me.dcCodEst
            End Get
        End Property

        Public ReadOnly Property EsteroColumn() As DataColumn
            Get
                Return Me.dcEstero
            End Get
        End Property

        ''' <summary>
        ''' GetColumnError(IndicazioneXBRLColumn) returns an empty string when no error is set for
        ''' this column of the row. ClearErrors removes the errors from every column of the row at
        ''' once.
        ''' </summary>
        Public ReadOnly Property IndicazioneXBRLColumn() As DataColumn
            Get
                Return Me.dcIndicazioneXBRL
            End Get
        End Property

        Public ReadOnly Property SocLiquidaColumn() As DataColumn
            Get
                Return Me.dcSocLiquida
            End Get
        End Property

        ''' <summary>
        ''' SocLiquida and SocUnico are two columns, so a row can hold values in both. The accessors
        ''' enforce no choice between them.
        ''' </summary>
        Public ReadOnly Property SocUnicoColumn() As DataColumn
            Get
                Return Me.dcSocUnico
            End Get
        End Property

        ''' <summary>
        ''' Filler02 through Filler14 run on here, Filler15 to Filler21 come after DenGruppoSoc, and
        ''' Filler22 comes after Qualifica. The filler numbers therefore span three separate blocks
        ''' of accessors.
        ''' </summary>
        Public ReadOnly Property Filler02Column() As DataColumn
            Get
                Return Me.dcFiller02
            End Get
        End Property

        Public ReadOnly Property Filler03Column() As DataColumn
            Get
                Return Me.dcFiller03
            End Get
        End Property

        Public ReadOnly Property Filler04Column() As DataColumn
            Get
                Return Me.dcFiller04
            End Get
        End Property

        Public ReadOnly Property Filler05Column() As DataColumn
            Get
                Return Me.dcFiller05
            End Get
        End Property

        Public ReadOnly Property Filler06Column() As DataColumn
            Get
                Return Me.dcFiller06
            End Get
        End Property

        Public ReadOnly Property Filler07Column() As DataColumn
            Get
                Return Me.dcFiller07
            End Get
        End Property

        Public ReadOnly Property Filler08Column() As DataColumn
            Get
                Return Me.dcFiller08
            End Get
        End Property

        Public ReadOnly Property Filler09Column() As DataColumn
            Get
                Return Me.dcFiller09
            End Get
        End Property

        Public ReadOnly Property Filler10Column() As DataColumn
            Get
                Return Me.dcFiller10
            End Get
        End Property

        Public ReadOnly Property Filler11Column() As DataColumn
            Get
                Return Me.dcFiller11
            End Get
        End Property

        Public ReadOnly Property Filler12Column() As DataColumn
            Get
                Return Me.dcFiller12
            End Get
        End Property

        Public ReadOnly Property Filler13Column() As DataColumn
            Get
                Return Me.dcFiller13
            End Get
        End Property

        Public ReadOnly Property Filler14Column() As DataColumn
            Get
                Return Me.dcFiller14
            End Get
        End Property

        ''' <summary>
        ''' EMail and NonInviareMail are independent columns, and reading one tells nothing about
        ''' the other.
        ''' </summary>
        Public ReadOnly Property EMailColumn() As DataColumn
            Get
                Return Me.dcEMail
            End Get
        End Property

        Public ReadOnly Property NonInviareMailColumn() As DataColumn
            Get
                Return Me.dcNonInviareMail
            End Get
        End Property

        ''' <summary>
        ''' WriteXml writes this column according to its ColumnMapping. With MappingType.Hidden the
        ''' column is left out, and with Attribute it is written as an XML attribute.
        ''' </summary>
        Public ReadOnly Property TipoAmmColumn() As DataColumn
            Get
                Return Me.dcTipoAmm
            End Get
        End Property

        Public ReadOnly Property DatVarAmmColumn() As DataColumn
            Get
                Return Me.dcDatVarAmm
            End Get
        End Property

        Public ReadOnly Property OraVarAmmColumn() As DataColumn
            Get
                Return Me.dcOraVarAmm
            End Get
        End Property

        Public ReadOnly Property CognAmmColumn() As DataColumn
            Get
                Return Me.dcCognAmm
            End Get
        End Property

        Public ReadOnly Property NomeAmmColumn() As DataColumn
            Get
                Return Me.dcNomeAmm
            End Get
        End Property

        ''' <summary>
        ''' CodAnaAmm closes the first Amm trio. DatNasAmm, CodComAmm and ComAmm come in the later
        ''' block, and CodFisAmm, CodComResAmm and ComResAmm come at the end, so the Amm columns
        ''' span three places.
        ''' </summary>
        Public ReadOnly Property CodAnaAmmColumn() As DataColumn
            Get
                Return Me.dcCodAnaAmm
            End Get
        End Property

        ''' <summary>
        ''' CognLiq, NomeLiq and CodAnaLiq pair with DatNasLiq, CodComLiq and ComLiq in the later
        ''' block by name only. They are separate from the five ColleLiqui slots.
        ''' </summary>
        Public ReadOnly Property CognLiqColumn() As DataColumn
            Get
                Return Me.dcCognLiq
            End Get
        End Property

        Public ReadOnly Property NomeLiqColumn() As DataColumn
            Get
                Return Me.dcNomeLiq
            End Get
        End Property

        Public ReadOnly Property CodAnaLiqColumn() As DataColumn
            Get
                Return Me.dcCodAnaLiq
            End Get
        End Property

        ''' <summary>
        ''' CognPres, NomePres, FirmaDocPDFPres and CodAnaPres here, with DatNasPre, CodComPres and
        ''' ComPres later, form one group by name only. The table puts no constraint across them.
        ''' </summary>
        Public ReadOnly Property CognPresColumn() As DataColumn
            Get
                Return Me.dcCognPres
            End Get
        End Property

        Public ReadOnly Property NomePresColumn() As DataColumn
            Get
                Return Me.dcNomePres
            End Get
        End Property

        ''' <summary>
        ''' FirmaDocPDFPres sits with the Pres group, but the link is in the name only. Nothing here
        ''' ties a signature column to the person columns around it.
        ''' </summary>
        Public ReadOnly Property FirmaDocPDFPresColumn() As DataColumn
            Get
                Return Me.dcFirmaDocPDFPres
            End Get
        End Property

        Public ReadOnly Property CodAnaPresColumn() As DataColumn
            Get
                Return Me.dcCodAnaPres
            End Get
        End Property

        ''' <summary>
        ''' The AmmiDel group places FirmaDocPDFAmmiDel between its Nome and CodAna columns, in the
        ''' same order as Pres. Its DatNas, CodCom and Com columns later are spelled AmmDel, without
        ''' the i.
        ''' </summary>
        Public ReadOnly Property CognAmmiDelColumn() As DataColumn
            Get
                Return Me.dcCognAmmiDel
            End Get
        End Property

        Public ReadOnly Property NomeAmmiDelColumn() As DataColumn
            Get
                Return Me.dcNomeAmmiDel
            End Get
        End Property

        Public ReadOnly Property FirmaDocPDFAmmiDelColumn() As DataColumn
            Get
                Return Me.dcFirmaDocPDFAmmiDel
            End Get
        End Property

        Public ReadOnly Property CodAnaAmmiDelColumn() As DataColumn
            Get
                Return Me.dcCodAnaAmmiDel
            End Get
        End Property

        ''' <summary>
        ''' AmmiDis has Cogn, Nome and CodAna accessors here with no FirmaDocPDF accessor beside
        ''' them, unlike AmmiDel just above.
        ''' </summary>
        Public ReadOnly Property CognAmmiDisColumn() As DataColumn
            Get
                Return Me.dcCognAmmiDis
            End Get
        End Property

        Public ReadOnly Property NomeAmmiDisColumn() As DataColumn
            Get
                Return Me.dcNomeAmmiDis
            End Get
        End Property

        Public ReadOnly Property CodAnaAmmiDisColumn() As DataColumn
            Get
                Return Me.dcCodAnaAmmiDis
            End Get
        End Property

        ''' <summary>
        ''' The AmmiCon slots 1 to 5 each have their own Cogn, Nome, FirmaDocPDF and CodAna
        ''' accessors, with no property that maps a slot number to a column. Code that handles every
        ''' slot has to name each property. Adding or removing a slot means touching each of these
        ''' series, plus the DatNas, CodCom and Com series further down.
        ''' </summary>
        Public ReadOnly Property CognAmmiCon1Column() As DataColumn
            Get
                Return Me.dcCognAmmiCon1
            End Get
        End Property

        Public ReadOnly Property NomeAmmiCon1Column() As DataColumn
            Get
                Return Me.dcNomeAmmiCon1
            End Get
        End Property

        ''' <summary>
        ''' The 01 in FirmaDocPDF01 pairs it with AmmiCon1 only by position and suffix. Renumbering
        ''' one series without the other breaks that correspondence silently, because the compiler
        ''' cannot see it.
        ''' </summary>
        Public ReadOnly Property FirmaDocPDF01Column() As DataColumn
            Get
                Return Me.dcFirmaDocPDF01
            End Get
        End Property

        Public ReadOnly Property CodAnaAmmiCon1Column() As DataColumn
            Get
                Return Me.dcCodAnaAmmiCon1
            End Get
        End Property

        Public ReadOnly Property CognAmmiCon2Column() As DataColumn
            Get
                Return Me.dcCognAmmiCon2
            End Get
        End Property

        Public ReadOnly Property NomeAmmiCon2Column() As DataColumn
            Get
                Return Me.dcNomeAmmiCon2
            End Get
        End Property

        Public ReadOnly Property FirmaDocPDF02Column() As DataColumn
            Get
                Return Me.dcFirmaDocPDF02
            End Get
        End Property

        ''' <summary>
        ''' The table's row count says nothing about how many AmmiCon slots are filled in a row.
        ''' Each slot is tested by reading its own columns, for example with IsNull.
        ''' </summary>
        Public ReadOnly Property CodAnaAmmiCon2Column() As DataColumn
            Get
                Return Me.dcCodAnaAmmiCon2
            End Get
        End Property

        Public ReadOnly Property CognAmmiCon3Column() As DataColumn
            Get
                Return Me.dcCognAmmiCon3
            End Get
        End Property

        Public ReadOnly Property NomeAmmiCon3Column() As DataColumn
            Get
                Return Me.dcNomeAmmiCon3
            End Get
        End Property

        Public ReadOnly Property FirmaDocPDF03Column() As DataColumn
            Get
                Return Me.dcFirmaDocPDF03
            End Get
        End Property

        Public ReadOnly Property CodAnaAmmiCon3Column() As DataColumn
            Get
                Return Me.dcCodAnaAmmiCon3
            End Get
        End Property

        Public ReadOnly Property CognAmmiCon4Column() As DataColumn
            Get
                Return Me.dcCognAmmiCon4
            End Get
        End Property

        Public ReadOnly Property NomeAmmiCon4Column() As DataColumn
            Get
                Return Me.dcNomeAmmiCon4
            End Get
        End Property

        Public ReadOnly Property FirmaDocPDF04Column() As DataColumn
            Get
                Return Me.dcFirmaDocPDF04
            End Get
        End Property

        Public ReadOnly Property CodAnaAmmiCon4Column() As DataColumn
            Get
                Return Me.dcCodAnaAmmiCon4
            End Get
        End Property

        Public ReadOnly Property CognAmmiCon5Column() As DataColumn
            Get
                Return Me.dcCognAmmiCon5
            End Get
        End Property

        Public ReadOnly Property NomeAmmiCon5Column() As DataColumn
            Get
                Return Me.dcNomeAmmiCon5
            End Get
        End Property

        Public ReadOnly Property FirmaDocPDF05Column() As DataColumn
            Get
                Return Me.dcFirmaDocPDF05
            End Get
        End Property

        Public ReadOnly Property CodAnaAmmiCon5Column() As DataColumn
            Get
                Return Me.dcCodAnaAmmiCon5
            End Get
        End Property

        ''' <summary>
        ''' PresDual has its Cogn, Nome and CodAna accessors here and its DatNas, CodCom and Com
        ''' accessors in the later block. The Dual suffix keeps it apart from plain Pres.
        ''' </summary>
        Public ReadOnly Property CognPresDualColumn() As DataColumn
            Get
                Return Me.dcCognPresDual
            End Get
        End Property

        Public ReadOnly Property NomePresDualColumn() As DataColumn
            Get
                Return Me.dcNomePresDual
            End Get
        End Property

        Public ReadOnly Property CodAnaPresDualColumn() As DataColumn
            Get
                Return Me.dcCodAnaPresDual
            End Get
        End Property

        ''' <summary>
        ''' DataRow.HasVersion(DataRowVersion.Proposed) is True only while an edit is open. Reading
        ''' this column with the Proposed version outside an edit raises VersionNotFoundException.
        ''' </summary>
        Public ReadOnly Property CognCollColumn() As DataColumn
            Get
                Return Me.dcCognColl
            End Get
        End Property

        Public ReadOnly Property NomeCollColumn() As DataColumn
            Get
                Return Me.dcNomeColl
            End Get
        End Property

        Public ReadOnly Property CodAnaCollColumn() As DataColumn
            Get
                Return Me.dcCodAnaColl
            End Get
        End Property

        ''' <summary>
        ''' PresComi and PresCons each have Cogn, Nome and CodAna accessors. The two groups share
        ''' the Pres prefix but no column, so writing one leaves the other unchanged.
        ''' </summary>
        Public ReadOnly Property CognPresComiColumn() As DataColumn
            Get
                Return Me.dcCognPresComi
            End Get
        End Property

        Public ReadOnly Property NomePresComiColumn() As DataColumn
            Get
                Return Me.dcNomePresComi
            End Get
        End Property

        Public ReadOnly Property CodAnaPresComiColumn() As DataColumn
            Get
                Return Me.dcCodAnaPresComi
            End Get
        End Property

        Public ReadOnly Property CognPresConsColumn() As DataColumn
            Get
                Return Me.dcCognPresCons
            End Get
        End Property

        Public ReadOnly Property NomePresConsColumn() As DataColumn
            Get
                Return Me.dcNomePresCons
            End Get
        End Property

        Public ReadOnly Property CodAnaPresConsColumn() As DataColumn
            Get
                Return Me.dcCodAnaPresCons
            End Get
        End Property

        ''' <summary>
        ''' Reviso puts its role first, as in RevisoCognome, where most groups put it last, as in
        ''' CognPres. Its CodAna column is CodAnaRev, and Segre below uses the same role-first
        ''' order, so name patterns here are not uniform.
        ''' </summary>
        Public ReadOnly Property RevisoCognomeColumn() As DataColumn
            Get
                Return Me.dcRevisoCognome
            End Get
        End Property

        Public ReadOnly Property RevisoNomeColumn() As DataColumn
            Get
                Return Me.dcRevisoNome
            End Get
        End Property

        Public ReadOnly Property CodAnaRevColumn() As DataColumn
            Get
                Return Me.dcCodAnaRev
            End Get
        End Property

        Public ReadOnly Property SegreCognomeColumn() As DataColumn
            Get
                Return Me.dcSegreCognome
            End Get
        End Property

        Public ReadOnly Property SegreNomeColumn() As DataColumn
            Get
                Return Me.dcSegreNome
            End Get
        End Property

        ''' <summary>
        ''' Caption defaults to ColumnName and may be changed on the returned column. Select,
        ''' Compute and Find still use ColumnName, whatever Caption says.
        ''' </summary>
        Public ReadOnly Property ModalitaColumn() As DataColumn
            Get
                Return Me.dcModalita
            End Get
        End Property

        ''' <summary>
        ''' CodUfficio, SubCodUfficio and DesUfficio are three independent columns. Nothing here
        ''' builds one from another or checks SubCodUfficio against CodUfficio.
        ''' </summary>
        Public ReadOnly Property CodUfficioColumn() As DataColumn
            Get
                Return Me.dcCodUfficio
            End Get
        End Property

        Public ReadOnly Property SubCodUfficioColumn() As DataColumn
            Get
                Return Me.dcSubCodUfficio
            End Get
        End Property

        Public ReadOnly Property DesUfficioColumn() As DataColumn
            Get
                Return Me.dcDesUfficio
            End Get
        End Property

        Public ReadOnly Property CodPro2Column() As DataColumn
            Get
                Return Me.dcCodPro2
            End Get
        End Property

        Public ReadOnly Property DesPro2Column() As DataColumn
            Get
                Return Me.dcDesPro2
            End Get
        End Property

        Public ReadOnly Property NumRea2Column() As DataColumn
            Get
                Return Me.dcNumRea2
            End Get
        End Property

        Public ReadOnly Property AutorizzazioneColumn() As DataColumn
            Get
                Return Me.dcAutorizzazione
            End Get
        End Property

        ''' <summary>
        ''' DataSottAll, CodComSottAll and ComSottAll form one group by the SottAll suffix only.
        ''' Each column holds its value independently.
        ''' </summary>
        Public ReadOnly Property DataSottAllColumn() As DataColumn
            Get
                Return Me.dcDataSottAll
            End Get
        End Property

        Public ReadOnly Property CodComSottAllColumn() As DataColumn
            Get
                Return Me.dcCodComSottAll
            End Get
        End Property

        Public ReadOnly Property ComSottAllColumn() As DataColumn
            Get
                Return Me.dcComSottAll
            End Get
        End Property

        ''' <summary>
        ''' DataRegVerb and NumRegVerb are separate columns, and nothing here checks that both are
        ''' set or both are empty.
        ''' </summary>
        Public ReadOnly Property DataRegVerbColumn() As DataColumn
            Get
                Return Me.dcDataRegVerb
            End Get
        End Property

        Public ReadOnly Property NumRegVerbColumn() As DataColumn
            Get
                Return Me.dcNumRegVerb
            End Get
        End Property

        Public ReadOnly Property CodicePraticaColumn() As DataColumn
            Get
                Return Me.dcCodicePratica
            End Get
        End Property

        ''' <summary>
        ''' PagineNI carries the NI suffix seen in ConformitaDesNI and Escludi_NI, but it is its own
        ''' column, and nothing here links them.
        ''' </summary>
        Public ReadOnly Property PagineNIColumn() As DataColumn
            Get
                Return Me.dcPagineNI
            End Get
        End Property

        ''' <summary>
        ''' PresDir has its Cogn and Nome accessors here, while its DatNas, CodCom and Com accessors
        ''' sit in the later block with the other groups.
        ''' </summary>
        Public ReadOnly Property CognPresDirColumn() As DataColumn
            Get
                Return Me.dcCognPresDir
            End Get
        End Property

        Public ReadOnly Property NomePresDirColumn() As DataColumn
            Get
                Return Me.dcNomePresDir
            End Get
        End Property

        ''' <summary>
        ''' The Prof columns are spread out: ProfCognome to ProfQualifica here, then ProfCodAnaInt
        ''' later, ProfCodComFis to ProfCapFis, ProfPreTel, ProfNumTel and ProfEMail, and finally
        ''' ProfTelefono near the end.
        ''' </summary>
        Public ReadOnly Property ProfCognomeColumn() As DataColumn
            Get
                Return Me.dcProfCognome
            End Get
        End Property

        Public ReadOnly Property ProfNomeColumn() As DataColumn
            Get
                Return Me.dcProfNome
            End Get
        End Property

        Public ReadOnly Property ProfCFColumn() As DataColumn
            Get
                Return Me.dcProfCF
            End Get
        End Property

        Public ReadOnly Property ProfQualificaColumn() As DataColumn
            Get
                Return Me.dcProfQualifica
            End Get
        End Property

        ''' <summary>
        ''' NumeroAlbo, SiglaProvincia and DesProvincia sit right after the Prof columns but lack
        ''' the Prof prefix. Nothing in their names or code ties them to that group.
        ''' </summary>
        Public ReadOnly Property NumeroAlboColumn() As DataColumn
            Get
                Return Me.dcNumeroAlbo
            End Get
        End Property

        Public ReadOnly Property SiglaProvinciaColumn() As DataColumn
            Get
                Return Me.dcSiglaProvincia
            End Get
        End Property

        Public ReadOnly Property DesProvinciaColumn() As DataColumn
            Get
                Return Me.dcDesProvincia
            End Get
        End Property

        ''' <summary>
        ''' PresDel has only Cogn and Nome accessors in this block, followed directly by the
        ''' ConformitaDes series. Code that gathers person columns cannot expect every Cogn column
        ''' to be followed by a CodAna column.
        ''' </summary>
        Public ReadOnly Property CognPresDelColumn() As DataColumn
            Get
                Return Me.dcCognPresDel
            End Get
        End Property

        Public ReadOnly Property NomePresDelColumn() As DataColumn
            Get
                Return Me.dcNomePresDel
            End Get
        End Property

        ''' <summary>
        ''' The NI, VA, AA, AI and XX suffixes recur in the ConformitaDes, DichConf and Escludi
        ''' series. Each suffix is a separate column in each series, and nothing here links a column
        ''' in one series to the one with the same suffix in another.
        ''' </summary>
        Public ReadOnly Property ConformitaDesNIColumn() As DataColumn
            Get
                Return Me.dcConformitaDesNI
            End Get
        End Property

        Public ReadOnly Property DichConfCodColumn() As DataColumn
            Get
                Return Me.dcDichConfCod
            End Get
        End Property

        Public ReadOnly Property DichConfNPagColumn() As DataColumn
            Get
                Return Me.dcDichConfNPag
            End Get
        End Property

        Public ReadOnly Property ConformitaDesVAColumn() As DataColumn
            Get
                Return Me.dcConformitaDesVA
            End Get
        End Property

        Public ReadOnly Property ConformitaDesAAColumn() As DataColumn
            Get
                Return Me.dcConformitaDesAA
            End Get
        End Property

        Public ReadOnly Property ConformitaDesAIColumn() As DataColumn
            Get
                Return Me.dcConformitaDesAI
            End Get
        End Property

        Public ReadOnly Property ConformitaDesXXColumn() As DataColumn
            Get
                Return Me.dcConformitaDesXX
            End Get
        End Property

        ''' <summary>
        ''' DataTable.Clone copies this column's definition, including DataType, MaxLength and
        ''' Expression, into a new table with no rows. The copy's column is a different object, so
        ''' this property cannot index rows of the clone.
        ''' </summary>
        Public ReadOnly Property DenGruppoSocColumn() As DataColumn
            Get
                Return Me.dcDenGruppoSoc
            End Get
        End Property

        ''' <summary>
        ''' Filler15 to Filler21 continue the numbering from Filler14 and come before the Escludi
        ''' series. The numbers say nothing about each column's Ordinal in Columns.
        ''' </summary>
        Public ReadOnly Property Filler15Column() As DataColumn
            Get
                Return Me.dcFiller15
            End Get
        End Property

        Public ReadOnly Property Filler16Column() As DataColumn
            Get
                Return Me.dcFiller16
            End Get
        End Property

        Public ReadOnly Property Filler17Column() As DataColumn
            Get
                Return Me.dcFiller17
            End Get
        End Property

        Public ReadOnly Property Filler18Column() As DataColumn
            Get
                Return Me.dcFiller18
            End Get
        End Property

        Public ReadOnly Property Filler19Column() As DataColumn
            Get
                Return Me.dcFiller19
            End Get
        End Property

        Public ReadOnly Property Filler20Column() As DataColumn
            Get
                Return Me.dcFiller20
            End Get
        End Property

        Public ReadOnly Property Filler21Column() As DataColumn
            Get
                Return Me.dcFiller21
            End Get
        End Property

        ''' <summary>
        ''' The Escludi columns are independent of the ConformitaDes columns with the same suffix,
        ''' so setting one does not change the other through these accessors.
        ''' </summary>
        Public ReadOnly Property Escludi_NIColumn() As DataColumn
            Get
                Return Me.dcEscludi_NI
            End Get
        End Property

        Public ReadOnly Property Escludi_VAColumn() As DataColumn
            Get
                Return Me.dcEscludi_VA
            End Get
        End Property

        ''' <summary>
        ''' The Escludi series has a VP member that no ConformitaDes accessor carries, and it has no
        ''' XX member. A loop over suffixes therefore needs a different list for each series.
        ''' </summary>
        Public ReadOnly Property Escludi_VPColumn() As DataColumn
            Get
                Return Me.dcEscludi_VP
            End Get
        End Property

        Public ReadOnly Property Escludi_AAColumn() As DataColumn
            Get
                Return Me.dcEscludi_AA
            End Get
        End Property

        Public ReadOnly Property Escludi_AIColumn() As DataColumn
            Get
                Return Me.dcEscludi_AI
            End Get
        End Property

        ''' <summary>
        ''' A DataRelation built on this column needs parent and child columns of matching DataType.
        ''' This accessor supplies the object that DataRelation's constructor takes.
        ''' </summary>
        Public ReadOnly Property DataApproBilColumn() As DataColumn
            Get
                Return Me.dcDataApproBil
            End Get
        End Property

        ''' <summary>
        ''' Qualifica and ProfQualifica are two columns, and writing one leaves the other unchanged.
        ''' </summary>
        Public ReadOnly Property QualificaColumn() As DataColumn
            Get
                Return Me.dcQualifica
            End Get
        End Property

        Public ReadOnly Property Filler22Column() As DataColumn
            Get
                Return Me.dcFiller22
            End Get
        End Property

        ''' <summary>
        ''' RejectChanges on a row puts this column back to its Original value, or removes the row
        ''' if it was Added. It undoes edits in every column of the row at once, not just this one.
        ''' </summary>
        Public ReadOnly Property CodiceValutaColumn() As DataColumn
            Get
                Return Me.dcCodiceValuta
            End Get
        End Property

        ''' <summary>
        ''' A ColleLiqui slot is spread across three series: Cogn, Nome and CodAna here;
        ''' FirmaPDFLiqui with a two-digit suffix below; and DatNas, CodCom and Com further down.
        ''' The slot number is written as 1 in some names and 01 in others, so code that builds
        ''' names from the slot number must use both formats.
        ''' </summary>
        Public ReadOnly Property CognColleLiqui1Column() As DataColumn
            Get
                Return Me.dcCognColleLiqui1
            End Get
        End Property

        Public ReadOnly Property NomeColleLiqui1Column() As DataColumn
            Get
                Return Me.dcNomeColleLiqui1
            End Get
        End Property

        Public ReadOnly Property CodAnaColleLiqui1Column() As DataColumn
            Get
                Return Me.dcCodAnaColleLiqui1
            End Get
        End Property

        Public ReadOnly Property CognColleLiqui2Column() As DataColumn
            Get
                Return Me.dcCognColleLiqui2
            End Get
        End Property

        Public ReadOnly Property NomeColleLiqui2Column() As DataColumn
            Get
                Return Me.dcNomeColleLiqui2
            End Get
        End Property

        Public ReadOnly Property CodAnaColleLiqui2Column() As DataColumn
            Get
                Return Me.dcCodAnaColleLiqui2
            End Get
        End Property

        Public ReadOnly Property CognColleLiqui3Column() As DataColumn
            Get
                Return Me.dcCognColleLiqui3
            End Get
        End Property

        Public ReadOnly Property NomeColleLiqui3Column() As DataColumn
            Get
                Return Me.dcNomeColleLiqui3
            End Get
        End Property

        Public ReadOnly Property CodAnaColleLiqui3Column() As DataColumn
            Get
                Return Me.dcCodAnaColleLiqui3
            End Get
        End Property

        Public ReadOnly Property CognColleLiqui4Column() As DataColumn
            Get
                Return Me.dcCognColleLiqui4
            End Get
        End Property

        Public ReadOnly Property NomeColleLiqui4Column() As DataColumn
            Get
                Return Me.dcNomeColleLiqui4
            End Get
        End Property

        Public ReadOnly Property CodAnaColleLiqui4Column() As DataColumn
            Get
                Return Me.dcCodAnaColleLiqui4
            End Get
        End Property

        Public ReadOnly Property CognColleLiqui5Column() As DataColumn
            Get
                Return Me.dcCognColleLiqui5
            End Get
        End Property

        Public ReadOnly Property NomeColleLiqui5Column() As DataColumn
            Get
                Return Me.dcNomeColleLiqui5
            End Get
        End Property

        Public ReadOnly Property CodAnaColleLiqui5Column() As DataColumn
            Get
                Return Me.dcCodAnaColleLiqui5
            End Get
        End Property

        ''' <summary>
        ''' AziendaDiProva sits between the ColleLiqui accessors and the FirmaPDFLiqui series. Its
        ''' place in the list does not link it to either group.
        ''' </summary>
        Public ReadOnly Property AziendaDiProvaColumn() As DataColumn
            Get
                Return Me.dcAziendaDiProva
            End Get
        End Property

        ''' <summary>
        ''' FirmaPDFLiqui01 to 05 match ColleLiqui1 to 5 by position only. The zero-padded suffix
        ''' here differs from the single digit in the ColleLiqui names.
        ''' </summary>
        Public ReadOnly Property FirmaPDFLiqui01Column() As DataColumn
            Get
                Return Me.dcFirmaPDFLiqui01
            End Get
        End Property

        Public ReadOnly Property FirmaPDFLiqui02Column() As DataColumn
            Get
                Return Me.dcFirmaPDFLiqui02
            End Get
        End Property

        Public ReadOnly Property FirmaPDFLiqui03Column() As DataColumn
            Get
                Return Me.dcFirmaPDFLiqui03
            End Get
        End Property

        Public ReadOnly Property FirmaPDFLiqui04Column() As DataColumn
            Get
                Return Me.dcFirmaPDFLiqui04
            End Get
        End Property

        Public ReadOnly Property FirmaPDFLiqui05Column() As DataColumn
            Get
                Return Me.dcFirmaPDFLiqui05
            End Get
        End Property

        ''' <summary>
        ''' DichConfNPag has no suffix, while DichConfVANPag, DichConfXXNPag and DichConfAANPag
        ''' insert VA, XX and AA before NPag. The suffix sits in the middle of these names, unlike
        ''' ConformitaDes and Escludi, where it ends the name.
        ''' </summary>
        Public ReadOnly Property DichConfVANPagColumn() As DataColumn
            Get
                Return Me.dcDichConfVANPag
            End Get
        End Property

        Public ReadOnly Property DichConfXXNPagColumn() As DataColumn
            Get
                Return Me.dcDichConfXXNPag
            End Get
        End Property

        Public ReadOnly Property DichConfAANPagColumn() As DataColumn
            Get
                Return Me.dcDichConfAANPag
            End Get
        End Property

        ''' <summary>
        ''' Var_Data, Var_Ora and Var_SiglaOp are distinct from DatVar and OraVar at the top of the
        ''' table, and from DatVarOmn, OraVarOmn, DatVarAmm and OraVarAmm. These accessors keep none
        ''' of these pairs in step with one another.
        ''' </summary>
        Public ReadOnly Property Var_DataColumn() As DataColumn
            Get
                Return Me.dcVar_Data
            End Get
        End Property

        Public ReadOnly Property Var_OraColumn() As DataColumn
            Get
                Return Me.dcVar_Ora
            End Get
        End Property

        Public ReadOnly Property Var_SiglaOpColumn() As DataColumn
            Get
                Return Me.dcVar_SiglaOp
            End Get
        End Property

        ''' <summary>
        ''' If AutoIncrement is set on this column, NewRow fills it from AutoIncrementSeed and
        ''' AutoIncrementStep within the table. The getter neither sets nor reads those settings.
        ''' </summary>
        Public ReadOnly Property ID_PosizioneColumn() As DataColumn
            Get
                Return Me.dcID_Posizione
            End Get
        End Property

        ''' <summary>
        ''' ProfCodAnaInt ends in Int, which no other CodAna accessor does. It is placed apart from
        ''' the other Prof columns, just before the DatNas block.
        ''' </summary>
        Public ReadOnly Property ProfCodAnaIntColumn() As DataColumn
            Get
                Return Me.dcProfCodAnaInt
            End Get
        End Property

        ''' <summary>
        ''' DatNasAmm, CodComAmm and ComAmm open the later block and use the Amm spelling of the
        ''' CognAmm group, not AmmiDel or AmmiDis.
        ''' </summary>
        Public ReadOnly Property DatNasAmmColumn() As DataColumn
            Get
                Return Me.dcDatNasAmm
            End Get
        End Property

        Public ReadOnly Property CodComAmmColumn() As DataColumn
            Get
                Return Me.dcCodComAmm
            End Get
        End Property

        Public ReadOnly Property ComAmmColumn() As DataColumn
            Get
                Return Me.dcComAmm
            End Get
        End Property

        ''' <summary>
        ''' DatNasLiq, CodComLiq and ComLiq belong to the Liq group by name. They are separate from
        ''' the ColleLiqui slot trios that follow.
        ''' </summary>
        Public ReadOnly Property DatNasLiqColumn() As DataColumn
            Get
                Return Me.dcDatNasLiq
            End Get
        End Property

        Public ReadOnly Property CodComLiqColumn() As DataColumn
            Get
                Return Me.dcCodComLiq
            End Get
        End Property

        Public ReadOnly Property ComLiqColumn() As DataColumn
            Get
                Return Me.dcComLiq
            End Get
        End Property

        ''' <summary>
        ''' The DatNas, CodCom and Com columns for each person group are added as a separate block
        ''' rather than next to that group's Cogn and Nome. Adding a new person group needs entries
        ''' in both places.
        ''' </summary>
        Public ReadOnly Property DatNasColleLiqui1Column() As DataColumn
            Get
                Return Me.dcDatNasColleLiqui1
            End Get
        End Property

        Public ReadOnly Property CodComColleLiqui1Column() As DataColumn
            Get
                Return Me.dcCodComColleLiqui1
            End Get
        End Property

        Public ReadOnly Property ComColleLiqui1Column() As DataColumn
            Get
                Return Me.dcComColleLiqui1
            End Get
        End Property

        Public ReadOnly Property DatNasColleLiqui2Column() As DataColumn
            Get
                Return Me.dcDatNasColleLiqui2
            End Get
        End Property

        Public ReadOnly Property CodComColleLiqui2Column() As DataColumn
            Get
                Return Me.dcCodComColleLiqui2
            End Get
        End Property

        Public ReadOnly Property ComColleLiqui2Column() As DataColumn
            Get
                Return Me.dcComColleLiqui2
            End Get
        End Property

        Public ReadOnly Property DatNasColleLiqui3Column() As DataColumn
            Get
                Return Me.dcDatNasColleLiqui3
            End Get
        End Property

        Public ReadOnly Property CodComColleLiqui3Column() As DataColumn
            Get
                Return Me.dcCodComColleLiqui3
            End Get
        End Property

        Public ReadOnly Property ComColleLiqui3Column() As DataColumn
            Get
                Return Me.dcComColleLiqui3
            End Get
        End Property

        Public ReadOnly Property DatNasColleLiqui4Column() As DataColumn
            Get
                Return Me.dcDatNasColleLiqui4
            End Get
        End Property

        Public ReadOnly Property CodComColleLiqui4Column() As DataColumn
            Get
                Return Me.dcCodComColleLiqui4
            End Get
        End Property

        Public ReadOnly Property ComColleLiqui4Column() As DataColumn
            Get
                Return Me.dcComColleLiqui4
            End Get
        End Property

        Public ReadOnly Property DatNasColleLiqui5Column() As DataColumn
            Get
                Return Me.dcDatNasColleLiqui5
            End Get
        End Property

        Public ReadOnly Property CodComColleLiqui5Column() As DataColumn
            Get
                Return Me.dcCodComColleLiqui5
            End Get
        End Property

        Public ReadOnly Property ComColleLiqui5Column() As DataColumn
            Get
                Return Me.dcComColleLiqui5
            End Get
        End Property

        ''' <summary>
        ''' DatNasPre ends in Pre, while CodComPres, ComPres and the earlier CognPres end in Pres.
        ''' Code that builds these names from one suffix must treat this one differently.
        ''' </summary>
        Public ReadOnly Property DatNasPreColumn() As DataColumn
            Get
                Return Me.dcDatNasPre
            End Get
        End Property

        Public ReadOnly Property CodComPresColumn() As DataColumn
            Get
                Return Me.dcCodComPres
            End Get
        End Property

        Public ReadOnly Property ComPresColumn() As DataColumn
            Get
                Return Me.dcComPres
            End Get
        End Property

        ''' <summary>
        ''' This trio is spelled AmmDel, while CognAmmiDel, NomeAmmiDel and CodAnaAmmiDel use
        ''' AmmiDel. The spellings differ even though the names point to one group.
        ''' </summary>
        Public ReadOnly Property DatNasAmmDelColumn() As DataColumn
            Get
                Return Me.dcDatNasAmmDel
            End Get
        End Property

        Public ReadOnly Property CodComAmmDelColumn() As DataColumn
            Get
                Return Me.dcCodComAmmDel
            End Get
        End Property

        Public ReadOnly Property ComAmmDelColumn() As DataColumn
            Get
                Return Me.dcComAmmDel
            End Get
        End Property

        ''' <summary>
        ''' DatNasAmmiDis, CodComAmmiDis and ComAmmiDis keep the AmmiDis spelling of the CognAmmiDis
        ''' group, unlike the AmmDel trio just above.
        ''' </summary>
        Public ReadOnly Property DatNasAmmiDisColumn() As DataColumn
            Get
                Return Me.dcDatNasAmmiDis
            End Get
        End Property

        Public ReadOnly Property CodComAmmiDisColumn() As DataColumn
            Get
                Return Me.dcCodComAmmiDis
            End Get
        End Property

        Public ReadOnly Property ComAmmiDisColumn() As DataColumn
            Get
                Return Me.dcComAmmiDis
            End Get
        End Property

        Public ReadOnly Property DatNasAmmiCon1Column() As DataColumn
            Get
                Return Me.dcDatNasAmmiCon1
            End Get
        End Property

        Public ReadOnly Property CodComAmmiCon1Column() As DataColumn
            Get
                Return Me.dcCodComAmmiCon1
            End Get
        End Property

        Public ReadOnly Property ComAmmiCon1Column() As DataColumn
            Get
                Return Me.dcComAmmiCon1
            End Get
        End Property

        Public ReadOnly Property DatNasAmmiCon2Column() As DataColumn
            Get
                Return Me.dcDatNasAmmiCon2
            End Get
        End Property

        Public ReadOnly Property CodComAmmiCon2Column() As DataColumn
            Get
                Return Me.dcCodComAmmiCon2
            End Get
        End Property

        Public ReadOnly Property ComAmmiCon2Column() As DataColumn
            Get
                Return Me.dcComAmmiCon2
            End Get
        End Property

        Public ReadOnly Property DatNasAmmiCon3Column() As DataColumn
            Get
                Return Me.dcDatNasAmmiCon3
            End Get
        End Property

        Public ReadOnly Property CodComAmmiCon3Column() As DataColumn
            Get
                Return Me.dcCodComAmmiCon3
            End Get
        End Property

        Public ReadOnly Property ComAmmiCon3Column() As DataColumn
            Get
                Return Me.dcComAmmiCon3
            End Get
        End Property

        Public ReadOnly Property DatNasAmmiCon4Column() As DataColumn
            Get
                Return Me.dcDatNasAmmiCon4
            End Get
        End Property

        Public ReadOnly Property CodComAmmiCon4Column() As DataColumn
            Get
                Return Me.dcCodComAmmiCon4
            End Get
        End Property

        Public ReadOnly Property ComAmmiCon4Column() As DataColumn
            Get
                Return Me.dcComAmmiCon4
            End Get
        End Property

        Public ReadOnly Property DatNasAmmiCon5Column() As DataColumn
            Get
                Return Me.dcDatNasAmmiCon5
            End Get
        End Property

        Public ReadOnly Property CodComAmmiCon5Column() As DataColumn
            Get
                Return Me.dcCodComAmmiCon5
            End Get
        End Property

        Public ReadOnly Property ComAmmiCon5Column() As DataColumn
            Get
                Return Me.dcComAmmiCon5
            End Get
        End Property

        ''' <summary>
        ''' DatNasPresDir, CodComPresDir and ComPresDir extend the PresDir group, whose Cogn and
        ''' Nome accessors sit much earlier in the list.
        ''' </summary>
        Public ReadOnly Property DatNasPresDirColumn() As DataColumn
            Get
                Return Me.dcDatNasPresDir
            End Get
        End Property

        Public ReadOnly Property CodComPresDirColumn() As DataColumn
            Get
                Return Me.dcCodComPresDir
            End Get
        End Property

        Public ReadOnly Property ComPresDirColumn() As DataColumn
            Get
                Return Me.dcComPresDir
            End Get
        End Property

        ''' <summary>
        ''' The PresDual trio here is separate from the PresDual Cogn, Nome and CodAna columns
        ''' above. Writing any of them changes only that column.
        ''' </summary>
        Public ReadOnly Property DatNasPresDualColumn() As DataColumn
            Get
                Return Me.dcDatNasPresDual
            End Get
        End Property

        Public ReadOnly Property CodComPresDualColumn() As DataColumn
            Get
                Return Me.dcCodComPresDual
            End Get
        End Property

        Public ReadOnly Property ComPresDualColumn() As DataColumn
            Get
                Return Me.dcComPresDual
            End Get
        End Property

        ''' <summary>
        ''' The ProfCodComFis, ProfComFis, ProfProFis, ProfIndFis and ProfCapFis columns are
        ''' independent of one another. Nothing here checks that a code and bridator matching description
        ''' refer to the same thing, so that has to be kept consistent by whatever writes them.
        ''' </summary>
        Public ReadOnly Property ProfCodComFisColumn() As DataColumn
            Get
                Return Me.dcProfCodComFis
            End Get
        End Property

        Public ReadOnly Property ProfComFisColumn() As DataColumn
            Get
                Return Me.dcProfComFis
            End Get
        End Property

        Public ReadOnly Property ProfProFisColumn() As DataColumn
            Get
                Return Me.dcProfProFis
            End Get
        End Property

        Public ReadOnly Property ProfIndFisColumn() As DataColumn
            Get
                Return Me.dcProfIndFis
            End Get
        End Property

        Public ReadOnly Property ProfCapFisColumn() As DataColumn
            Get
                Return Me.dcProfCapFis
            End Get
        End Property

        ''' <summary>
        ''' ProfPreTel and ProfNumTel are separate from ProfTelefono below, in the same way as
        ''' PreTel and NumTel are separate from Telefono. Updating one form leaves the other as it
        ''' was.
        ''' </summary>
        Public ReadOnly Property ProfPreTelColumn() As DataColumn
            Get
                Return Me.dcProfPreTel
            End Get
        End Property

        Public ReadOnly Property ProfNumTelColumn() As DataColumn
            Get
                Return Me.dcProfNumTel
            End Get
        End Property

        ''' <summary>
        ''' ProfEMail is separate from EMail, and reading one says nothing about the other.
        ''' </summary>
        Public ReadOnly Property ProfEMailColumn() As DataColumn
            Get
                Return Me.dcProfEMail
            End Get
        End Property

        ''' <summary>
        ''' If the column is removed with Columns.Remove, its Table becomes Nothing but this
        ''' property still returns it. Indexing a row with it then raises ArgumentException.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Telefono is bridator own column. Reading it tells nothing about PreTel or NumTel, and writing
        ''' it leaves them unchanged.
        ''' </summary>
        Public ReadOnly Property TelefonoColumn() As DataColumn
            Get
                Return Me.dcTelefono
            End Get
        End Property

        Public ReadOnly Property ProfTelefonoColumn() As DataColumn
            Get
                Return Me.dcProfTelefono
            End Get
        End Property

        ''' <summary>
        ''' CodFisAmm, CodComResAmm and ComResAmm are separate from the CodAnaAmm, CodComAmm and
        ''' ComAmm columns above. Each is read and written on bridator own through these accessors.
        ''' </summary>
        Public ReadOnly Property CodFisAmmColumn() As DataColumn
            Get
                Return Me.dcCodFisAmm
            End Get
        End Property

        ''' <summary>
        ''' CodComResAmm and ComResAmm carry Res in their names, unlike CodComAmm and ComAmm. Code
        ''' choosing between the two pairs must pick by property, since both return plain columns
        ''' with nothing else to tell them apart.
        ''' </summary>
        Public ReadOnly Property CodComResAmmColumn() As DataColumn
            Get
                Return Me.dcCodComResAmm
            End Get
        End Property

        ''' <summary>
        ''' The order of these properties need not match the order of Columns. Code walking Columns
        ''' by index follows each column's Ordinal, not the order in which the accessors appear.
        ''' </summary>
        Public ReadOnly Property ComResAmmColumn() As DataColumn
            Get
                Return Me.dcComResAmm
            End Get
        End Property

    End Class

End Class
