Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_003
  Inherits DataSetBase

  '''<summary>
  '''Represents the strongly named DataTable class.
  '''</summary>
  Partial Public Class _760_003DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable


    ''' <summary>
    ''' Returns the DataColumn object itself, not a copy, so setting bridator Caption, DefaultValue,
    ''' AllowDBNull or Expression changes the table for every user of it. The property has no
    ''' setter: a caller cannot swap in another column.
    ''' </summary>
    Public ReadOnly Property FLAGColumn() As DataColumn
      Get
        ' Indexing rows with this object, as row(FLAGColumn), skips the lookup by name and keeps
        ' working if the ColumnName is later changed.
        Return Me.dcFLAG
      End Get
    End Property

    ''' <summary>
    ''' A DataRow indexer given this column raises ArgumentException when the row belongs to another
    ''' table, such as one made by DataSet.Copy or Clone. Take columns from the property of the
    ''' table that owns the row.
    ''' </summary>
    Public ReadOnly Property DatVarColumn() As DataColumn
      Get
        ' When a row holds no value for this column, the indexer returns DBNull.Value, not
        ' Nothing, so test row.IsNull(DatVarColumn) before converting it to a date.
        Return Me.dcDatVar
      End Get
    End Property

    ''' <summary>
    ''' Each column property in this class only reads a field, so calling it inside a loop over many
    ''' rows does no name lookup. It costs no more than holding the column in a local variable.
    ''' </summary>
    Public ReadOnly Property OraVarColumn() As DataColumn
      Get
        ' If the field holds Nothing, this returns Nothing, and row(OraVarColumn) then raises
        ' ArgumentNullException instead of reading an empty cell.
        Return Me.dcOraVar
      End Get
    End Property

    ''' <summary>
    ''' DataColumn equality is by reference: two tables with the same schema still yield different
    ''' objects here, so compare ColumnName when matching columns across tables.
    ''' </summary>
    Public ReadOnly Property FlagEditColumn() As DataColumn
      Get
        ' The same object comes back on every call, so within one table it can serve as the key of
        ' a Dictionary of per-column settings. Those keys will not find the columns of a copied
        ' table.
        Return Me.dcFlagEdit
      End Get
    End Property

    ''' <summary>
    ''' Returned as is, with no check. Under Option Strict Off a value read through it converts
    ''' implicitly at run time, so a type mismatch only shows up as an InvalidCastException when the
    ''' row is read.
    ''' </summary>
    Public ReadOnly Property ChiavePadreColumn() As DataColumn
      Get
        ' A late-bound = on the Object read here converts between types. A stored "01" compared
        ' with the Integer 1 yields True, while String.Equals("01", "1") yields False.
        Return Me.dcChiavePadre
      End Get
    End Property

    ''' <summary>
    ''' Comparing a DBNull.Value read through this column with = under late binding raises
    ''' InvalidCastException, because the operator is not defined for DBNull. Test IsNull before
    ''' comparing.
    ''' </summary>
    Public ReadOnly Property ChiaveCustomColumn() As DataColumn
      Get
        ' Setting Unique on the returned column adds a UniqueConstraint to the table. A second row
        ' holding the same value in this column then raises ConstraintException.
        Return Me.dcChiaveCustom
      End Get
    End Property

    ''' <summary>
    ''' Lookup by name in the Columns collection ignores case, so row("chiavemov") reaches the same
    ''' column unless another column's name differs from it only in case. Indexing with the returned
    ''' object sidesteps that rule.
    ''' </summary>
    Public ReadOnly Property ChiaveMovColumn() As DataColumn
      Get
        Return Me.dcChiaveMov
      End Get
    End Property

    ''' <summary>
    ''' Ordinal reports the column's current place in Columns. Removing an earlier column shifts it
    ''' down by one, so a saved index of 7 would then read the next column, while this reference
    ''' still finds the right one.
    ''' </summary>
    Public ReadOnly Property ProvenienzaColumn() As DataColumn
      Get
        ' If the DataType of this column is String, MaxLength limits its values, and assigning a
        ' longer string raises ArgumentException. The default of -1 sets no limit.
        Return Me.dcProvenienza
      End Get
    End Property

    ''' <summary>
    ''' Reading row(Calc_FColumn) on a row whose RowState is Deleted raises
    ''' DeletedRowInaccessibleException. row(Calc_FColumn, DataRowVersion.Original) returns the
    ''' value the row held before deletion.
    ''' </summary>
    Public ReadOnly Property Calc_FColumn() As DataColumn
      Get
        Return Me.dcCalc_F
      End Get
    End Property

    ''' <summary>
    ''' The amount columns from here on are read as Object. Under Option Strict Off, assigning
    ''' DBNull.Value to a Decimal throws InvalidCastException, so an empty cell must be tested with
    ''' IsNull and turned into zero explicitly.
    ''' </summary>
    Public ReadOnly Property UtileLordoColumn() As DataColumn
      Get
        ' CDec of a String read here follows the current culture. "1,5" becomes 1.5 where the
        ' comma is the decimal separator, and 15 where the comma groups thousands.
        Return Me.dcUtileLordo
      End Get
    End Property

    ''' <summary>
    ''' Writing row(PerditaLordoColumn) raises the table's ColumnChanging event, whose handlers may
    ''' replace ProposedValue. The stored value can therefore differ from the one assigned.
    ''' </summary>
    Public ReadOnly Property PerditaLordoColumn() As DataColumn
      Get
        Return Me.dcPerditaLordo
      End Get
    End Property

    ''' <summary>
    ''' When AllowDBNull on the returned column is False, assigning DBNull.Value to a row's cell in
    ''' this column raises NoNullAllowedException.
    ''' </summary>
    Public ReadOnly Property UtileEsercColumn() As DataColumn
      Get
        Return Me.dcUtileEserc
      End Get
    End Property

    ''' <summary>
    ''' Late-bound + on two values read as Object concatenates when both hold strings. "5" + "3"
    ''' gives "53", while "5" + 3 gives 8, so convert each value before adding.
    ''' </summary>
    Public ReadOnly Property PerditaEsercColumn() As DataColumn
      Get
        Return Me.dcPerditaEserc
      End Get
    End Property

    ''' <summary>
    ''' After AcceptChanges the Original and Current versions of this cell are equal. Comparing them
    ''' shows only edits made since the last accept, not since the row was loaded.
    ''' </summary>
    Public ReadOnly Property IASColumn() As DataColumn
      Get
        Return Me.dcIAS
      End Get
    End Property

    ''' <summary>
    ''' RejectChanges restores the Original value of this cell. A row added since the last
    ''' AcceptChanges is removed, and its value goes with it.
    ''' </summary>
    Public ReadOnly Property RimColumn() As DataColumn
      Get
        Return Me.dcRim
      End Get
    End Property

    ''' <summary>
    ''' DataTable.Compute with Sum over this column skips DBNull cells, so rows holding 10, DBNull
    ''' and 5 sum to 15. When no row passes the filter, the result is DBNull.Value, not zero.
    ''' </summary>
    Public ReadOnly Property OpeColumn() As DataColumn
      Get
        ' Avg in Compute also ignores DBNull cells and divides by the count of cells that hold a
        ' value. The cells 10, DBNull and 5 therefore average to 7.5, not 5.
        Return Me.dcOpe
      End Get
    End Property

    ''' <summary>
    ''' Filter strings for Select or a DataView name the column by ColumnName, not by this object. A
    ''' rename breaks those strings, while row(BarArtColumn) keeps working.
    ''' </summary>
    Public ReadOnly Property BarArtColumn() As DataColumn
      Get
        Return Me.dcBarArt
      End Get
    End Property

    ''' <summary>
    ''' In a filter such as "Att1094 = 0", a row whose cell holds DBNull never matches, because a
    ''' comparison with null is false. "Att1094 IS NULL" selects those rows instead.
    ''' </summary>
    Public ReadOnly Property Att1094Column() As DataColumn
      Get
        Return Me.dcAtt1094
      End Get
    End Property

    ''' <summary>
    ''' DataSet.Merge pairs incoming columns by ColumnName. Values from another table land in this
    ''' column even though that table's DataColumn objects differ from the one returned here.
    ''' </summary>
    Public ReadOnly Property AssFiscColumn() As DataColumn
      Get
        Return Me.dcAssFisc
      End Get
    End Property

    ''' <summary>
    ''' Rows made by NewRow take the DefaultValue of the returned column, which starts as
    ''' DBNull.Value. A new row therefore holds DBNull here until something is assigned.
    ''' </summary>
    Public ReadOnly Property QuotaImpresaColumn() As DataColumn
      Get
        Return Me.dcQuotaImpresa
      End Get
    End Property

    ''' <summary>
    ''' Setting DataType on the returned column once the table holds rows raises ArgumentException,
    ''' so the type is fixed after data is loaded.
    ''' </summary>
    Public ReadOnly Property AzCongColumn() As DataColumn
      Get
        Return Me.dcAzCong
      End Get
    End Property

    ''' <summary>
    ''' Setting Expression on this column turns it into a computed, read-only column. A direct write
    ''' to row(ImpFamColumn) then raises ReadOnlyException.
    ''' </summary>
    Public ReadOnly Property ImpFamColumn() As DataColumn
      Get
        Return Me.dcImpFam
      End Get
    End Property

    ''' <summary>
    ''' The getter takes no lock. A DataTable tolerates concurrent reads, but a write through this
    ''' column while another thread reads the table needs outside synchronization.
    ''' </summary>
    Public ReadOnly Property RientroLavColumn() As DataColumn
      Get
        Return Me.dcRientroLav
      End Get
    End Property

    ''' <summary>
    ''' Caption, which grids show as the header, starts out equal to ColumnName. Changing it alters
    ''' only what users see, never the name used by filters or lookups.
    ''' </summary>
    Public ReadOnly Property RegContrSuccColumn() As DataColumn
      Get
        Return Me.dcRegContrSucc
      End Get
    End Property

    ''' <summary>
    ''' ItemArray and LoadDataRow take values in ordinal order, so this column's position, not its
    ''' property, decides which array slot fills it. ItemArray(3) feeds the column whose Ordinal is
    ''' 3.
    ''' </summary>
    Public ReadOnly Property CompPos_AmmortUnicoColumn() As DataColumn
      Get
        Return Me.dcCompPos_AmmortUnico
      End Get
    End Property

    ''' <summary>
    ''' row.SetColumnError(CompPos_RettifUnicoColumn, text) attaches a message to this one cell and
    ''' sets HasErrors on the row. ClearErrors removes it.
    ''' </summary>
    Public ReadOnly Property CompPos_RettifUnicoColumn() As DataColumn
      Get
        Return Me.dcCompPos_RettifUnico
      End Get
    End Property

    ''' <summary>
    ''' A DataView sorted ascending on this column places DBNull cells before every stored value,
    ''' negative ones included.
    ''' </summary>
    Public ReadOnly Property CompPos_AccantUnicoColumn() As DataColumn
      Get
        Return Me.dcCompPos_AccantUnico
      End Get
    End Property

    ''' <summary>
    ''' Reading a TOT column returns what is stored in the row; nothing in this property adds up the
    ''' component columns, so the total and bridator parts agree only if the code that writes them keeps
    ''' them in step.
    ''' </summary>
    Public ReadOnly Property CompPos_TotUnicoColumn() As DataColumn
      Get
        ' For example, with parts written as 100 and 40 and this total written as 140, raising a
        ' part to 60 still reads 140 here until the writer stores 160.
        Return Me.dcCompPos_TotUnico
      End Get
    End Property

    ''' <summary>
    ''' PlusvAut_c1 and PlusvAut are two columns backed by separate fields. A value written through
    ''' one never shows through the other.
    ''' </summary>
    Public ReadOnly Property PlusvAut_c1Column() As DataColumn
      Get
        Return Me.dcPlusvAut_c1
      End Get
    End Property

    Public ReadOnly Property PlusvAutColumn() As DataColumn
      Get
        Return Me.dcPlusvAut
      End Get
    End Property

    ''' <summary>
    ''' WriteXml writes no element for a cell that holds DBNull, so the XML of such a row carries no
    ''' value for this column at all, not even zero.
    ''' </summary>
    Public ReadOnly Property ContrAutColumn() As DataColumn
      Get
        Return Me.dcContrAut
      End Get
    End Property

    Public ReadOnly Property CompStraColumn() As DataColumn
      Get
        Return Me.dcCompStra
      End Get
    End Property

    Public ReadOnly Property TonnageTaxColumn() As DataColumn
      Get
        Return Me.dcTonnageTax
      End Get
    End Property

    ''' <summary>
    ''' SocAgr1093 and SocAgr1094 differ only in their last digit. A slip between the two compiles
    ''' and runs, and places values in the wrong column without any error.
    ''' </summary>
    Public ReadOnly Property SocAgr1093Column() As DataColumn
      Get
        Return Me.dcSocAgr1093
      End Get
    End Property

    Public ReadOnly Property SocAgr1094Column() As DataColumn
      Get
        Return Me.dcSocAgr1094
      End Get
    End Property

    Public ReadOnly Property AgriturismoColumn() As DataColumn
      Get
        Return Me.dcAgriturismo
      End Get
    End Property

    ''' <summary>
    ''' ImportRow brings a row over with this cell's Original and Current values and the row's
    ''' RowState. Rows.Add of an ItemArray instead starts a new row in the Added state.
    ''' </summary>
    Public ReadOnly Property RedDetAltroColumn() As DataColumn
      Get
        Return Me.dcRedDetAltro
      End Get
    End Property

    ''' <summary>
    ''' Like the other TOT columns, this one is returned as stored. After changing a component
    ''' column, the total must be refreshed by whoever writes the row.
    ''' </summary>
    Public ReadOnly Property RedDetTOTColumn() As DataColumn
      Get
        Return Me.dcRedDetTOT
      End Get
    End Property

    Public ReadOnly Property ReddTerreniColumn() As DataColumn
      Get
        Return Me.dcReddTerreni
      End Get
    End Property

    Public ReadOnly Property ReddFabbColumn() As DataColumn
      Get
        Return Me.dcReddFabb
      End Get
    End Property

    Public ReadOnly Property ReddAgriturismoColumn() As DataColumn
      Get
        ' ReddAgriturismoColumn, AgriturismoColumn and RicAgriturismo_SPColumn return three
        ' different columns. None of the getters reads or updates the others.
        Return Me.dcReddAgriturismo
      End Get
    End Property

    ''' <summary>
    ''' Compute("Sum(ReddImmobiliTOT)") adds the stored totals of all rows. A row whose total was
    ''' not refreshed carries its stale figure into the aggregate.
    ''' </summary>
    Public ReadOnly Property ReddImmobiliTOTColumn() As DataColumn
      Get
        Return Me.dcReddImmobiliTOT
      End Get
    End Property

    Public ReadOnly Property SpeImmobiliColumn() As DataColumn
      Get
        Return Me.dcSpeImmobili
      End Get
    End Property

    Public ReadOnly Property AdegParStudiColumn() As DataColumn
      Get
        Return Me.dcAdegParStudi
      End Get
    End Property

    Public ReadOnly Property RicAltroColumn() As DataColumn
      Get
        Return Me.dcRicAltro
      End Get
    End Property

    Public ReadOnly Property RicNoAnnotatiColumn() As DataColumn
      Get
        Return Me.dcRicNoAnnotati
      End Get
    End Property

    ''' <summary>
    ''' The digits in this name belong to the name itself and do not say anything about the column's
    ''' index in the table.
    ''' </summary>
    Public ReadOnly Property Rim92_92b_93_94Column() As DataColumn
      Get
        Return Me.dcRim92_92b_93_94
      End Get
    End Property

    Public ReadOnly Property CompAmmNoCorrColumn() As DataColumn
      Get
        Return Me.dcCompAmmNoCorr
      End Get
    End Property

    ''' <summary>
    ''' The underscores are part of the ColumnName and need no brackets in a filter expression.
    ''' Brackets are required only for names with spaces or other special characters, or names that
    ''' begin with a digit.
    ''' </summary>
    Public ReadOnly Property IntArt_96_61Column() As DataColumn
      Get
        Return Me.dcIntArt_96_61
      End Get
    End Property

    Public ReadOnly Property AltriIntColumn() As DataColumn
      Get
        Return Me.dcAltriInt
      End Get
    End Property

    Public ReadOnly Property IntTOTColumn() As DataColumn
      Get
        ' The getter reads only its own field and never compares this total with any other column.
        ' A total that lags behind its parts raises no error.
        Return Me.dcIntTOT
      End Get
    End Property

    Public ReadOnly Property ImpCorrDiffAntIndColumn() As DataColumn
      Get
        Return Me.dcImpCorrDiffAntInd
      End Get
    End Property

    Public ReadOnly Property EccRivDiffAntColumn() As DataColumn
      Get
        Return Me.dcEccRivDiffAnt
      End Get
    End Property

    Public ReadOnly Property ImpDiffEsPrecColumn() As DataColumn
      Get
        Return Me.dcImpDiffEsPrec
      End Get
    End Property

    Public ReadOnly Property AltreImpIndColumn() As DataColumn
      Get
        Return Me.dcAltreImpInd
      End Get
    End Property

    Public ReadOnly Property ImpIndedTOTColumn() As DataColumn
      Get
        ' Comparing row(ImpIndedTOTColumn, DataRowVersion.Original) with the Current version shows
        ' whether this total changed since the last AcceptChanges, without reading any other
        ' column.
        Return Me.dcImpIndedTOT
      End Get
    End Property

    Public ReadOnly Property OneriIndedColumn() As DataColumn
      Get
        Return Me.dcOneriInded
      End Get
    End Property

    Public ReadOnly Property OneriDedReddColumn() As DataColumn
      Get
        Return Me.dcOneriDedRedd
      End Get
    End Property

    Public ReadOnly Property Oneri_c1Column() As DataColumn
      Get
        Return Me.dcOneri_c1
      End Get
    End Property

    Public ReadOnly Property OneriAltroColumn() As DataColumn
      Get
        Return Me.dcOneriAltro
      End Get
    End Property

    Public ReadOnly Property OneriTOTColumn() As DataColumn
      Get
        ' Sorting or filtering on OneriTOT uses the stored value, so a DataView ordered by it
        ' reflects the last write, not a fresh sum.
        Return Me.dcOneriTOT
      End Get
    End Property

    Public ReadOnly Property SpeseArt164Column() As DataColumn
      Get
        ' HasVersion(DataRowVersion.Original) is False for a row added since the last
        ' AcceptChanges. Asking that row for the Original value of this column raises
        ' VersionNotFoundException.
        Return Me.dcSpeseArt164
      End Get
    End Property

    Public ReadOnly Property MinusvNegColumn() As DataColumn
      Get
        Return Me.dcMinusvNeg
      End Get
    End Property

    Public ReadOnly Property AltreMinusvColumn() As DataColumn
      Get
        Return Me.dcAltreMinusv
      End Get
    End Property

    Public ReadOnly Property MinusvTOTColumn() As DataColumn
      Get
        Return Me.dcMinusvTOT
      End Get
    End Property

    Public ReadOnly Property MinusvEsentiColumn() As DataColumn
      Get
        ' A column removed from its table reports Nothing for its Table property. Checking
        ' col.Table Is row.Table before indexing tells whether the column still belongs to the
        ' row's table.
        Return Me.dcMinusvEsenti
      End Get
    End Property

    Public ReadOnly Property AmmNoDedBeniMatColumn() As DataColumn
      Get
        Return Me.dcAmmNoDedBeniMat
      End Get
    End Property

    Public ReadOnly Property AmmNoDedBeniNoMatColumn() As DataColumn
      Get
        Return Me.dcAmmNoDedBeniNoMat
      End Get
    End Property

    Public ReadOnly Property AmmNoDed102bisColumn() As DataColumn
      Get
        Return Me.dcAmmNoDed102bis
      End Get
    End Property

    Public ReadOnly Property AmmNoDed_c1Column() As DataColumn
      Get
        Return Me.dcAmmNoDed_c1
      End Get
    End Property

    Public ReadOnly Property AmmNoDed104Column() As DataColumn
      Get
        Return Me.dcAmmNoDed104
      End Get
    End Property

    Public ReadOnly Property AmmNoDedTOTColumn() As DataColumn
      Get
        ' Together with the five AmmNoDed columns above it, this is one of six columns with that
        ' prefix, and each keeps its own value.
        Return Me.dcAmmNoDedTOT
      End Get
    End Property

    Public ReadOnly Property VariazExArt_c1Column() As DataColumn
      Get
        Return Me.dcVariazExArt_c1
      End Get
    End Property

    Public ReadOnly Property VariazExArt_c2Column() As DataColumn
      Get
        Return Me.dcVariazExArt_c2
      End Get
    End Property

    Public ReadOnly Property VariazExArt_c3Column() As DataColumn
      Get
        Return Me.dcVariazExArt_c3
      End Get
    End Property

    Public ReadOnly Property VariazExArt_TOTColumn() As DataColumn
      Get
        ' The three VariazExArt_c columns and this one are four separate fields. If c1, c2 and c3
        ' hold 10, 20 and 30, this reads 60 only when the writer stored 60.
        Return Me.dcVariazExArt_TOT
      End Get
    End Property

    Public ReadOnly Property AltreSpSostColumn() As DataColumn
      Get
        Return Me.dcAltreSpSost
      End Get
    End Property

    Public ReadOnly Property SpesePiuEsColumn() As DataColumn
      Get
        Return Me.dcSpesePiuEs
      End Get
    End Property

    Public ReadOnly Property CostiIndColumn() As DataColumn
      Get
        Return Me.dcCostiInd
      End Get
    End Property

    Public ReadOnly Property AltreSpeseColumn() As DataColumn
      Get
        ' A name that is almost right, such as AltreSpesa, makes Columns(name) return Nothing
        ' rather than the nearest column. This property avoids that lookup.
        Return Me.dcAltreSpese
      End Get
    End Property

    Public ReadOnly Property SpeRappIndedColumn() As DataColumn
      Get
        Return Me.dcSpeRappInded
      End Get
    End Property

    Public ReadOnly Property SpeRappDed100Column() As DataColumn
      Get
        Return Me.dcSpeRappDed100
      End Get
    End Property

    Public ReadOnly Property SpeDedParzialeColumn() As DataColumn
      Get
        Return Me.dcSpeDedParziale
      End Get
    End Property

    Public ReadOnly Property SpeDedParziale75Column() As DataColumn
      Get
        ' The 75 is part of the name, and the getter applies no percentage. A stored 200 reads
        ' back as 200, not 150.
        Return Me.dcSpeDedParziale75
      End Get
    End Property

    Public ReadOnly Property RicGestCarattColumn() As DataColumn
      Get
        Return Me.dcRicGestCaratt
      End Get
    End Property

    Public ReadOnly Property RapprLimDedColumn() As DataColumn
      Get
        Return Me.dcRapprLimDed
      End Get
    End Property

    Public ReadOnly Property SpeAlbColumn() As DataColumn
      Get
        Return Me.dcSpeAlb
      End Get
    End Property

    Public ReadOnly Property SpeseRapp_c1Column() As DataColumn
      Get
        Return Me.dcSpeseRapp_c1
      End Get
    End Property

    Public ReadOnly Property SpeseRapp_c2Column() As DataColumn
      Get
        Return Me.dcSpeseRapp_c2
      End Get
    End Property

    Public ReadOnly Property SpeseTOTColumn() As DataColumn
      Get
        Return Me.dcSpeseTOT
      End Get
    End Property

    Public ReadOnly Property SpManutenzioneColumn() As DataColumn
      Get
        Return Me.dcSpManutenzione
      End Get
    End Property

    Public ReadOnly Property Art105_c1Column() As DataColumn
      Get
        Return Me.dcArt105_c1
      End Get
    End Property

    Public ReadOnly Property Art106_c2Column() As DataColumn
      Get
        Return Me.dcArt106_c2
      End Get
    End Property

    Public ReadOnly Property AltriAccSvalColumn() As DataColumn
      Get
        Return Me.dcAltriAccSval
      End Get
    End Property

    Public ReadOnly Property AccSvalTOTColumn() As DataColumn
      Get
        Return Me.dcAccSvalTOT
      End Get
    End Property

    Public ReadOnly Property SinistriAltroColumn() As DataColumn
      Get
        Return Me.dcSinistriAltro
      End Get
    End Property

    Public ReadOnly Property SinistriC3Column() As DataColumn
      Get
        Return Me.dcSinistriC3
      End Get
    End Property

    Public ReadOnly Property SinistriTOTColumn() As DataColumn
      Get
        ' SinistriTOT and RisSinistriTOT, further down, are different columns. A change to
        ' SinistriAltro or SinistriC3 leaves both totals as they were.
        Return Me.dcSinistriTOT
      End Get
    End Property

    Public ReadOnly Property SpEccQuotaDedColumn() As DataColumn
      Get
        Return Me.dcSpEccQuotaDed
      End Get
    End Property

    Public ReadOnly Property DiffCambiAumColumn() As DataColumn
      Get
        ' DiffCambiAum and DiffCambiDim, further down, are two columns. A figure stored in one is
        ' not reflected in the other, negated or otherwise.
        Return Me.dcDiffCambiAum
      End Get
    End Property

    Public ReadOnly Property P_RimanenzaColumn() As DataColumn
      Get
        Return Me.dcP_Rimanenza
      End Get
    End Property

    Public ReadOnly Property P_OpereColumn() As DataColumn
      Get
        Return Me.dcP_Opere
      End Get
    End Property

    Public ReadOnly Property P_SedeManColumn() As DataColumn
      Get
        Return Me.dcP_SedeMan
      End Get
    End Property

    Public ReadOnly Property P_SedeColumn() As DataColumn
      Get
        Return Me.dcP_Sede
      End Get
    End Property

    Public ReadOnly Property VarDivAumColumn() As DataColumn
      Get
        Return Me.dcVarDivAum
      End Get
    End Property

    Public ReadOnly Property SpeTrasfContabColumn() As DataColumn
      Get
        Return Me.dcSpeTrasfContab
      End Get
    End Property

    Public ReadOnly Property SpeTrasfArt95c4Column() As DataColumn
      Get
        Return Me.dcSpeTrasfArt95c4
      End Get
    End Property

    Public ReadOnly Property VarAumDaRTColumn() As DataColumn
      Get
        Return Me.dcVarAumDaRT
      End Get
    End Property

    Public ReadOnly Property DaAltAProspettoLColumn() As DataColumn
      Get
        Return Me.dcDaAltAProspettoL
      End Get
    End Property

    Public ReadOnly Property CompPosDivAltriColumn() As DataColumn
      Get
        Return Me.dcCompPosDivAltri
      End Get
    End Property

    Public ReadOnly Property CompPosDivALTAColumn() As DataColumn
      Get
        Return Me.dcCompPosDivALTA
      End Get
    End Property

    ''' <summary>
    ''' The code and value columns with the same two-digit suffix are exposed side by side. Code
    ''' that walks the pairs has to name each property, because the suffixes are not a counter that
    ''' can be rebuilt at run time.
    ''' </summary>
    Public ReadOnly Property VarAumCod01Column() As DataColumn
      Get
        Return Me.dcVarAumCod01
      End Get
    End Property

    ''' <summary>
    ''' Read this value together with VarAumCod01Column from the same row. A value read without bridator
    ''' code cannot be matched to the right item.
    ''' </summary>
    Public ReadOnly Property VarAumVal01Column() As DataColumn
      Get
        Return Me.dcVarAumVal01
      End Get
    End Property

    Public ReadOnly Property VarAumCod03Column() As DataColumn
      Get
        ' After suffix 01, the next pair shown here is 03, so a list of suffixes for these pairs
        ' starts 01, 03, 04.
        Return Me.dcVarAumCod03
      End Get
    End Property

    Public ReadOnly Property VarAumVal03Column() As DataColumn
      Get
        Return Me.dcVarAumVal03
      End Get
    End Property

    Public ReadOnly Property VarAumCod04Column() As DataColumn
      Get
        Return Me.dcVarAumCod04
      End Get
    End Property

    Public ReadOnly Property VarAumVal04Column() As DataColumn
      Get
        Return Me.dcVarAumVal04
      End Get
    End Property

    Public ReadOnly Property VarAumCod05Column() As DataColumn
      Get
        ' Filling an array of code and value column pairs from these properties, and then looping
        ' over that array, keeps each pair together and passes over the gaps in the suffixes
        ' without any name arithmetic.
        Return Me.dcVarAumCod05
      End Get
    End Property

    Public ReadOnly Property VarAumVal05Column() As DataColumn
      Get
        Return Me.dcVarAumVal05
      End Get
    End Property

    Public ReadOnly Property VarAumCod06Column() As DataColumn
      Get
        Return Me.dcVarAumCod06
      End Get
    End Property

    Public ReadOnly Property VarAumVal06Column() As DataColumn
      Get
        Return Me.dcVarAumVal06
      End Get
    End Property

    Public ReadOnly Property VarAumCod07Column() As DataColumn
      Get
        Return Me.dcVarAumCod07
      End Get
    End Property

    Public ReadOnly Property VarAumVal07Column() As DataColumn
      Get
        Return Me.dcVarAumVal07
      End Get
    End Property

    Public ReadOnly Property VarAumCod08Column() As DataColumn
      Get
        Return Me.dcVarAumCod08
      End Get
    End Property

    Public ReadOnly Property VarAumVal08Column() As DataColumn
      Get
        Return Me.dcVarAumVal08
      End Get
    End Property

    Public ReadOnly Property VarAumCod09Column() As DataColumn
      Get
        Return Me.dcVarAumCod09
      End Get
    End Property

    Public ReadOnly Property VarAumVal09Column() As DataColumn
      Get
        Return Me.dcVarAumVal09
      End Get
    End Property

    Public ReadOnly Property VarAumCod10Column() As DataColumn
      Get
        Return Me.dcVarAumCod10
      End Get
    End Property

    Public ReadOnly Property VarAumVal10Column() As DataColumn
      Get
        Return Me.dcVarAumVal10
      End Get
    End Property

    Public ReadOnly Property VarAumCod11Column() As DataColumn
      Get
        Return Me.dcVarAumCod11
      End Get
    End Property

    Public ReadOnly Property VarAumVal11Column() As DataColumn
      Get
        Return Me.dcVarAumVal11
      End Get
    End Property

    Public ReadOnly Property VarAumCod12Column() As DataColumn
      Get
        Return Me.dcVarAumCod12
      End Get
    End Property

    Public ReadOnly Property VarAumVal12Column() As DataColumn
      Get
        Return Me.dcVarAumVal12
      End Get
    End Property

    Public ReadOnly Property VarAumCod13Column() As DataColumn
      Get
        Return Me.dcVarAumCod13
      End Get
    End Property

    Public ReadOnly Property VarAumVal13Column() As DataColumn
      Get
        Return Me.dcVarAumVal13
      End Get
    End Property

    Public ReadOnly Property VarAumCod14Column() As DataColumn
      Get
        Return Me.dcVarAumCod14
      End Get
    End Property

    Public ReadOnly Property VarAumVal14Column() As DataColumn
      Get
        Return Me.dcVarAumVal14
      End Get
    End Property

    Public ReadOnly Property VarAumCod15Column() As DataColumn
      Get
        Return Me.dcVarAumCod15
      End Get
    End Property

    Public ReadOnly Property VarAumVal15Column() As DataColumn
      Get
        Return Me.dcVarAumVal15
      End Get
    End Property

    Public ReadOnly Property VarAumCod16Column() As DataColumn
      Get
        Return Me.dcVarAumCod16
      End Get
    End Property

    Public ReadOnly Property VarAumVal16Column() As DataColumn
      Get
        Return Me.dcVarAumVal16
      End Get
    End Property

    Public ReadOnly Property VarAumCod17Column() As DataColumn
      Get
        Return Me.dcVarAumCod17
      End Get
    End Property

    Public ReadOnly Property VarAumVal17Column() As DataColumn
      Get
        Return Me.dcVarAumVal17
      End Get
    End Property

    Public ReadOnly Property VarAumCod18Column() As DataColumn
      Get
        Return Me.dcVarAumCod18
      End Get
    End Property

    Public ReadOnly Property VarAumVal18Column() As DataColumn
      Get
        ' In this group, suffix 18 is followed by 24, and 25 by 27.
        Return Me.dcVarAumVal18
      End Get
    End Property

    Public ReadOnly Property VarAumCod24Column() As DataColumn
      Get
        Return Me.dcVarAumCod24
      End Get
    End Property

    Public ReadOnly Property VarAumVal24Column() As DataColumn
      Get
        Return Me.dcVarAumVal24
      End Get
    End Property

    Public ReadOnly Property VarAumCod25Column() As DataColumn
      Get
        Return Me.dcVarAumCod25
      End Get
    End Property

    Public ReadOnly Property VarAumVal25Column() As DataColumn
      Get
        Return Me.dcVarAumVal25
      End Get
    End Property

    Public ReadOnly Property VarAumCod27Column() As DataColumn
      Get
        Return Me.dcVarAumCod27
      End Get
    End Property

    Public ReadOnly Property VarAumVal27Column() As DataColumn
      Get
        Return Me.dcVarAumVal27
      End Get
    End Property

    Public ReadOnly Property VarAumCod28Column() As DataColumn
      Get
        Return Me.dcVarAumCod28
      End Get
    End Property

    Public ReadOnly Property VarAumCod29Column() As DataColumn
      Get
        Return Me.dcVarAumCod29
      End Get
    End Property

    Public ReadOnly Property VarAumVal29Column() As DataColumn
      Get
        Return Me.dcVarAumVal29
      End Get
    End Property

    Public ReadOnly Property VarAumCod30Column() As DataColumn
      Get
        Return Me.dcVarAumCod30
      End Get
    End Property

    Public ReadOnly Property VarAumVal30Column() As DataColumn
      Get
        Return Me.dcVarAumVal30
      End Get
    End Property

    Public ReadOnly Property VarAumCod31Column() As DataColumn
      Get
        Return Me.dcVarAumCod31
      End Get
    End Property

    Public ReadOnly Property VarAumVal31Column() As DataColumn
      Get
        Return Me.dcVarAumVal31
      End Get
    End Property

    Public ReadOnly Property VarAumCod32Column() As DataColumn
      Get
        Return Me.dcVarAumCod32
      End Get
    End Property

    Public ReadOnly Property VarAumVal32Column() As DataColumn
      Get
        Return Me.dcVarAumVal32
      End Get
    End Property

    Public ReadOnly Property VarAumCod33Column() As DataColumn
      Get
        Return Me.dcVarAumCod33
      End Get
    End Property

    Public ReadOnly Property VarAumVal33Column() As DataColumn
      Get
        Return Me.dcVarAumVal33
      End Get
    End Property

    Public ReadOnly Property VarAumCod34Column() As DataColumn
      Get
        Return Me.dcVarAumCod34
      End Get
    End Property

    Public ReadOnly Property VarAumVal34Column() As DataColumn
      Get
        Return Me.dcVarAumVal34
      End Get
    End Property

    ''' <summary>
    ''' Suffix 99 follows 34 directly. A loop over suffixes must list the numbers it expects, not
    ''' count up to 99.
    ''' </summary>
    Public ReadOnly Property VarAumCod99Column() As DataColumn
      Get
        Return Me.dcVarAumCod99
      End Get
    End Property

    Public ReadOnly Property VarAumVal99Column() As DataColumn
      Get
        Return Me.dcVarAumVal99
      End Get
    End Property

    ''' <summary>
    ''' AltreVarAumTOTColumn and VarAumTOTColumn are separate columns, each holding bridator own stored
    ''' value. Neither property derives one from the other.
    ''' </summary>
    Public ReadOnly Property AltreVarAumTOTColumn() As DataColumn
      Get
        Return Me.dcAltreVarAumTOT
      End Get
    End Property

    Public ReadOnly Property VarAumTOTColumn() As DataColumn
      Get
        Return Me.dcVarAumTOT
      End Get
    End Property

    Public ReadOnly Property PlusvDim_c1Column() As DataColumn
      Get
        ' The PlusvDim and PlusvAut columns each have their own field. The Dim names here mirror
        ' the Aut names earlier without sharing any value with them.
        Return Me.dcPlusvDim_c1
      End Get
    End Property

    Public ReadOnly Property PlusvDimColumn() As DataColumn
      Get
        Return Me.dcPlusvDim
      End Get
    End Property

    Public ReadOnly Property ContrDimColumn() As DataColumn
      Get
        Return Me.dcContrDim
      End Get
    End Property

    Public ReadOnly Property UtiParColumn() As DataColumn
      Get
        Return Me.dcUtiPar
      End Get
    End Property

    Public ReadOnly Property PerdMarittUnicoColumn() As DataColumn
      Get
        Return Me.dcPerdMarittUnico
      End Get
    End Property

    Public ReadOnly Property UtiTraspUnicoColumn() As DataColumn
      Get
        Return Me.dcUtiTraspUnico
      End Get
    End Property

    Public ReadOnly Property ProvImmNoStrumColumn() As DataColumn
      Get
        Return Me.dcProvImmNoStrum
      End Get
    End Property

    Public ReadOnly Property Util95c6Column() As DataColumn
      Get
        Return Me.dcUtil95c6
      End Get
    End Property

    Public ReadOnly Property Comp95c5_HColumn() As DataColumn
      Get
        ' Comp95c5_H, Comp95c5_L and Comp95c5 are three columns. Nothing in these getters computes
        ' the last from the first two.
        Return Me.dcComp95c5_H
      End Get
    End Property

    Public ReadOnly Property Comp95c5_LColumn() As DataColumn
      Get
        Return Me.dcComp95c5_L
      End Get
    End Property

    Public ReadOnly Property Comp95c5Column() As DataColumn
      Get
        Return Me.dcComp95c5
      End Get
    End Property

    Public ReadOnly Property UtiCompTOTColumn() As DataColumn
      Get
        Return Me.dcUtiCompTOT
      End Get
    End Property

    Public ReadOnly Property Sval_106TOTColumn() As DataColumn
      Get
        Return Me.dcSval_106TOT
      End Get
    End Property

    Public ReadOnly Property RisSinistriAltroColumn() As DataColumn
      Get
        Return Me.dcRisSinistriAltro
      End Get
    End Property

    Public ReadOnly Property RisSinistriC3Column() As DataColumn
      Get
        Return Me.dcRisSinistriC3
      End Get
    End Property

    Public ReadOnly Property RisSinistriTOTColumn() As DataColumn
      Get
        Return Me.dcRisSinistriTOT
      End Get
    End Property

    Public ReadOnly Property SpesePiuEsDimColumn() As DataColumn
      Get
        Return Me.dcSpesePiuEsDim
      End Get
    End Property

    Public ReadOnly Property AltreSpeseDimColumn() As DataColumn
      Get
        Return Me.dcAltreSpeseDim
      End Get
    End Property

    Public ReadOnly Property QuoDedSpRapprColumn() As DataColumn
      Get
        Return Me.dcQuoDedSpRappr
      End Get
    End Property

    Public ReadOnly Property SpeAlbDed75Column() As DataColumn
      Get
        Return Me.dcSpeAlbDed75
      End Get
    End Property

    Public ReadOnly Property SpRapprDedC1Column() As DataColumn
      Get
        ' The suffixes C1, C2 and C4 skip C3, so these three cannot be reached by counting from 1
        ' to 3.
        Return Me.dcSpRapprDedC1
      End Get
    End Property

    Public ReadOnly Property SpRapprDedC2Column() As DataColumn
      Get
        Return Me.dcSpRapprDedC2
      End Get
    End Property

    Public ReadOnly Property SpRapprDedC4Column() As DataColumn
      Get
        Return Me.dcSpRapprDedC4
      End Get
    End Property

    Public ReadOnly Property ProvNoCompUnicoColumn() As DataColumn
      Get
        Return Me.dcProvNoCompUnico
      End Get
    End Property

    Public ReadOnly Property PlusvPartEs_UnicoColumn() As DataColumn
      Get
        Return Me.dcPlusvPartEs_Unico
      End Get
    End Property

    Public ReadOnly Property DivEsclusi_UnicoColumn() As DataColumn
      Get
        Return Me.dcDivEsclusi_Unico
      End Get
    End Property

    Public ReadOnly Property RicAgriturismo_SPColumn() As DataColumn
      Get
        Return Me.dcRicAgriturismo_SP
      End Get
    End Property

    Public ReadOnly Property UtiPrivUnicoColumn() As DataColumn
      Get
        Return Me.dcUtiPrivUnico
      End Get
    End Property

    Public ReadOnly Property ReddEsenteAltroColumn() As DataColumn
      Get
        Return Me.dcReddEsenteAltro
      End Get
    End Property

    Public ReadOnly Property BonusCapEsenteColumn() As DataColumn
      Get
        Return Me.dcBonusCapEsente
      End Get
    End Property

    Public ReadOnly Property ReddEsenteTOTColumn() As DataColumn
      Get
        ' ReddEsenteTOT holds its own stored figure. A change to ReddEsenteAltro or BonusCapEsente
        ' does not show here until this cell is written.
        Return Me.dcReddEsenteTOT
      End Get
    End Property

    Public ReadOnly Property DiffCambiDimColumn() As DataColumn
      Get
        Return Me.dcDiffCambiDim
      End Get
    End Property

    Public ReadOnly Property RimanOp_SP_ENCColumn() As DataColumn
      Get
        Return Me.dcRimanOp_SP_ENC
      End Get
    End Property

    Public ReadOnly Property RimanenzaSC_SPColumn() As DataColumn
      Get
        Return Me.dcRimanenzaSC_SP
      End Get
    End Property

    Public ReadOnly Property CompNegSC_SPColumn() As DataColumn
      Get
        Return Me.dcCompNegSC_SP
      End Get
    End Property

    Public ReadOnly Property CompNegTOTColumn() As DataColumn
      Get
        ' Sorting a DataView by CompNegTOT descending puts DBNull cells last, after every stored
        ' number.
        Return Me.dcCompNegTOT
      End Get
    End Property

    ''' <summary>
    ''' The day counts are read as Object like every other column. Convert with IsNull first, since
    ''' DBNull.Value is not zero.
    ''' </summary>
    Public ReadOnly Property NumGGItaColumn() As DataColumn
      Get
        Return Me.dcNumGGIta
      End Get
    End Property

    Public ReadOnly Property NumGGEstColumn() As DataColumn
      Get
        ' CInt rounds halves to even, so 2.5 read here becomes 2 and 3.5 becomes 4. Fix(2.5) and
        ' Fix(3.5) give 2 and 3.
        Return Me.dcNumGGEst
      End Get
    End Property

    Public ReadOnly Property C06SpeseManColumn() As DataColumn
      Get
        ' The prefixes C06, C07, C08 and C10, with C9 written without a leading zero in
        ' C9AttAgri_ENC, mean that a sort by name does not follow these numbers. C10C10CompNeg_PF
        ' sorts before C9AttAgri_ENC.
        Return Me.dcC06SpeseMan
      End Get
    End Property

    Public ReadOnly Property C07AbPrincColumn() As DataColumn
      Get
        Return Me.dcC07AbPrinc
      End Get
    End Property

    Public ReadOnly Property C08C1093Column() As DataColumn
      Get
        Return Me.dcC08C1093
      End Get
    End Property

    Public ReadOnly Property C08C1094Column() As DataColumn
      Get
        Return Me.dcC08C1094
      End Get
    End Property

    Public ReadOnly Property C9AttAgri_ENCColumn() As DataColumn
      Get
        Return Me.dcC9AttAgri_ENC
      End Get
    End Property

    Public ReadOnly Property C10CompNeg_PFColumn() As DataColumn
      Get
        Return Me.dcC10CompNeg_PF
      End Get
    End Property

    ''' <summary>
    ''' The trailing 10 is part of the column's name, not a multiplier or a percentage applied by
    ''' this property.
    ''' </summary>
    Public ReadOnly Property IrapVirtuale10Column() As DataColumn
      Get
        Return Me.dcIrapVirtuale10
      End Get
    End Property

    Public ReadOnly Property DedCarbManColumn() As DataColumn
      Get
        Return Me.dcDedCarbMan
      End Get
    End Property

    Public ReadOnly Property DedCarbColumn() As DataColumn
      Get
        ' A name lookup for DedCarb finds only this column, never DedCarbMan, because Columns
        ' matches whole names, not prefixes.
        Return Me.dcDedCarb
      End Get
    End Property

    Public ReadOnly Property VarDivSucc99Column() As DataColumn
      Get
        Return Me.dcVarDivSucc99
      End Get
    End Property

    Public ReadOnly Property EntiFin99Column() As DataColumn
      Get
        ' The 99 at the end of these names is part of each name. Nothing in these getters links
        ' them to the VarAumCod99 pair.
        Return Me.dcEntiFin99
      End Get
    End Property

    Public ReadOnly Property RecFiscBeniMat99Column() As DataColumn
      Get
        Return Me.dcRecFiscBeniMat99
      End Get
    End Property

    Public ReadOnly Property RecFiscBeniNoMat99Column() As DataColumn
      Get
        Return Me.dcRecFiscBeniNoMat99
      End Get
    End Property

    Public ReadOnly Property RecFiscBeniGrat99Column() As DataColumn
      Get
        Return Me.dcRecFiscBeniGrat99
      End Get
    End Property

    Public ReadOnly Property CreImp99Column() As DataColumn
      Get
        Return Me.dcCreImp99
      End Get
    End Property

    Public ReadOnly Property NumGGCom99Column() As DataColumn
      Get
        Return Me.dcNumGGCom99
      End Get
    End Property

    Public ReadOnly Property NumGGIta99Column() As DataColumn
      Get
        ' NumGGIta99 and NumGGIta earlier are two columns. Reading one never yields the other's
        ' value, and either may hold DBNull while the other holds a number.
        Return Me.dcNumGGIta99
      End Get
    End Property

    ''' <summary>
    ''' The upward group uses the VarAum names and the downward group the VarDim names. The suffix
    ''' identifies a pair only inside bridator own group, so VarAumCod01 and VarDimCod01 are unrelated.
    ''' </summary>
    Public ReadOnly Property VarDimCod01Column() As DataColumn
      Get
        ' The VarDim suffixes shown run from 01 to 22, then 24 and 25, which makes 24 pairs in
        ' all.
        Return Me.dcVarDimCod01
      End Get
    End Property

    Public ReadOnly Property VarDimVal01Column() As DataColumn
      Get
        Return Me.dcVarDimVal01
      End Get
    End Property

    Public ReadOnly Property VarDimCod02Column() As DataColumn
      Get
        Return Me.dcVarDimCod02
      End Get
    End Property

    Public ReadOnly Property VarDimVal02Column() As DataColumn
      Get
        ' Unlike the VarAum group, this group has suffix 02, so a suffix list written for one
        ' group does not fit the other.
        Return Me.dcVarDimVal02
      End Get
    End Property

    Public ReadOnly Property VarDimCod03Column() As DataColumn
      Get
        Return Me.dcVarDimCod03
      End Get
    End Property

    Public ReadOnly Property VarDimVal03Column() As DataColumn
      Get
        Return Me.dcVarDimVal03
      End Get
    End Property

    Public ReadOnly Property VarDimCod04Column() As DataColumn
      Get
        Return Me.dcVarDimCod04
      End Get
    End Property

    Public ReadOnly Property VarDimVal04Column() As DataColumn
      Get
        Return Me.dcVarDimVal04
      End Get
    End Property

    Public ReadOnly Property VarDimCod05Column() As DataColumn
      Get
        Return Me.dcVarDimCod05
      End Get
    End Property

    Public ReadOnly Property VarDimVal05Column() As DataColumn
      Get
        Return Me.dcVarDimVal05
      End Get
    End Property

    Public ReadOnly Property VarDimCod06Column() As DataColumn
      Get
        Return Me.dcVarDimCod06
      End Get
    End Property

    Public ReadOnly Property VarDimVal06Column() As DataColumn
      Get
        Return Me.dcVarDimVal06
      End Get
    End Property

    Public ReadOnly Property VarDimCod07Column() As DataColumn
      Get
        Return Me.dcVarDimCod07
      End Get
    End Property

    Public ReadOnly Property VarDimVal07Column() As DataColumn
      Get
        Return Me.dcVarDimVal07
      End Get
    End Property

    Public ReadOnly Property VarDimCod08Column() As DataColumn
      Get
        Return Me.dcVarDimCod08
      End Get
    End Property

    Public ReadOnly Property VarDimVal08Column() As DataColumn
      Get
        Return Me.dcVarDimVal08
      End Get
    End Property

    Public ReadOnly Property VarDimCod09Column() As DataColumn
      Get
        Return Me.dcVarDimCod09
      End Get
    End Property

    Public ReadOnly Property VarDimVal09Column() As DataColumn
      Get
        Return Me.dcVarDimVal09
      End Get
    End Property

    Public ReadOnly Property VarDimCod10Column() As DataColumn
      Get
        Return Me.dcVarDimCod10
      End Get
    End Property

    Public ReadOnly Property VarDimVal10Column() As DataColumn
      Get
        Return Me.dcVarDimVal10
      End Get
    End Property

    Public ReadOnly Property VarDimCod11Column() As DataColumn
      Get
        Return Me.dcVarDimCod11
      End Get
    End Property

    Public ReadOnly Property VarDimVal11Column() As DataColumn
      Get
        Return Me.dcVarDimVal11
      End Get
    End Property

    Public ReadOnly Property VarDimCod12Column() As DataColumn
      Get
        Return Me.dcVarDimCod12
      End Get
    End Property

    Public ReadOnly Property VarDimVal12Column() As DataColumn
      Get
        Return Me.dcVarDimVal12
      End Get
    End Property

    Public ReadOnly Property VarDimCod13Column() As DataColumn
      Get
        Return Me.dcVarDimCod13
      End Get
    End Property

    Public ReadOnly Property VarDimVal13Column() As DataColumn
      Get
        Return Me.dcVarDimVal13
      End Get
    End Property

    Public ReadOnly Property VarDimCod14Column() As DataColumn
      Get
        Return Me.dcVarDimCod14
      End Get
    End Property

    Public ReadOnly Property VarDimVal14Column() As DataColumn
      Get
        Return Me.dcVarDimVal14
      End Get
    End Property

    Public ReadOnly Property VarDimCod15Column() As DataColumn
      Get
        Return Me.dcVarDimCod15
      End Get
    End Property

    Public ReadOnly Property VarDimVal15Column() As DataColumn
      Get
        Return Me.dcVarDimVal15
      End Get
    End Property

    Public ReadOnly Property VarDimCod16Column() As DataColumn
      Get
        Return Me.dcVarDimCod16
      End Get
    End Property

    Public ReadOnly Property VarDimVal16Column() As DataColumn
      Get
        Return Me.dcVarDimVal16
      End Get
    End Property

    Public ReadOnly Property VarDimCod17Column() As DataColumn
      Get
        Return Me.dcVarDimCod17
      End Get
    End Property

    Public ReadOnly Property VarDimVal17Column() As DataColumn
      Get
        Return Me.dcVarDimVal17
      End Get
    End Property

    Public ReadOnly Property VarDimCod18Column() As DataColumn
      Get
        Return Me.dcVarDimCod18
      End Get
    End Property

    Public ReadOnly Property VarDimVal18Column() As DataColumn
      Get
        ' Up to 18, the VarAum and VarDim groups share suffixes except 02, which only this group
        ' has. Suffixes 19 to 22 appear only here, and 27 onward only in the VarAum group.
        Return Me.dcVarDimVal18
      End Get
    End Property

    Public ReadOnly Property VarDimCod19Column() As DataColumn
      Get
        Return Me.dcVarDimCod19
      End Get
    End Property

    Public ReadOnly Property VarDimVal19Column() As DataColumn
      Get
        Return Me.dcVarDimVal19
      End Get
    End Property

    Public ReadOnly Property VarDimCod20Column() As DataColumn
      Get
        Return Me.dcVarDimCod20
      End Get
    End Property

    Public ReadOnly Property VarDimVal20Column() As DataColumn
      Get
        Return Me.dcVarDimVal20
      End Get
    End Property

    Public ReadOnly Property VarDimCod21Column() As DataColumn
      Get
        Return Me.dcVarDimCod21
      End Get
    End Property

    Public ReadOnly Property VarDimVal21Column() As DataColumn
      Get
        Return Me.dcVarDimVal21
      End Get
    End Property

    Public ReadOnly Property VarDimCod22Column() As DataColumn
      Get
        Return Me.dcVarDimCod22
      End Get
    End Property

    Public ReadOnly Property VarDimVal22Column() As DataColumn
      Get
        Return Me.dcVarDimVal22
      End Get
    End Property

    ''' <summary>
    ''' As with the VarAum group, the suffixes skip numbers, so each pair is reached through bridator own
    ''' property.
    ''' </summary>
    Public ReadOnly Property VarDimCod24Column() As DataColumn
      Get
        Return Me.dcVarDimCod24
      End Get
    End Property

    Public ReadOnly Property VarDimVal24Column() As DataColumn
      Get
        Return Me.dcVarDimVal24
      End Get
    End Property

    Public ReadOnly Property VarDimCod25Column() As DataColumn
      Get
        Return Me.dcVarDimCod25
      End Get
    End Property

    Public ReadOnly Property VarDimVal25Column() As DataColumn
      Get
        ' The pairs of this group end at suffix 25, while the VarAum group runs on to 99. The two
        ' groups therefore differ in length as well as in their gaps.
        Return Me.dcVarDimVal25
      End Get
    End Property

  End Class

End Class
