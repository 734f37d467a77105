' Gives typed read-only access to the columns of the _760_199DataTable nested in ds760_199. Each
' property returns the DataColumn held in the field with the same name plus a dc prefix and
' without the trailing Column. The properties take no arguments, hold no state of their own and
' need no call order, but each one reads its field on every call, so it returns Nothing until that
' field is assigned. Columns are grouped by a leading S number, and several groups, such as S177
' to S179, repeat one suffix list in one order. Option Strict Off permits late binding and
' implicit narrowing conversions here.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_199
  Inherits DataSetBase


#Region " DataTables "

  Partial Public Class _760_199DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

#Region " Columns "

    ''' <summary>
    ''' Each accessor in this region returns the DataColumn object held in bridator field, not a copy,
    ''' because DataColumn is a reference type. Changes made through the returned object, such as
    ''' caption, default value or expression, act on the table's own column.
    ''' </summary>
    Public ReadOnly Property S139RisLoc_c3Column() As DataColumn
      Get
        ' Nothing is cached, so each read goes back to the field. Before the field is assigned the
        ' property returns Nothing, and calling a member such as ColumnName on that result raises
        ' NullReferenceException.
        Return Me.dcS139RisLoc_c3
      End Get
    End Property

    ''' <summary>
    ''' S139RisLoc_c4 follows _c3 in the same underscore-c style that S140RisSosp, S141UtiPerd and
    ''' S142UtiPerdSIIQ use. Code that builds accessor names from a group prefix, "_c" and a digit
    ''' can therefore reach all four groups with one pattern.
    ''' </summary>
    Public ReadOnly Property S139RisLoc_c4Column() As DataColumn
      Get
        Return Me.dcS139RisLoc_c4
      End Get
    End Property

    ''' <summary>
    ''' S140RisSosp runs _c1, _c2, _c3, _c4 in ascending order. S141UtiPerd and S142UtiPerdSIIQ
    ''' repeat that order exactly, so code that walks the three groups side by side can pair their
    ''' columns by suffix index.
    ''' </summary>
    Public ReadOnly Property S140RisSosp_c1Column() As DataColumn
      Get
        Return Me.dcS140RisSosp_c1
      End Get
    End Property

    Public ReadOnly Property S140RisSosp_c2Column() As DataColumn
      Get
        Return Me.dcS140RisSosp_c2
      End Get
    End Property

    Public ReadOnly Property S140RisSosp_c3Column() As DataColumn
      Get
        Return Me.dcS140RisSosp_c3
      End Get
    End Property

    Public ReadOnly Property S140RisSosp_c4Column() As DataColumn
      Get
        Return Me.dcS140RisSosp_c4
      End Get
    End Property

    ''' <summary>
    ''' S141UtiPerd mirrors S140RisSosp column for column. For example, S141UtiPerd_c2Column returns
    ''' dcS141UtiPerd_c2 just as S140RisSosp_c2Column returns dcS140RisSosp_c2, and only the group
    ''' part of the name changes.
    ''' </summary>
    Public ReadOnly Property S141UtiPerd_c1Column() As DataColumn
      Get
        Return Me.dcS141UtiPerd_c1
      End Get
    End Property

    Public ReadOnly Property S141UtiPerd_c2Column() As DataColumn
      Get
        Return Me.dcS141UtiPerd_c2
      End Get
    End Property

    Public ReadOnly Property S141UtiPerd_c3Column() As DataColumn
      Get
        Return Me.dcS141UtiPerd_c3
      End Get
    End Property

    Public ReadOnly Property S141UtiPerd_c4Column() As DataColumn
      Get
        Return Me.dcS141UtiPerd_c4
      End Get
    End Property

    ''' <summary>
    ''' S142UtiPerdSIIQ is the last of the four-column _c groups in this run. Every property name
    ''' keeps the full group prefix, so a suffix such as _c3 does not identify a column by itself,
    ''' and a lookup needs the whole name.
    ''' </summary>
    Public ReadOnly Property S142UtiPerdSIIQ_c1Column() As DataColumn
      Get
        Return Me.dcS142UtiPerdSIIQ_c1
      End Get
    End Property

    Public ReadOnly Property S142UtiPerdSIIQ_c2Column() As DataColumn
      Get
        Return Me.dcS142UtiPerdSIIQ_c2
      End Get
    End Property

    Public ReadOnly Property S142UtiPerdSIIQ_c3Column() As DataColumn
      Get
        Return Me.dcS142UtiPerdSIIQ_c3
      End Get
    End Property

    Public ReadOnly Property S142UtiPerdSIIQ_c4Column() As DataColumn
      Get
        Return Me.dcS142UtiPerdSIIQ_c4
      End Get
    End Property

    ''' <summary>
    ''' S143 has one NumAtti and one Minusvalenze column. S144 numbers bridator pairs 1 and 2 and adds
    ''' Dividendi2, which has no matching Dividendi1.
    ''' </summary>
    Public ReadOnly Property S143NumAttiColumn() As DataColumn
      Get
        ' S143NumAtti and S143Minusvalenze have no index digit. Code that maps these two S143
        ' columns onto S144 must therefore choose pair 1 or pair 2 explicitly, because the names
        ' give no default.
        Return Me.dcS143NumAtti
      End Get
    End Property

    Public ReadOnly Property S143MinusvalenzeColumn() As DataColumn
      Get
        Return Me.dcS143Minusvalenze
      End Get
    End Property

    ''' <summary>
    ''' Within S144 the accessors alternate NumAtti then Minusvalenze for pair 1 and again for pair
    ''' 2, and Dividendi2 comes last. Positional code cannot assume a stride of two across the whole
    ''' group, because the fifth accessor breaks that pattern.
    ''' </summary>
    Public ReadOnly Property S144NumAtti1Column() As DataColumn
      Get
        Return Me.dcS144NumAtti1
      End Get
    End Property

    Public ReadOnly Property S144Minusvalenze1Column() As DataColumn
      Get
        Return Me.dcS144Minusvalenze1
      End Get
    End Property

    Public ReadOnly Property S144NumAtti2Column() As DataColumn
      Get
        Return Me.dcS144NumAtti2
      End Get
    End Property

    Public ReadOnly Property S144Minusvalenze2Column() As DataColumn
      Get
        Return Me.dcS144Minusvalenze2
      End Get
    End Property

    Public ReadOnly Property S144Dividendi2Column() As DataColumn
      Get
        Return Me.dcS144Dividendi2
      End Get
    End Property

    ''' <summary>
    ''' S150 opens a nine-column layout that runs from Anno, Tipo and CodFis through ImpSpesa,
    ''' SpesaSost, Detrazione, Rata and ImpRata to OrdImm. S151 repeats these nine suffixes in
    ''' exactly this order, so a change to one list has to be copied to the other to keep the two
    ''' groups parallel.
    ''' </summary>
    Public ReadOnly Property S150AnnoColumn() As DataColumn
      Get
        Return Me.dcS150Anno
      End Get
    End Property

    Public ReadOnly Property S150TipoColumn() As DataColumn
      Get
        Return Me.dcS150Tipo
      End Get
    End Property

    Public ReadOnly Property S150CodFisColumn() As DataColumn
      Get
        Return Me.dcS150CodFis
      End Get
    End Property

    Public ReadOnly Property S150ImpSpesaColumn() As DataColumn
      Get
        Return Me.dcS150ImpSpesa
      End Get
    End Property

    Public ReadOnly Property S150SpesaSostColumn() As DataColumn
      Get
        Return Me.dcS150SpesaSost
      End Get
    End Property

    Public ReadOnly Property S150DetrazioneColumn() As DataColumn
      Get
        Return Me.dcS150Detrazione
      End Get
    End Property

    Public ReadOnly Property S150RataColumn() As DataColumn
      Get
        Return Me.dcS150Rata
      End Get
    End Property

    Public ReadOnly Property S150ImpRataColumn() As DataColumn
      Get
        Return Me.dcS150ImpRata
      End Get
    End Property

    Public ReadOnly Property S150OrdImmColumn() As DataColumn
      Get
        Return Me.dcS150OrdImm
      End Get
    End Property

    ''' <summary>
    ''' S151 matches S150 suffix for suffix, and the names differ only in the group number. For
    ''' example, S150ImpRataColumn returns dcS150ImpRata and S151ImpRataColumn returns
    ''' dcS151ImpRata.
    ''' </summary>
    Public ReadOnly Property S151AnnoColumn() As DataColumn
      Get
        Return Me.dcS151Anno
      End Get
    End Property

    Public ReadOnly Property S151TipoColumn() As DataColumn
      Get
        Return Me.dcS151Tipo
      End Get
    End Property

    Public ReadOnly Property S151CodFisColumn() As DataColumn
      Get
        Return Me.dcS151CodFis
      End Get
    End Property

    Public ReadOnly Property S151ImpSpesaColumn() As DataColumn
      Get
        Return Me.dcS151ImpSpesa
      End Get
    End Property

    Public ReadOnly Property S151SpesaSostColumn() As DataColumn
      Get
        Return Me.dcS151SpesaSost
      End Get
    End Property

    Public ReadOnly Property S151DetrazioneColumn() As DataColumn
      Get
        Return Me.dcS151Detrazione
      End Get
    End Property

    Public ReadOnly Property S151RataColumn() As DataColumn
      Get
        Return Me.dcS151Rata
      End Get
    End Property

    Public ReadOnly Property S151ImpRataColumn() As DataColumn
      Get
        Return Me.dcS151ImpRata
      End Get
    End Property

    Public ReadOnly Property S151OrdImmColumn() As DataColumn
      Get
        Return Me.dcS151OrdImm
      End Get
    End Property

    ''' <summary>
    ''' S152TotDet65 is a single accessor between the S150/S151 pair and the S153/S154 pair. Its
    ''' name ends in 65, unlike S164TotDet further down, so the two are reached through different
    ''' fields.
    ''' </summary>
    Public ReadOnly Property S152TotDet65Column() As DataColumn
      Get
        Return Me.dcS152TotDet65
      End Get
    End Property

    ''' <summary>
    ''' S153 and S154 each expose nine accessors in the same order: OrdImm and Condominio first,
    ''' then CodCom, TU, SezUrb, Foglio, Part1, Part2 and Sub. The OrdImm suffix also closes S150
    ''' and S151, so the same suffix recurs across groups with different neighbours.
    ''' </summary>
    Public ReadOnly Property S153OrdImmColumn() As DataColumn
      Get
        Return Me.dcS153OrdImm
      End Get
    End Property

    Public ReadOnly Property S153CondominioColumn() As DataColumn
      Get
        Return Me.dcS153Condominio
      End Get
    End Property

    Public ReadOnly Property S153CodComColumn() As DataColumn
      Get
        Return Me.dcS153CodCom
      End Get
    End Property

    Public ReadOnly Property S153TUColumn() As DataColumn
      Get
        Return Me.dcS153TU
      End Get
    End Property

    Public ReadOnly Property S153SezUrbColumn() As DataColumn
      Get
        Return Me.dcS153SezUrb
      End Get
    End Property

    Public ReadOnly Property S153FoglioColumn() As DataColumn
      Get
        Return Me.dcS153Foglio
      End Get
    End Property

    Public ReadOnly Property S153Part1Column() As DataColumn
      Get
        Return Me.dcS153Part1
      End Get
    End Property

    Public ReadOnly Property S153Part2Column() As DataColumn
      Get
        Return Me.dcS153Part2
      End Get
    End Property

    Public ReadOnly Property S153SubColumn() As DataColumn
      Get
        Return Me.dcS153Sub
      End Get
    End Property

    ''' <summary>
    ''' S154 repeats the S153 list one for one. A helper given a group number can build either set
    ''' of names, because the two sets differ only in the digits after S.
    ''' </summary>
    Public ReadOnly Property S154OrdImmColumn() As DataColumn
      Get
        Return Me.dcS154OrdImm
      End Get
    End Property

    Public ReadOnly Property S154CondominioColumn() As DataColumn
      Get
        Return Me.dcS154Condominio
      End Get
    End Property

    Public ReadOnly Property S154CodComColumn() As DataColumn
      Get
        Return Me.dcS154CodCom
      End Get
    End Property

    Public ReadOnly Property S154TUColumn() As DataColumn
      Get
        Return Me.dcS154TU
      End Get
    End Property

    Public ReadOnly Property S154SezUrbColumn() As DataColumn
      Get
        Return Me.dcS154SezUrb
      End Get
    End Property

    Public ReadOnly Property S154FoglioColumn() As DataColumn
      Get
        Return Me.dcS154Foglio
      End Get
    End Property

    Public ReadOnly Property S154Part1Column() As DataColumn
      Get
        Return Me.dcS154Part1
      End Get
    End Property

    Public ReadOnly Property S154Part2Column() As DataColumn
      Get
        Return Me.dcS154Part2
      End Get
    End Property

    Public ReadOnly Property S154SubColumn() As DataColumn
      Get
        Return Me.dcS154Sub
      End Get
    End Property

    ''' <summary>
    ''' S155 shares only OrdImm and Condominio with S153 and S154. Bridator other eight columns are
    ''' separate, and four of them carry an _Acc suffix.
    ''' </summary>
    Public ReadOnly Property S155OrdImmColumn() As DataColumn
      Get
        ' Data and Data_Acc are distinct columns with distinct fields, and so are Numero and
        ' Numero_Acc. A prefix match on "S155Data" finds both S155DataColumn and
        ' S155Data_AccColumn, so code must use exact names.
        Return Me.dcS155OrdImm
      End Get
    End Property

    Public ReadOnly Property S155CondominioColumn() As DataColumn
      Get
        Return Me.dcS155Condominio
      End Get
    End Property

    Public ReadOnly Property S155DataColumn() As DataColumn
      Get
        Return Me.dcS155Data
      End Get
    End Property

    Public ReadOnly Property S155SerieColumn() As DataColumn
      Get
        Return Me.dcS155Serie
      End Get
    End Property

    Public ReadOnly Property S155NumeroColumn() As DataColumn
      Get
        Return Me.dcS155Numero
      End Get
    End Property

    Public ReadOnly Property S155SottonumeroColumn() As DataColumn
      Get
        Return Me.dcS155Sottonumero
      End Get
    End Property

    ''' <summary>
    ''' The four _Acc accessors come after Data, Serie, Numero and Sottonumero and sit together.
    ''' Positional code can treat the last four S155 accessors as one block.
    ''' </summary>
    Public ReadOnly Property S155CodUff_AccColumn() As DataColumn
      Get
        Return Me.dcS155CodUff_Acc
      End Get
    End Property

    Public ReadOnly Property S155Data_AccColumn() As DataColumn
      Get
        Return Me.dcS155Data_Acc
      End Get
    End Property

    Public ReadOnly Property S155Numero_AccColumn() As DataColumn
      Get
        Return Me.dcS155Numero_Acc
      End Get
    End Property

    Public ReadOnly Property S155ProFis_AccColumn() As DataColumn
      Get
        Return Me.dcS155ProFis_Acc
      End Get
    End Property

    ''' <summary>
    ''' S156 has three accessors: CodFis, Erogazioni and Detraz. Detraz is shorter than the
    ''' Detrazione suffix used by S150, S151 and S171, so a search on the full word does not reach
    ''' this column.
    ''' </summary>
    Public ReadOnly Property S156CodFisColumn() As DataColumn
      Get
        Return Me.dcS156CodFis
      End Get
    End Property

    Public ReadOnly Property S156ErogazioniColumn() As DataColumn
      Get
        Return Me.dcS156Erogazioni
      End Get
    End Property

    Public ReadOnly Property S156DetrazColumn() As DataColumn
      Get
        Return Me.dcS156Detraz
      End Get
    End Property

    ''' <summary>
    ''' S160, S161 and S162 each expose the same six suffixes in the same order: CodFis, CodIdent,
    ''' InvDiretto, TipoStartUp, Investimento and DedDetra. One routine can handle all three groups
    ''' by changing only the group number.
    ''' </summary>
    Public ReadOnly Property S160CodFisColumn() As DataColumn
      Get
        Return Me.dcS160CodFis
      End Get
    End Property

    Public ReadOnly Property S160CodIdentColumn() As DataColumn
      Get
        Return Me.dcS160CodIdent
      End Get
    End Property

    Public ReadOnly Property S160InvDirettoColumn() As DataColumn
      Get
        Return Me.dcS160InvDiretto
      End Get
    End Property

    Public ReadOnly Property S160TipoStartUpColumn() As DataColumn
      Get
        Return Me.dcS160TipoStartUp
      End Get
    End Property

    Public ReadOnly Property S160InvestimentoColumn() As DataColumn
      Get
        Return Me.dcS160Investimento
      End Get
    End Property

    Public ReadOnly Property S160DedDetraColumn() As DataColumn
      Get
        Return Me.dcS160DedDetra
      End Get
    End Property

    ''' <summary>
    ''' S161 follows the S160 order exactly. For example, the fifth accessor in each group is
    ''' Investimento: CodFis, CodIdent, InvDiretto and TipoStartUp come first.
    ''' </summary>
    Public ReadOnly Property S161CodFisColumn() As DataColumn
      Get
        Return Me.dcS161CodFis
      End Get
    End Property

    Public ReadOnly Property S161CodIdentColumn() As DataColumn
      Get
        Return Me.dcS161CodIdent
      End Get
    End Property

    Public ReadOnly Property S161InvDirettoColumn() As DataColumn
      Get
        Return Me.dcS161InvDiretto
      End Get
    End Property

    Public ReadOnly Property S161TipoStartUpColumn() As DataColumn
      Get
        Return Me.dcS161TipoStartUp
      End Get
    End Property

    Public ReadOnly Property S161InvestimentoColumn() As DataColumn
      Get
        Return Me.dcS161Investimento
      End Get
    End Property

    Public ReadOnly Property S161DedDetraColumn() As DataColumn
      Get
        Return Me.dcS161DedDetra
      End Get
    End Property

    ''' <summary>
    ''' S162 closes the three parallel six-column groups. TipoStartUp has a capital U here, while
    ''' S177 to S179 write CodFisStartup with a lower-case u, so a case-sensitive string comparison
    ''' treats the two spellings as different.
    ''' </summary>
    Public ReadOnly Property S162CodFisColumn() As DataColumn
      Get
        Return Me.dcS162CodFis
      End Get
    End Property

    Public ReadOnly Property S162CodIdentColumn() As DataColumn
      Get
        Return Me.dcS162CodIdent
      End Get
    End Property

    Public ReadOnly Property S162InvDirettoColumn() As DataColumn
      Get
        Return Me.dcS162InvDiretto
      End Get
    End Property

    Public ReadOnly Property S162TipoStartUpColumn() As DataColumn
      Get
        Return Me.dcS162TipoStartUp
      End Get
    End Property

    Public ReadOnly Property S162InvestimentoColumn() As DataColumn
      Get
        Return Me.dcS162Investimento
      End Get
    End Property

    Public ReadOnly Property S162DedDetraColumn() As DataColumn
      Get
        Return Me.dcS162DedDetra
      End Get
    End Property

    ''' <summary>
    ''' S163 pairs a CodFis column with Eccedenza, and S164 after it holds a single TotDet column.
    ''' Neither group repeats the layout of another group in this region.
    ''' </summary>
    Public ReadOnly Property S163CodFisColumn() As DataColumn
      Get
        Return Me.dcS163CodFis
      End Get
    End Property

    Public ReadOnly Property S163EccedenzaColumn() As DataColumn
      Get
        Return Me.dcS163Eccedenza
      End Get
    End Property

    Public ReadOnly Property S164TotDetColumn() As DataColumn
      Get
        Return Me.dcS164TotDet
      End Get
    End Property

    ''' <summary>
    ''' CasiPart also appears as S172CasiPart. The two accessors return different fields,
    ''' dcS165CasiPart and dcS172CasiPart, so each group reaches its own column through its own
    ''' property.
    ''' </summary>
    Public ReadOnly Property S165CasiPartColumn() As DataColumn
      Get
        Return Me.dcS165CasiPart
      End Get
    End Property

    ''' <summary>
    ''' S165 places CasiPart before bridator three PerPrec columns and EcceCons after them. S172 has
    ''' CasiPart but no EcceCons, so the two groups differ.
    ''' </summary>
    Public ReadOnly Property S165TerzoPerPrecColumn() As DataColumn
      Get
        ' The PerPrec columns run from TerzoPerPrec down to PrimoPerPrec, in descending order of
        ' the ordinal in the name. S167, S168A and S172 keep the same descending order, so a loop
        ' that pairs these triples by position meets Terzo first.
        Return Me.dcS165TerzoPerPrec
      End Get
    End Property

    Public ReadOnly Property S165SecPerPrecColumn() As DataColumn
      Get
        Return Me.dcS165SecPerPrec
      End Get
    End Property

    Public ReadOnly Property S165PrimoPerPrecColumn() As DataColumn
      Get
        Return Me.dcS165PrimoPerPrec
      End Get
    End Property

    Public ReadOnly Property S165EcceConsColumn() As DataColumn
      Get
        Return Me.dcS165EcceCons
      End Get
    End Property

    ''' <summary>
    ''' S166 lists IIPer before IPer, again in descending order, and ends with a column named only
    ''' by the group number. S168, S168B and S173 have this same three-part shape.
    ''' </summary>
    Public ReadOnly Property S166IIPerColumn() As DataColumn
      Get
        Return Me.dcS166IIPer
      End Get
    End Property

    Public ReadOnly Property S166IPerColumn() As DataColumn
      Get
        Return Me.dcS166IPer
      End Get
    End Property

    ''' <summary>
    ''' S166Column has no suffix. Its property name is the group prefix plus Column and it returns
    ''' dcS166, so a search for a suffix after S166 does not find it.
    ''' </summary>
    Public ReadOnly Property S166Column() As DataColumn
      Get
        Return Me.dcS166
      End Get
    End Property

    ''' <summary>
    ''' S167 holds only the descending PerPrec triple. It has no CasiPart or EcceCons accessor
    ''' beside it, which makes it the bare form of the S165 period columns.
    ''' </summary>
    Public ReadOnly Property S167TerzoPerPrecColumn() As DataColumn
      Get
        Return Me.dcS167TerzoPerPrec
      End Get
    End Property

    Public ReadOnly Property S167SecPerPrecColumn() As DataColumn
      Get
        Return Me.dcS167SecPerPrec
      End Get
    End Property

    Public ReadOnly Property S167PrimoPerPrecColumn() As DataColumn
      Get
        Return Me.dcS167PrimoPerPrec
      End Get
    End Property

    ''' <summary>
    ''' S168 repeats the S166 shape. The S168A and S168B groups that follow put a letter after the
    ''' number, so a pattern that expects digits followed directly by a column stem reads
    ''' S168APrimoPerPrec as group S168 with stem APrimoPerPrec.
    ''' </summary>
    Public ReadOnly Property S168IIPerColumn() As DataColumn
      Get
        Return Me.dcS168IIPer
      End Get
    End Property

    Public ReadOnly Property S168IPerColumn() As DataColumn
      Get
        Return Me.dcS168IPer
      End Get
    End Property

    Public ReadOnly Property S168Column() As DataColumn
      Get
        Return Me.dcS168
      End Get
    End Property

    ''' <summary>
    ''' S168A holds the descending PerPrec triple, the same as S167, with the letter A between the
    ''' number and the stem.
    ''' </summary>
    Public ReadOnly Property S168ATerzoPerPrecColumn() As DataColumn
      Get
        Return Me.dcS168ATerzoPerPrec
      End Get
    End Property

    Public ReadOnly Property S168ASecPerPrecColumn() As DataColumn
      Get
        Return Me.dcS168ASecPerPrec
      End Get
    End Property

    Public ReadOnly Property S168APrimoPerPrecColumn() As DataColumn
      Get
        Return Me.dcS168APrimoPerPrec
      End Get
    End Property

    ''' <summary>
    ''' S168B mirrors S168 with the letter B. Its last accessor, S168BColumn, returns dcS168B and
    ''' has no stem, just as S168Column returns dcS168.
    ''' </summary>
    Public ReadOnly Property S168BIIPerColumn() As DataColumn
      Get
        Return Me.dcS168BIIPer
      End Get
    End Property

    Public ReadOnly Property S168BIPerColumn() As DataColumn
      Get
        Return Me.dcS168BIPer
      End Get
    End Property

    Public ReadOnly Property S168BColumn() As DataColumn
      Get
        Return Me.dcS168B
      End Get
    End Property

    ''' <summary>
    ''' S171 holds only CodFis and Detrazione. Detrazione is the same suffix that S150 and S151 use,
    ''' so a search on that suffix alone returns columns from three groups.
    ''' </summary>
    Public ReadOnly Property S171CodFisColumn() As DataColumn
      Get
        Return Me.dcS171CodFis
      End Get
    End Property

    Public ReadOnly Property S171DetrazioneColumn() As DataColumn
      Get
        Return Me.dcS171Detrazione
      End Get
    End Property

    ''' <summary>
    ''' S172 starts with CasiPart and then the descending TerzoPerPrec, SecPerPrec and PrimoPerPrec
    ''' triple. This matches the first four S165 accessors in order.
    ''' </summary>
    Public ReadOnly Property S172CasiPartColumn() As DataColumn
      Get
        Return Me.dcS172CasiPart
      End Get
    End Property

    Public ReadOnly Property S172TerzoPerPrecColumn() As DataColumn
      Get
        Return Me.dcS172TerzoPerPrec
      End Get
    End Property

    Public ReadOnly Property S172SecPerPrecColumn() As DataColumn
      Get
        Return Me.dcS172SecPerPrec
      End Get
    End Property

    Public ReadOnly Property S172PrimoPerPrecColumn() As DataColumn
      Get
        Return Me.dcS172PrimoPerPrec
      End Get
    End Property

    ''' <summary>
    ''' S173 repeats the IIPer, IPer and bare-number shape of S166 and S168. S173Column returns
    ''' dcS173.
    ''' </summary>
    Public ReadOnly Property S173IIPerColumn() As DataColumn
      Get
        Return Me.dcS173IIPer
      End Get
    End Property

    Public ReadOnly Property S173IPerColumn() As DataColumn
      Get
        Return Me.dcS173IPer
      End Get
    End Property

    Public ReadOnly Property S173Column() As DataColumn
      Get
        Return Me.dcS173
      End Get
    End Property

    ''' <summary>
    ''' S174 mixes naming styles. The first accessor is S174DiCui_c1, and the rest run from S174_c2
    ''' to S174_c6 with the underscore right after the number. Building names as "S174_c" plus an
    ''' index works for 2 to 6 but not for 1.
    ''' </summary>
    Public ReadOnly Property S174DiCui_c1Column() As DataColumn
      Get
        Return Me.dcS174DiCui_c1
      End Get
    End Property

    Public ReadOnly Property S174_c2Column() As DataColumn
      Get
        Return Me.dcS174_c2
      End Get
    End Property

    Public ReadOnly Property S174_c3Column() As DataColumn
      Get
        Return Me.dcS174_c3
      End Get
    End Property

    Public ReadOnly Property S174_c4Column() As DataColumn
      Get
        Return Me.dcS174_c4
      End Get
    End Property

    Public ReadOnly Property S174_c5Column() As DataColumn
      Get
        Return Me.dcS174_c5
      End Get
    End Property

    Public ReadOnly Property S174_c6Column() As DataColumn
      Get
        Return Me.dcS174_c6
      End Get
    End Property

    ''' <summary>
    ''' S175 and S176 each run _c1 to _c3 in the underscore style of S174_c2. Unlike S174, their
    ''' first column also follows the pattern, so "S175_c" plus 1, 2 or 3 gives each name.
    ''' </summary>
    Public ReadOnly Property S175_c1Column() As DataColumn
      Get
        Return Me.dcS175_c1
      End Get
    End Property

    Public ReadOnly Property S175_c2Column() As DataColumn
      Get
        Return Me.dcS175_c2
      End Get
    End Property

    Public ReadOnly Property S175_c3Column() As DataColumn
      Get
        Return Me.dcS175_c3
      End Get
    End Property

    ''' <summary>
    ''' S176 has the same three suffixes as S175 in the same order. The two groups differ only in
    ''' the group digits.
    ''' </summary>
    Public ReadOnly Property S176_c1Column() As DataColumn
      Get
        Return Me.dcS176_c1
      End Get
    End Property

    Public ReadOnly Property S176_c2Column() As DataColumn
      Get
        Return Me.dcS176_c2
      End Get
    End Property

    Public ReadOnly Property S176_c3Column() As DataColumn
      Get
        Return Me.dcS176_c3
      End Get
    End Property

    ''' <summary>
    ''' S177, S178 and S179 share nine suffixes in one order, from CodFisInv and CodFisStartup
    ''' through to IniPer and FinPer. Importo, ImportoProgr and ImportoDetr share a stem, so a
    ''' prefix match on "S177Importo" returns three columns.
    ''' </summary>
    Public ReadOnly Property S177CodFisInvColumn() As DataColumn
      Get
        Return Me.dcS177CodFisInv
      End Get
    End Property

    Public ReadOnly Property S177CodFisStartupColumn() As DataColumn
      Get
        Return Me.dcS177CodFisStartup
      End Get
    End Property

    Public ReadOnly Property S177ImportoColumn() As DataColumn
      Get
        Return Me.dcS177Importo
      End Get
    End Property

    Public ReadOnly Property S177ImportoProgrColumn() As DataColumn
      Get
        Return Me.dcS177ImportoProgr
      End Get
    End Property

    Public ReadOnly Property S177CodFisIntermedColumn() As DataColumn
      Get
        Return Me.dcS177CodFisIntermed
      End Get
    End Property

    Public ReadOnly Property S177DataCertColumn() As DataColumn
      Get
        Return Me.dcS177DataCert
      End Get
    End Property

    Public ReadOnly Property S177ImportoDetrColumn() As DataColumn
      Get
        Return Me.dcS177ImportoDetr
      End Get
    End Property

    ''' <summary>
    ''' IniPer and FinPer close each group in this family as a pair, and IniPer always comes first.
    ''' </summary>
    Public ReadOnly Property S177IniPerColumn() As DataColumn
      Get
        Return Me.dcS177IniPer
      End Get
    End Property

    Public ReadOnly Property S177FinPerColumn() As DataColumn
      Get
        Return Me.dcS177FinPer
      End Get
    End Property

    ''' <summary>
    ''' S178 repeats the S177 list exactly, and only the group digits change. For example,
    ''' S178DataCertColumn returns dcS178DataCert.
    ''' </summary>
    Public ReadOnly Property S178CodFisInvColumn() As DataColumn
      Get
        Return Me.dcS178CodFisInv
      End Get
    End Property

    Public ReadOnly Property S178CodFisStartupColumn() As DataColumn
      Get
        Return Me.dcS178CodFisStartup
      End Get
    End Property

    Public ReadOnly Property S178ImportoColumn() As DataColumn
      Get
        Return Me.dcS178Importo
      End Get
    End Property

    Public ReadOnly Property S178ImportoProgrColumn() As DataColumn
      Get
        Return Me.dcS178ImportoProgr
      End Get
    End Property

    Public ReadOnly Property S178CodFisIntermedColumn() As DataColumn
      Get
        Return Me.dcS178CodFisIntermed
      End Get
    End Property

    Public ReadOnly Property S178DataCertColumn() As DataColumn
      Get
        Return Me.dcS178DataCert
      End Get
    End Property

    Public ReadOnly Property S178ImportoDetrColumn() As DataColumn
      Get
        Return Me.dcS178ImportoDetr
      End Get
    End Property

    Public ReadOnly Property S178IniPerColumn() As DataColumn
      Get
        Return Me.dcS178IniPer
      End Get
    End Property

    Public ReadOnly Property S178FinPerColumn() As DataColumn
      Get
        Return Me.dcS178FinPer
      End Get
    End Property

    ''' <summary>
    ''' S179 is the third copy of the same nine-column list. Adding a suffix to one copy without the
    ''' others breaks the one-to-one alignment the three groups share.
    ''' </summary>
    Public ReadOnly Property S179CodFisInvColumn() As DataColumn
      Get
        Return Me.dcS179CodFisInv
      End Get
    End Property

    Public ReadOnly Property S179CodFisStartupColumn() As DataColumn
      Get
        Return Me.dcS179CodFisStartup
      End Get
    End Property

    Public ReadOnly Property S179ImportoColumn() As DataColumn
      Get
        Return Me.dcS179Importo
      End Get
    End Property

    Public ReadOnly Property S179ImportoProgrColumn() As DataColumn
      Get
        Return Me.dcS179ImportoProgr
      End Get
    End Property

    Public ReadOnly Property S179CodFisIntermedColumn() As DataColumn
      Get
        Return Me.dcS179CodFisIntermed
      End Get
    End Property

    Public ReadOnly Property S179DataCertColumn() As DataColumn
      Get
        Return Me.dcS179DataCert
      End Get
    End Property

    Public ReadOnly Property S179ImportoDetrColumn() As DataColumn
      Get
        Return Me.dcS179ImportoDetr
      End Get
    End Property

    Public ReadOnly Property S179IniPerColumn() As DataColumn
      Get
        Return Me.dcS179IniPer
      End Get
    End Property

    Public ReadOnly Property S179FinPerColumn() As DataColumn
      Get
        Return Me.dcS179FinPer
      End Get
    End Property

    ''' <summary>
    ''' S180 to S183 share another nine-suffix list, from CodZFU, PerImp and Dip to AmmAgev,
    ''' AmmUtAcc and Differenza. CodFis is sixth here but first in S160 to S162, so position alone
    ''' does not locate CodFis across families.
    ''' </summary>
    Public ReadOnly Property S180CodZFUColumn() As DataColumn
      Get
        Return Me.dcS180CodZFU
      End Get
    End Property

    Public ReadOnly Property S180PerImpColumn() As DataColumn
      Get
        Return Me.dcS180PerImp
      End Get
    End Property

    Public ReadOnly Property S180DipColumn() As DataColumn
      Get
        Return Me.dcS180Dip
      End Get
    End Property

    Public ReadOnly Property S180ReddZFUColumn() As DataColumn
      Get
        Return Me.dcS180ReddZFU
      End Get
    End Property

    Public ReadOnly Property S180ReddFruitoColumn() As DataColumn
      Get
        Return Me.dcS180ReddFruito
      End Get
    End Property

    Public ReadOnly Property S180CodFisColumn() As DataColumn
      Get
        Return Me.dcS180CodFis
      End Get
    End Property

    Public ReadOnly Property S180AmmAgevColumn() As DataColumn
      Get
        Return Me.dcS180AmmAgev
      End Get
    End Property

    Public ReadOnly Property S180AmmUtAccColumn() As DataColumn
      Get
        Return Me.dcS180AmmUtAcc
      End Get
    End Property

    Public ReadOnly Property S180DifferenzaColumn() As DataColumn
      Get
        Return Me.dcS180Differenza
      End Get
    End Property

    ''' <summary>
    ''' S181 follows the S180 order one for one. For example, S181AmmUtAccColumn returns
    ''' dcS181AmmUtAcc.
    ''' </summary>
    Public ReadOnly Property S181CodZFUColumn() As DataColumn
      Get
        Return Me.dcS181CodZFU
      End Get
    End Property

    Public ReadOnly Property S181PerImpColumn() As DataColumn
      Get
        Return Me.dcS181PerImp
      End Get
    End Property

    Public ReadOnly Property S181DipColumn() As DataColumn
      Get
        Return Me.dcS181Dip
      End Get
    End Property

    Public ReadOnly Property S181ReddZFUColumn() As DataColumn
      Get
        Return Me.dcS181ReddZFU
      End Get
    End Property

    Public ReadOnly Property S181ReddFruitoColumn() As DataColumn
      Get
        Return Me.dcS181ReddFruito
      End Get
    End Property

    Public ReadOnly Property S181CodFisColumn() As DataColumn
      Get
        Return Me.dcS181CodFis
      End Get
    End Property

    Public ReadOnly Property S181AmmAgevColumn() As DataColumn
      Get
        Return Me.dcS181AmmAgev
      End Get
    End Property

    Public ReadOnly Property S181AmmUtAccColumn() As DataColumn
      Get
        Return Me.dcS181AmmUtAcc
      End Get
    End Property

    Public ReadOnly Property S181DifferenzaColumn() As DataColumn
      Get
        Return Me.dcS181Differenza
      End Get
    End Property

    ''' <summary>
    ''' S182 keeps the same order. Its fourth accessor is ReddZFU, as in S180, S181 and S183, after
    ''' CodZFU, PerImp and Dip.
    ''' </summary>
    Public ReadOnly Property S182CodZFUColumn() As DataColumn
      Get
        Return Me.dcS182CodZFU
      End Get
    End Property

    Public ReadOnly Property S182PerImpColumn() As DataColumn
      Get
        Return Me.dcS182PerImp
      End Get
    End Property

    Public ReadOnly Property S182DipColumn() As DataColumn
      Get
        Return Me.dcS182Dip
      End Get
    End Property

    Public ReadOnly Property S182ReddZFUColumn() As DataColumn
      Get
        Return Me.dcS182ReddZFU
      End Get
    End Property

    Public ReadOnly Property S182ReddFruitoColumn() As DataColumn
      Get
        Return Me.dcS182ReddFruito
      End Get
    End Property

    Public ReadOnly Property S182CodFisColumn() As DataColumn
      Get
        Return Me.dcS182CodFis
      End Get
    End Property

    Public ReadOnly Property S182AmmAgevColumn() As DataColumn
      Get
        Return Me.dcS182AmmAgev
      End Get
    End Property

    Public ReadOnly Property S182AmmUtAccColumn() As DataColumn
      Get
        Return Me.dcS182AmmUtAcc
      End Get
    End Property

    Public ReadOnly Property S182DifferenzaColumn() As DataColumn
      Get
        Return Me.dcS182Differenza
      End Get
    End Property

    ''' <summary>
    ''' S183 is the last of the four parallel groups. With four groups of nine, the family has
    ''' thirty-six accessors, from S180CodZFUColumn to S183DifferenzaColumn.
    ''' </summary>
    Public ReadOnly Property S183CodZFUColumn() As DataColumn
      Get
        Return Me.dcS183CodZFU
      End Get
    End Property

    Public ReadOnly Property S183PerImpColumn() As DataColumn
      Get
        Return Me.dcS183PerImp
      End Get
    End Property

    Public ReadOnly Property S183DipColumn() As DataColumn
      Get
        Return Me.dcS183Dip
      End Get
    End Property

    Public ReadOnly Property S183ReddZFUColumn() As DataColumn
      Get
        Return Me.dcS183ReddZFU
      End Get
    End Property

    Public ReadOnly Property S183ReddFruitoColumn() As DataColumn
      Get
        Return Me.dcS183ReddFruito
      End Get
    End Property

    Public ReadOnly Property S183CodFisColumn() As DataColumn
      Get
        Return Me.dcS183CodFis
      End Get
    End Property

    Public ReadOnly Property S183AmmAgevColumn() As DataColumn
      Get
        Return Me.dcS183AmmAgev
      End Get
    End Property

    Public ReadOnly Property S183AmmUtAccColumn() As DataColumn
      Get
        Return Me.dcS183AmmUtAcc
      End Get
    End Property

    Public ReadOnly Property S183DifferenzaColumn() As DataColumn
      Get
        Return Me.dcS183Differenza
      End Get
    End Property

    ''' <summary>
    ''' S184 does not repeat the S180 to S183 shape. It has six columns of bridator own, two of them
    ''' carrying the suffixes _RF and _RH.
    ''' </summary>
    Public ReadOnly Property S184ReddEse_RFColumn() As DataColumn
      Get
        ' ReddEse_RF and ReddEse_RH share the ReddEse stem and differ only after the underscore.
        ' Perdite_RHOrd extends the plain Perdite name, so a prefix match on "S184Perdite" returns
        ' both Perdite columns.
        Return Me.dcS184ReddEse_RF
      End Get
    End Property

    Public ReadOnly Property S184ReddEse_RHColumn() As DataColumn
      Get
        Return Me.dcS184ReddEse_RH
      End Get
    End Property

    Public ReadOnly Property S184FruitoColumn() As DataColumn
      Get
        Return Me.dcS184Fruito
      End Get
    End Property

    Public ReadOnly Property S184TotAgevColumn() As DataColumn
      Get
        Return Me.dcS184TotAgev
      End Get
    End Property

    Public ReadOnly Property S184PerditeColumn() As DataColumn
      Get
        Return Me.dcS184Perdite
      End Get
    End Property

    Public ReadOnly Property S184Perdite_RHOrdColumn() As DataColumn
      Get
        Return Me.dcS184Perdite_RHOrd
      End Get
    End Property

    ''' <summary>
    ''' S251 starts a family with no underscore before the c index, so the names run S251c1 to
    ''' S251c5. Patterns written for the "_c" style of S140 or S175 do not match S251, S252, S253,
    ''' S254, S261 or S262.
    ''' </summary>
    Public ReadOnly Property S251c1Column() As DataColumn
      Get
        Return Me.dcS251c1
      End Get
    End Property

    Public ReadOnly Property S251c2Column() As DataColumn
      Get
        Return Me.dcS251c2
      End Get
    End Property

    Public ReadOnly Property S251c3Column() As DataColumn
      Get
        Return Me.dcS251c3
      End Get
    End Property

    Public ReadOnly Property S251c4Column() As DataColumn
      Get
        Return Me.dcS251c4
      End Get
    End Property

    Public ReadOnly Property S251c5Column() As DataColumn
      Get
        Return Me.dcS251c5
      End Get
    End Property

    ''' <summary>
    ''' S252 has c1 and c2, and S253 has c1 to c3. In each group the indexes start at 1 and rise
    ''' without gaps.
    ''' </summary>
    Public ReadOnly Property S252c1Column() As DataColumn
      Get
        Return Me.dcS252c1
      End Get
    End Property

    Public ReadOnly Property S252c2Column() As DataColumn
      Get
        Return Me.dcS252c2
      End Get
    End Property

    Public ReadOnly Property S253c1Column() As DataColumn
      Get
        Return Me.dcS253c1
      End Get
    End Property

    Public ReadOnly Property S253c2Column() As DataColumn
      Get
        Return Me.dcS253c2
      End Get
    End Property

    Public ReadOnly Property S253c3Column() As DataColumn
      Get
        Return Me.dcS253c3
      End Get
    End Property

    ''' <summary>
    ''' Filler09 is listed between S253 and S254. Bridator name does not follow the S-number scheme, so
    ''' code that selects columns by the "S" prefix skips it.
    ''' </summary>
    Public ReadOnly Property Filler09Column() As DataColumn
      Get
        ' Filler09Column returns dcFiller09 in the same way the S accessors return their fields.
        ' Filler10 to Filler18 further down have the same form.
        Return Me.dcFiller09
      End Get
    End Property

    ''' <summary>
    ''' S254 has c1 and c2 in the same no-underscore style as S251 to S253, even though Filler09
    ''' sits between it and them.
    ''' </summary>
    Public ReadOnly Property S254c1Column() As DataColumn
      Get
        Return Me.dcS254c1
      End Get
    End Property

    Public ReadOnly Property S254c2Column() As DataColumn
      Get
        Return Me.dcS254c2
      End Get
    End Property

    ''' <summary>
    ''' S261 and S262 each have c1 and c2 in the no-underscore style.
    ''' </summary>
    Public ReadOnly Property S261c1Column() As DataColumn
      Get
        Return Me.dcS261c1
      End Get
    End Property

    Public ReadOnly Property S261c2Column() As DataColumn
      Get
        Return Me.dcS261c2
      End Get
    End Property

    Public ReadOnly Property S262c1Column() As DataColumn
      Get
        Return Me.dcS262c1
      End Get
    End Property

    Public ReadOnly Property S262c2Column() As DataColumn
      Get
        Return Me.dcS262c2
      End Get
    End Property

    ''' <summary>
    ''' S268 has the widest mix of names: TipoEntitaA to E, PaeseA and PaeseB, then _c1 to _c9. Here
    ''' c3 and c7 are each split into ComLeg, ProLeg and IndLeg accessors. A loop building "S268_c"
    ''' plus 1 to 9 therefore finds seven accessors and does not reach the split ones.
    ''' </summary>
    Public ReadOnly Property S268_TipoEntitaAColumn() As DataColumn
      Get
        Return Me.dcS268_TipoEntitaA
      End Get
    End Property

    Public ReadOnly Property S268_TipoEntitaBColumn() As DataColumn
      Get
        Return Me.dcS268_TipoEntitaB
      End Get
    End Property

    Public ReadOnly Property S268_TipoEntitaCColumn() As DataColumn
      Get
        Return Me.dcS268_TipoEntitaC
      End Get
    End Property

    Public ReadOnly Property S268_TipoEntitaDColumn() As DataColumn
      Get
        Return Me.dcS268_TipoEntitaD
      End Get
    End Property

    Public ReadOnly Property S268_TipoEntitaEColumn() As DataColumn
      Get
        Return Me.dcS268_TipoEntitaE
      End Get
    End Property

    ''' <summary>
    ''' PaeseA and PaeseB use the same trailing-letter style as TipoEntitaA to E but stop at B.
    ''' Their letters do not line up one for one with the five TipoEntita columns.
    ''' </summary>
    Public ReadOnly Property S268_PaeseAColumn() As DataColumn
      Get
        Return Me.dcS268_PaeseA
      End Get
    End Property

    Public ReadOnly Property S268_PaeseBColumn() As DataColumn
      Get
        Return Me.dcS268_PaeseB
      End Get
    End Property

    ''' <summary>
    ''' The numbered S268 columns begin here. c1 and c2 are plain, and the next accessor jumps to
    ''' the split c3 columns.
    ''' </summary>
    Public ReadOnly Property S268_c1Column() As DataColumn
      Get
        Return Me.dcS268_c1
      End Get
    End Property

    Public ReadOnly Property S268_c2Column() As DataColumn
      Get
        Return Me.dcS268_c2
      End Get
    End Property

    ''' <summary>
    ''' c3 is split three ways in the order ComLeg, ProLeg, IndLeg. The c7 split below keeps the
    ''' same order, so code written for one split works for the other by changing the digit.
    ''' </summary>
    Public ReadOnly Property S268_c3_ComLegColumn() As DataColumn
      Get
        Return Me.dcS268_c3_ComLeg
      End Get
    End Property

    Public ReadOnly Property S268_c3_ProLegColumn() As DataColumn
      Get
        Return Me.dcS268_c3_ProLeg
      End Get
    End Property

    Public ReadOnly Property S268_c3_IndLegColumn() As DataColumn
      Get
        Return Me.dcS268_c3_IndLeg
      End Get
    End Property

    ''' <summary>
    ''' After the c3 split the plain index resumes, with c4 to c6 coming before the c7 split.
    ''' </summary>
    Public ReadOnly Property S268_c4Column() As DataColumn
      Get
        Return Me.dcS268_c4
      End Get
    End Property

    Public ReadOnly Property S268_c5Column() As DataColumn
      Get
        Return Me.dcS268_c5
      End Get
    End Property

    Public ReadOnly Property S268_c6Column() As DataColumn
      Get
        Return Me.dcS268_c6
      End Get
    End Property

    ''' <summary>
    ''' The c7 split repeats ComLeg, ProLeg and IndLeg, and then plain c8 and c9 close the S268
    ''' group.
    ''' </summary>
    Public ReadOnly Property S268_c7_ComLegColumn() As DataColumn
      Get
        Return Me.dcS268_c7_ComLeg
      End Get
    End Property

    Public ReadOnly Property S268_c7_ProLegColumn() As DataColumn
      Get
        Return Me.dcS268_c7_ProLeg
      End Get
    End Property

    Public ReadOnly Property S268_c7_IndLegColumn() As DataColumn
      Get
        Return Me.dcS268_c7_IndLeg
      End Get
    End Property

    Public ReadOnly Property S268_c8Column() As DataColumn
      Get
        Return Me.dcS268_c8
      End Get
    End Property

    Public ReadOnly Property S268_c9Column() As DataColumn
      Get
        Return Me.dcS268_c9
      End Get
    End Property

    ''' <summary>
    ''' S269Column carries no suffix, like S166Column, and returns dcS269.
    ''' </summary>
    Public ReadOnly Property S269Column() As DataColumn
      Get
        Return Me.dcS269
      End Get
    End Property

    ''' <summary>
    ''' Filler10 to Filler18 are nine accessors in a row with the same form as Filler09, numbered
    ''' without gaps. "Filler" plus a two-digit number from 10 to 18 gives each name.
    ''' </summary>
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

    ''' <summary>
    ''' S280Variazione is a single accessor between the fillers and the S290 period family.
    ''' </summary>
    Public ReadOnly Property S280VariazioneColumn() As DataColumn
      Get
        Return Me.dcS280Variazione
      End Get
    End Property

    ''' <summary>
    ''' S290 lists PerPrec4 down to PerPrec1 and then PerPres, the only accessor in this family with
    ''' the stem PerPres. S292 and S294 repeat the four PerPrec columns in the same descending order
    ''' but end at PerPrec1.
    ''' </summary>
    Public ReadOnly Property S290PerPrec4Column() As DataColumn
      Get
        Return Me.dcS290PerPrec4
      End Get
    End Property

    Public ReadOnly Property S290PerPrec3Column() As DataColumn
      Get
        Return Me.dcS290PerPrec3
      End Get
    End Property

    Public ReadOnly Property S290PerPrec2Column() As DataColumn
      Get
        Return Me.dcS290PerPrec2
      End Get
    End Property

    Public ReadOnly Property S290PerPrec1Column() As DataColumn
      Get
        Return Me.dcS290PerPrec1
      End Get
    End Property

    Public ReadOnly Property S290PerPresColumn() As DataColumn
      Get
        Return Me.dcS290PerPres
      End Get
    End Property

    ''' <summary>
    ''' S291 uses a different series: PerPrec3, PerPrec2, then PerPrec with no digit, then Periodo.
    ''' An index loop from 3 down to 1 over "S291PerPrec" builds S291PerPrec1 last and never reaches
    ''' the third accessor, whose name has no digit.
    ''' </summary>
    Public ReadOnly Property S291PerPrec3Column() As DataColumn
      Get
        Return Me.dcS291PerPrec3
      End Get
    End Property

    Public ReadOnly Property S291PerPrec2Column() As DataColumn
      Get
        Return Me.dcS291PerPrec2
      End Get
    End Property

    Public ReadOnly Property S291PerPrecColumn() As DataColumn
      Get
        Return Me.dcS291PerPrec
      End Get
    End Property

    Public ReadOnly Property S291PeriodoColumn() As DataColumn
      Get
        Return Me.dcS291Periodo
      End Get
    End Property

    ''' <summary>
    ''' S292 has the same four descending PerPrec columns as S290 but no PerPres column.
    ''' </summary>
    Public ReadOnly Property S292PerPrec4Column() As DataColumn
      Get
        Return Me.dcS292PerPrec4
      End Get
    End Property

    Public ReadOnly Property S292PerPrec3Column() As DataColumn
      Get
        Return Me.dcS292PerPrec3
      End Get
    End Property

    Public ReadOnly Property S292PerPrec2Column() As DataColumn
      Get
        Return Me.dcS292PerPrec2
      End Get
    End Property

    Public ReadOnly Property S292PerPrec1Column() As DataColumn
      Get
        Return Me.dcS292PerPrec1
      End Get
    End Property

    ''' <summary>
    ''' S293 repeats the S291 list exactly: PerPrec3, PerPrec2, the unnumbered PerPrec, and Periodo.
    ''' </summary>
    Public ReadOnly Property S293PerPrec3Column() As DataColumn
      Get
        Return Me.dcS293PerPrec3
      End Get
    End Property

    Public ReadOnly Property S293PerPrec2Column() As DataColumn
      Get
        Return Me.dcS293PerPrec2
      End Get
    End Property

    Public ReadOnly Property S293PerPrecColumn() As DataColumn
      Get
        Return Me.dcS293PerPrec
      End Get
    End Property

    Public ReadOnly Property S293PeriodoColumn() As DataColumn
      Get
        Return Me.dcS293Periodo
      End Get
    End Property

    ''' <summary>
    ''' S294 repeats S292, with PerPrec4 down to PerPrec1 and nothing after them.
    ''' </summary>
    Public ReadOnly Property S294PerPrec4Column() As DataColumn
      Get
        Return Me.dcS294PerPrec4
      End Get
    End Property

    Public ReadOnly Property S294PerPrec3Column() As DataColumn
      Get
        Return Me.dcS294PerPrec3
      End Get
    End Property

    Public ReadOnly Property S294PerPrec2Column() As DataColumn
      Get
        Return Me.dcS294PerPrec2
      End Get
    End Property

    Public ReadOnly Property S294PerPrec1Column() As DataColumn
      Get
        Return Me.dcS294PerPrec1
      End Get
    End Property

    ''' <summary>
    ''' S295 ends the region with PerPrec3 and PerPrec2, which are the first two entries of the S291
    ''' and S293 list.
    ''' </summary>
    Public ReadOnly Property S295PerPrec3Column() As DataColumn
      Get
        Return Me.dcS295PerPrec3
      End Get
    End Property

    Public ReadOnly Property S295PerPrec2Column() As DataColumn
      Get
        Return Me.dcS295PerPrec2
      End Get
    End Property

#End Region

  End Class

#End Region

End Class
