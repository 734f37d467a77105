' Defines the typed table and typed row for table 760_110 inside the ds760_110 dataset, on top of
' the framework's DataSetBase, DataTableBase and DataRowBase classes. The table exposes each
' column as a read-only property that hands back a stored DataColumn field. The row class uses
' those properties both to index its own values and to pass column names to the base helpers
' GetFieldString, GetFieldShort and SetField. NewRow is routed through NewRowFromBuilder, so rows
' the table creates are _760_110Row objects holding a typed reference to their owning table. Rows
' are reached by position through Item, by enumeration, or by the three-part key ChiavePadre,
' ChiaveCustom, Sys_NumArc through FindByKey, and Clone runs InitVars on the copy before returning
' it.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_110
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    'TABELLA 110
    Partial Public Class _760_110DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each ...Column property returns the table's own column field. The row class below
        ''' reaches bridator fields only through these properties, never by column name.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' Returns the stored column object instead of looking it up by name on each call,
                ' so repeated calls give the same DataColumn instance and the row indexer
                ' Me(column) locates the field by reference. If the field holds Nothing for this
                ' table instance, the property returns Nothing, and any row access that passes it
                ' to Me(column) fails.
                Return Me.dcFLAG
            End Get
        End Property


        ''' <summary>
        ''' The row class exposes DatVar as a String property read through GetFieldString and
        ''' written through SetField, so callers handle it as text.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        ''' <summary>
        ''' Like DatVar, OraVar is a String property on the row, read and written through the same
        ''' base helpers with this column's name.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' FlagEdit is another String row property. Its value passes through GetFieldString and
        ''' SetField in the same way as FLAG.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' ChiavePadre is the first of the three values FindByKey passes to Rows.Find, ahead of
        ''' ChiaveCustom and Sys_NumArc. Find matches them by position against the table's
        ''' PrimaryKey columns.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' ChiaveCustom is the second value in the array that FindByKey builds for Rows.Find.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' Forza is exposed on the row as a String property that uses the same GetFieldString and
        ''' SetField pattern as the other text columns.
        ''' </summary>
        Public ReadOnly Property ForzaColumn() As DataColumn
            Get
                Return Me.dcForza
            End Get
        End Property

        '@@@ Inizio Parte ripetuta da automatizzare (gestione eliminazione della tabella temporanea con tutti i campi modificabili prima di salvare su DB, usati solo applicazione)
        Public ReadOnly Property Calc_DColumn() As DataColumn
            Get
                ' The Calc_D row property reads this column as an Int16 through GetFieldShort. Its
                ' setter passes only 0 or 1 on to SetField.
                Return Me.dcCalc_D
            End Get
        End Property

        ''' <summary>
        ''' Six numbered pairs, D1 to D6, follow here, each an Agr column followed by a Nor column,
        ''' twelve properties in all. TotDNorColumn closes the group.
        ''' </summary>
        Public ReadOnly Property D1_AgrColumn() As DataColumn
            Get
                Return Me.dcD1_Agr
            End Get
        End Property

        Public ReadOnly Property D1_NorColumn() As DataColumn
            Get
                Return Me.dcD1_Nor
            End Get
        End Property

        Public ReadOnly Property D2_AgrColumn() As DataColumn
            Get
                Return Me.dcD2_Agr
            End Get
        End Property

        Public ReadOnly Property D2_NorColumn() As DataColumn
            Get
                Return Me.dcD2_Nor
            End Get
        End Property
        Public ReadOnly Property D3_AgrColumn() As DataColumn
            Get
                Return Me.dcD3_Agr
            End Get
        End Property

        ''' <summary>
        ''' D3_Nor keeps the pattern: for each number the Agr property comes first and the Nor
        ''' property directly after it.
        ''' </summary>
        Public ReadOnly Property D3_NorColumn() As DataColumn
            Get
                Return Me.dcD3_Nor
            End Get
        End Property
        Public ReadOnly Property D4_AgrColumn() As DataColumn
            Get
                Return Me.dcD4_Agr
            End Get
        End Property
        Public ReadOnly Property D4_NorColumn() As DataColumn
            Get
                Return Me.dcD4_Nor
            End Get
        End Property
        Public ReadOnly Property D5_AgrColumn() As DataColumn
            Get
                Return Me.dcD5_Agr
            End Get
        End Property
        Public ReadOnly Property D5_NorColumn() As DataColumn
            Get
                Return Me.dcD5_Nor
            End Get
        End Property
        Public ReadOnly Property D6_AgrColumn() As DataColumn
            Get
                Return Me.dcD6_Agr
            End Get
        End Property
        Public ReadOnly Property D6_NorColumn() As DataColumn
            Get
                Return Me.dcD6_Nor
            End Get
        End Property

        ''' <summary>
        ''' TotDNor is the only total in this group, and its name carries the Nor suffix of the
        ''' paired columns.
        ''' </summary>
        Public ReadOnly Property TotDNorColumn() As DataColumn
            Get
                Return Me.dcTotDNor
            End Get
        End Property
        '@@@ Fine Parte ripetuta gestione eliminazione

        Public ReadOnly Property NumCapi1Column() As DataColumn
            Get
                ' The NumCapi columns run from 1 to 46, each directly followed by its NumCapiN
                ' twin, 92 properties in all. They are listed in a fixed interleaving, not in
                ' numeric order. 1 stands alone, then each k from 2 to 23 is followed by k + 23,
                ' and 24 comes last. Search by name rather than by position when adding or
                ' checking one.
                Return Me.dcNumCapi1
            End Get
        End Property

        Public ReadOnly Property NumCapiN1Column() As DataColumn
            Get
                Return Me.dcNumCapiN1
            End Get
        End Property

        Public ReadOnly Property NumCapi2Column() As DataColumn
            Get
                Return Me.dcNumCapi2
            End Get
        End Property

        Public ReadOnly Property NumCapiN2Column() As DataColumn
            Get
                Return Me.dcNumCapiN2
            End Get
        End Property

        ''' <summary>
        ''' Worked example of the interleaving: for k = 2 the partner is 2 + 23 = 25, so NumCapi25
        ''' and NumCapiN25 come right after NumCapiN2.
        ''' </summary>
        Public ReadOnly Property NumCapi25Column() As DataColumn
            Get
                Return Me.dcNumCapi25
            End Get
        End Property

        Public ReadOnly Property NumCapiN25Column() As DataColumn
            Get
                Return Me.dcNumCapiN25
            End Get
        End Property

        Public ReadOnly Property NumCapi3Column() As DataColumn
            Get
                Return Me.dcNumCapi3
            End Get
        End Property

        Public ReadOnly Property NumCapiN3Column() As DataColumn
            Get
                Return Me.dcNumCapiN3
            End Get
        End Property

        Public ReadOnly Property NumCapi26Column() As DataColumn
            Get
                Return Me.dcNumCapi26
            End Get
        End Property

        Public ReadOnly Property NumCapiN26Column() As DataColumn
            Get
                Return Me.dcNumCapiN26
            End Get
        End Property

        Public ReadOnly Property NumCapi4Column() As DataColumn
            Get
                Return Me.dcNumCapi4
            End Get
        End Property

        Public ReadOnly Property NumCapiN4Column() As DataColumn
            Get
                Return Me.dcNumCapiN4
            End Get
        End Property

        Public ReadOnly Property NumCapi27Column() As DataColumn
            Get
                Return Me.dcNumCapi27
            End Get
        End Property

        Public ReadOnly Property NumCapiN27Column() As DataColumn
            Get
                Return Me.dcNumCapiN27
            End Get
        End Property

        Public ReadOnly Property NumCapi5Column() As DataColumn
            Get
                Return Me.dcNumCapi5
            End Get
        End Property

        Public ReadOnly Property NumCapiN5Column() As DataColumn
            Get
                Return Me.dcNumCapiN5
            End Get
        End Property

        Public ReadOnly Property NumCapi28Column() As DataColumn
            Get
                Return Me.dcNumCapi28
            End Get
        End Property

        Public ReadOnly Property NumCapiN28Column() As DataColumn
            Get
                Return Me.dcNumCapiN28
            End Get
        End Property

        Public ReadOnly Property NumCapi6Column() As DataColumn
            Get
                Return Me.dcNumCapi6
            End Get
        End Property

        Public ReadOnly Property NumCapiN6Column() As DataColumn
            Get
                Return Me.dcNumCapiN6
            End Get
        End Property

        Public ReadOnly Property NumCapi29Column() As DataColumn
            Get
                Return Me.dcNumCapi29
            End Get
        End Property

        Public ReadOnly Property NumCapiN29Column() As DataColumn
            Get
                Return Me.dcNumCapiN29
            End Get
        End Property

        Public ReadOnly Property NumCapi7Column() As DataColumn
            Get
                Return Me.dcNumCapi7
            End Get
        End Property

        Public ReadOnly Property NumCapiN7Column() As DataColumn
            Get
                Return Me.dcNumCapiN7
            End Get
        End Property

        Public ReadOnly Property NumCapi30Column() As DataColumn
            Get
                Return Me.dcNumCapi30
            End Get
        End Property

        Public ReadOnly Property NumCapiN30Column() As DataColumn
            Get
                Return Me.dcNumCapiN30
            End Get
        End Property

        Public ReadOnly Property NumCapi8Column() As DataColumn
            Get
                Return Me.dcNumCapi8
            End Get
        End Property

        Public ReadOnly Property NumCapiN8Column() As DataColumn
            Get
                Return Me.dcNumCapiN8
            End Get
        End Property

        Public ReadOnly Property NumCapi31Column() As DataColumn
            Get
                Return Me.dcNumCapi31
            End Get
        End Property

        Public ReadOnly Property NumCapiN31Column() As DataColumn
            Get
                Return Me.dcNumCapiN31
            End Get
        End Property

        Public ReadOnly Property NumCapi9Column() As DataColumn
            Get
                Return Me.dcNumCapi9
            End Get
        End Property

        Public ReadOnly Property NumCapiN9Column() As DataColumn
            Get
                Return Me.dcNumCapiN9
            End Get
        End Property

        Public ReadOnly Property NumCapi32Column() As DataColumn
            Get
                Return Me.dcNumCapi32
            End Get
        End Property

        Public ReadOnly Property NumCapiN32Column() As DataColumn
            Get
                Return Me.dcNumCapiN32
            End Get
        End Property

        Public ReadOnly Property NumCapi10Column() As DataColumn
            Get
                Return Me.dcNumCapi10
            End Get
        End Property

        Public ReadOnly Property NumCapiN10Column() As DataColumn
            Get
                Return Me.dcNumCapiN10
            End Get
        End Property

        ''' <summary>
        ''' For k = 10 the partner is 10 + 23 = 33, so NumCapi33 follows the NumCapi10 pair here.
        ''' </summary>
        Public ReadOnly Property NumCapi33Column() As DataColumn
            Get
                Return Me.dcNumCapi33
            End Get
        End Property

        Public ReadOnly Property NumCapiN33Column() As DataColumn
            Get
                Return Me.dcNumCapiN33
            End Get
        End Property

        Public ReadOnly Property NumCapi11Column() As DataColumn
            Get
                Return Me.dcNumCapi11
            End Get
        End Property

        Public ReadOnly Property NumCapiN11Column() As DataColumn
            Get
                Return Me.dcNumCapiN11
            End Get
        End Property

        Public ReadOnly Property NumCapi34Column() As DataColumn
            Get
                Return Me.dcNumCapi34
            End Get
        End Property

        Public ReadOnly Property NumCapiN34Column() As DataColumn
            Get
                Return Me.dcNumCapiN34
            End Get
        End Property

        Public ReadOnly Property NumCapi12Column() As DataColumn
            Get
                Return Me.dcNumCapi12
            End Get
        End Property

        Public ReadOnly Property NumCapiN12Column() As DataColumn
            Get
                Return Me.dcNumCapiN12
            End Get
        End Property

        Public ReadOnly Property NumCapi35Column() As DataColumn
            Get
                Return Me.dcNumCapi35
            End Get
        End Property

        Public ReadOnly Property NumCapiN35Column() As DataColumn
            Get
                Return Me.dcNumCapiN35
            End Get
        End Property

        Public ReadOnly Property NumCapi13Column() As DataColumn
            Get
                Return Me.dcNumCapi13
            End Get
        End Property

        Public ReadOnly Property NumCapiN13Column() As DataColumn
            Get
                Return Me.dcNumCapiN13
            End Get
        End Property

        Public ReadOnly Property NumCapi36Column() As DataColumn
            Get
                Return Me.dcNumCapi36
            End Get
        End Property

        Public ReadOnly Property NumCapiN36Column() As DataColumn
            Get
                Return Me.dcNumCapiN36
            End Get
        End Property

        Public ReadOnly Property NumCapi14Column() As DataColumn
            Get
                Return Me.dcNumCapi14
            End Get
        End Property

        Public ReadOnly Property NumCapiN14Column() As DataColumn
            Get
                Return Me.dcNumCapiN14
            End Get
        End Property

        Public ReadOnly Property NumCapi37Column() As DataColumn
            Get
                Return Me.dcNumCapi37
            End Get
        End Property

        Public ReadOnly Property NumCapiN37Column() As DataColumn
            Get
                Return Me.dcNumCapiN37
            End Get
        End Property

        Public ReadOnly Property NumCapi15Column() As DataColumn
            Get
                Return Me.dcNumCapi15
            End Get
        End Property

        Public ReadOnly Property NumCapiN15Column() As DataColumn
            Get
                Return Me.dcNumCapiN15
            End Get
        End Property

        Public ReadOnly Property NumCapi38Column() As DataColumn
            Get
                Return Me.dcNumCapi38
            End Get
        End Property

        Public ReadOnly Property NumCapiN38Column() As DataColumn
            Get
                Return Me.dcNumCapiN38
            End Get
        End Property

        Public ReadOnly Property NumCapi16Column() As DataColumn
            Get
                Return Me.dcNumCapi16
            End Get
        End Property

        Public ReadOnly Property NumCapiN16Column() As DataColumn
            Get
                Return Me.dcNumCapiN16
            End Get
        End Property

        Public ReadOnly Property NumCapi39Column() As DataColumn
            Get
                Return Me.dcNumCapi39
            End Get
        End Property

        Public ReadOnly Property NumCapiN39Column() As DataColumn
            Get
                Return Me.dcNumCapiN39
            End Get
        End Property

        Public ReadOnly Property NumCapi17Column() As DataColumn
            Get
                Return Me.dcNumCapi17
            End Get
        End Property

        Public ReadOnly Property NumCapiN17Column() As DataColumn
            Get
                Return Me.dcNumCapiN17
            End Get
        End Property

        Public ReadOnly Property NumCapi40Column() As DataColumn
            Get
                Return Me.dcNumCapi40
            End Get
        End Property

        Public ReadOnly Property NumCapiN40Column() As DataColumn
            Get
                Return Me.dcNumCapiN40
            End Get
        End Property

        Public ReadOnly Property NumCapi18Column() As DataColumn
            Get
                Return Me.dcNumCapi18
            End Get
        End Property

        Public ReadOnly Property NumCapiN18Column() As DataColumn
            Get
                Return Me.dcNumCapiN18
            End Get
        End Property

        Public ReadOnly Property NumCapi41Column() As DataColumn
            Get
                Return Me.dcNumCapi41
            End Get
        End Property

        Public ReadOnly Property NumCapiN41Column() As DataColumn
            Get
                Return Me.dcNumCapiN41
            End Get
        End Property

        Public ReadOnly Property NumCapi19Column() As DataColumn
            Get
                Return Me.dcNumCapi19
            End Get
        End Property

        Public ReadOnly Property NumCapiN19Column() As DataColumn
            Get
                Return Me.dcNumCapiN19
            End Get
        End Property

        Public ReadOnly Property NumCapi42Column() As DataColumn
            Get
                Return Me.dcNumCapi42
            End Get
        End Property

        Public ReadOnly Property NumCapiN42Column() As DataColumn
            Get
                Return Me.dcNumCapiN42
            End Get
        End Property

        Public ReadOnly Property NumCapi20Column() As DataColumn
            Get
                Return Me.dcNumCapi20
            End Get
        End Property

        Public ReadOnly Property NumCapiN20Column() As DataColumn
            Get
                Return Me.dcNumCapiN20
            End Get
        End Property

        Public ReadOnly Property NumCapi43Column() As DataColumn
            Get
                Return Me.dcNumCapi43
            End Get
        End Property

        Public ReadOnly Property NumCapiN43Column() As DataColumn
            Get
                Return Me.dcNumCapiN43
            End Get
        End Property

        Public ReadOnly Property NumCapi21Column() As DataColumn
            Get
                Return Me.dcNumCapi21
            End Get
        End Property

        Public ReadOnly Property NumCapiN21Column() As DataColumn
            Get
                Return Me.dcNumCapiN21
            End Get
        End Property

        Public ReadOnly Property NumCapi44Column() As DataColumn
            Get
                Return Me.dcNumCapi44
            End Get
        End Property

        Public ReadOnly Property NumCapiN44Column() As DataColumn
            Get
                Return Me.dcNumCapiN44
            End Get
        End Property

        Public ReadOnly Property NumCapi22Column() As DataColumn
            Get
                Return Me.dcNumCapi22
            End Get
        End Property

        Public ReadOnly Property NumCapiN22Column() As DataColumn
            Get
                Return Me.dcNumCapiN22
            End Get
        End Property

        Public ReadOnly Property NumCapi45Column() As DataColumn
            Get
                Return Me.dcNumCapi45
            End Get
        End Property

        Public ReadOnly Property NumCapiN45Column() As DataColumn
            Get
                Return Me.dcNumCapiN45
            End Get
        End Property

        Public ReadOnly Property NumCapi23Column() As DataColumn
            Get
                Return Me.dcNumCapi23
            End Get
        End Property

        Public ReadOnly Property NumCapiN23Column() As DataColumn
            Get
                Return Me.dcNumCapiN23
            End Get
        End Property

        Public ReadOnly Property NumCapi46Column() As DataColumn
            Get
                Return Me.dcNumCapi46
            End Get
        End Property

        Public ReadOnly Property NumCapiN46Column() As DataColumn
            Get
                Return Me.dcNumCapiN46
            End Get
        End Property

        ''' <summary>
        ''' For k = 24 the partner would be 47, past the last number 46. NumCapi24 and NumCapiN24
        ''' therefore close the sequence without a partner, just as NumCapi1 opened it.
        ''' </summary>
        Public ReadOnly Property NumCapi24Column() As DataColumn
            Get
                Return Me.dcNumCapi24
            End Get
        End Property

        Public ReadOnly Property NumCapiN24Column() As DataColumn
            Get
                Return Me.dcNumCapiN24
            End Get
        End Property

        Public ReadOnly Property TotParzColumn() As DataColumn
            Get
                Return Me.dcTotParz
            End Get
        End Property

        Public ReadOnly Property TotBColumn() As DataColumn
            Get
                Return Me.dcTotB
            End Get
        End Property

        Public ReadOnly Property CodifNewColumn() As DataColumn
            Get
                Return Me.dcCodifNew
            End Get
        End Property

        Public ReadOnly Property DesAtNewColumn() As DataColumn
            Get
                Return Me.dcDesAtNew
            End Get
        End Property

        ''' <summary>
        ''' This second run of D columns uses plain numbered names without the Agr and Nor suffixes
        ''' and is separate from D1_Agr through D6_Nor. In it D6 is split into D6TotPro and
        ''' D6TerPro, and D10 has six detail columns declared before D10 itself.
        ''' </summary>
        Public ReadOnly Property D2Column() As DataColumn
            Get
                Return Me.dcD2
            End Get
        End Property

        Public ReadOnly Property D3Column() As DataColumn
            Get
                Return Me.dcD3
            End Get
        End Property

        Public ReadOnly Property D4Column() As DataColumn
            Get
                Return Me.dcD4
            End Get
        End Property

        Public ReadOnly Property D5Column() As DataColumn
            Get
                Return Me.dcD5
            End Get
        End Property

        ''' <summary>
        ''' D6TotPro and D6TerPro are two distinct columns. In this run no column is named plain D6.
        ''' </summary>
        Public ReadOnly Property D6TotProColumn() As DataColumn
            Get
                Return Me.dcD6TotPro
            End Get
        End Property

        Public ReadOnly Property D6TerProColumn() As DataColumn
            Get
                Return Me.dcD6TerPro
            End Get
        End Property

        Public ReadOnly Property D7Column() As DataColumn
            Get
                Return Me.dcD7
            End Get
        End Property

        Public ReadOnly Property D8Column() As DataColumn
            Get
                Return Me.dcD8
            End Get
        End Property

        Public ReadOnly Property D9Column() As DataColumn
            Get
                Return Me.dcD9
            End Get
        End Property

        ''' <summary>
        ''' D10Agri, D10Prod, D10Forn, D10CommPiante, D10EnergiaRinnov and D10EnoOleo are six
        ''' separate columns, and D10Column, declared after them, is a seventh.
        ''' </summary>
        Public ReadOnly Property D10AgriColumn() As DataColumn
            Get
                Return Me.dcD10Agri
            End Get
        End Property

        Public ReadOnly Property D10ProdColumn() As DataColumn
            Get
                Return Me.dcD10Prod
            End Get
        End Property

        Public ReadOnly Property D10FornColumn() As DataColumn
            Get
                Return Me.dcD10Forn
            End Get
        End Property

        Public ReadOnly Property D10CommPianteColumn() As DataColumn
            Get
                Return Me.dcD10CommPiante
            End Get
        End Property

        Public ReadOnly Property D10EnergiaRinnovColumn() As DataColumn
            Get
                Return Me.dcD10EnergiaRinnov
            End Get
        End Property

        Public ReadOnly Property D10EnoOleoColumn() As DataColumn
            Get
                Return Me.dcD10EnoOleo
            End Get
        End Property

        Public ReadOnly Property D10Column() As DataColumn
            Get
                Return Me.dcD10
            End Get
        End Property

        Public ReadOnly Property D11Column() As DataColumn
            Get
                Return Me.dcD11
            End Get
        End Property

        Public ReadOnly Property D12Column() As DataColumn
            Get
                Return Me.dcD12
            End Get
        End Property

        ''' <summary>
        ''' D14 follows D12 directly in this list. The loss columns PerdAnno, PerdPiena and
        ''' PerdDiCui sit between D14 and D15.
        ''' </summary>
        Public ReadOnly Property D14Column() As DataColumn
            Get
                Return Me.dcD14
            End Get
        End Property

        Public ReadOnly Property PerdAnnoColumn() As DataColumn
            Get
                Return Me.dcPerdAnno
            End Get
        End Property

        Public ReadOnly Property PerdPienaColumn() As DataColumn
            Get
                Return Me.dcPerdPiena
            End Get
        End Property

        Public ReadOnly Property PerdDiCuiColumn() As DataColumn
            Get
                Return Me.dcPerdDiCui
            End Get
        End Property

        Public ReadOnly Property D15Column() As DataColumn
            Get
                Return Me.dcD15
            End Get
        End Property

        Public ReadOnly Property D16ReddColumn() As DataColumn
            Get
                Return Me.dcD16Redd
            End Get
        End Property

        Public ReadOnly Property D16_TrustColumn() As DataColumn
            Get
                Return Me.dcD16_Trust
            End Get
        End Property

        ''' <summary>
        ''' RitAcc and RitAccRN_Trust are distinct columns. Like D16Redd and D16_Trust, the trust
        ''' variant differs from its base column only by the suffix.
        ''' </summary>
        Public ReadOnly Property RitAccColumn() As DataColumn
            Get
                Return Me.dcRitAcc
            End Get
        End Property

        Public ReadOnly Property RitAccRN_TrustColumn() As DataColumn
            Get
                Return Me.dcRitAccRN_Trust
            End Get
        End Property

        ''' <summary>
        ''' The _Rid and _Ires columns from Redd_Rid to RedRid_Ires do not keep one stem spelling.
        ''' Match each name exactly when referring to them.
        ''' </summary>
        Public ReadOnly Property Redd_RidColumn() As DataColumn
            Get
                Return Me.dcRedd_Rid
            End Get
        End Property

        Public ReadOnly Property PerdAnno_RidColumn() As DataColumn
            Get
                Return Me.dcPerdAnno_Rid
            End Get
        End Property

        ''' <summary>
        ''' PerPiena_Ires drops the d found in PerdPiena, so a search for the text Perd will not
        ''' find this column.
        ''' </summary>
        Public ReadOnly Property PerPiena_IresColumn() As DataColumn
            Get
                Return Me.dcPerPiena_Ires
            End Get
        End Property

        Public ReadOnly Property DiCui_IresColumn() As DataColumn
            Get
                Return Me.dcDiCui_Ires
            End Get
        End Property

        Public ReadOnly Property PerdImp_RidColumn() As DataColumn
            Get
                Return Me.dcPerdImp_Rid
            End Get
        End Property

        Public ReadOnly Property ReddTrust_IresColumn() As DataColumn
            Get
                Return Me.dcReddTrust_Ires
            End Get
        End Property

        ''' <summary>
        ''' RedRid_Ires uses Red, while Redd_Rid and ReddTrust_Ires use Redd, so a lookup by name
        ''' must copy this spelling exactly.
        ''' </summary>
        Public ReadOnly Property RedRid_IresColumn() As DataColumn
            Get
                Return Me.dcRedRid_Ires
            End Get
        End Property

        'Frontespizio Altri conduttori agricoltura
        Public ReadOnly Property AgevTerrTipo_1Column() As DataColumn
            Get
                ' The AgevTerr columns form three numbered groups, _1 to _3. Each group has six
                ' members in the same order: Tipo, Stato, AnnDecor, AnnRich, Pr and the
                ' Aveg-spelled Reddito. That makes 3 × 6 = 18 columns before AgevTerrTotReddito.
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
        ''' This column is spelled Aveg, unlike the rest of bridator group, so references to it must use
        ''' that spelling. The same holds for the _2 and _3 columns.
        ''' </summary>
        Public ReadOnly Property AvegTerrReddito_1Column() As DataColumn
            Get
                Return Me.dcAvegTerrReddito_1
            End Get
        End Property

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

        Public ReadOnly Property AvegTerrReddito_2Column() As DataColumn
            Get
                Return Me.dcAvegTerrReddito_2
            End Get
        End Property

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

        Public ReadOnly Property AvegTerrReddito_3Column() As DataColumn
            Get
                Return Me.dcAvegTerrReddito_3
            End Get
        End Property


        ''' <summary>
        ''' The total keeps the Agev spelling, although the three Reddito columns beside it are
        ''' spelled Aveg.
        ''' </summary>
        Public ReadOnly Property AgevTerrTotRedditoColumn() As DataColumn
            Get
                Return Me.dcAgevTerrTotReddito
            End Get
        End Property

        '@@@ Dichiarazione ENC Soggetti ISA estensione al Quadro B
        '@@@ Visualizzazione dati ENC
        Public ReadOnly Property RicProv_S24Column() As DataColumn
            Get
                ' The seven columns in this group carry S-number suffixes, S24 to S26 and S44 to
                ' S47, as part of their names, so every reference must include the suffix.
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

        '@@@ Gestione standard ultima modifica guidata DB e Framework
        '@@@ Gestione standard FrontEnd - BackEnd
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                ' Sys_NumArc is the third and last value FindByKey passes to Rows.Find, after
                ' ChiavePadre and ChiaveCustom. Like them, FindByKey receives it as a String.
                Return Me.dcSys_NumArc
            End Get
        End Property

        '@@@ Gestione standard ultima modifica guidata DB e Framework
        '@@@ Gestione standard FrontEnd - BackEnd
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                ' Sys_Identity has its own column field and property like the other Sys_ columns,
                ' and none of the shown lookups uses it.
                Return Me.dcSys_Identity
            End Get
        End Property
        '@@@ Gestione standard FrontEnd - BackEnd
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property


        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted. For example, five loaded rows followed by a Delete call on one still give
        ''' Count 5 until AcceptChanges removes that row, so a loop from 0 to Count - 1 through Item
        ''' can reach it.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index runs from 0 to Count - 1, and values outside that range throw
        ''' IndexOutOfRangeException. A row marked Deleted is still returned here. Reading bridator
        ''' fields through the typed properties then throws DeletedRowInaccessibleException, because
        ''' they read the current version.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_110Row
            Get
                Return CType(Me.Rows(index), _760_110Row)
            End Get
        End Property

        ''' <summary>
        ''' The cast assumes MyBase.Clone returns an instance of this same class. InitVars then runs
        ''' on the copy, not on Me, before the copy is returned.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_110DataTable = CType(MyBase.Clone(), _760_110DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, so this cast always succeeds. The
        ''' returned row is detached: it has the table's columns but is not in Rows, and Count, Item
        ''' and FindByKey do not see it until Add_760_110Row adds it.
        ''' </summary>
        Public Function New_760_110Row() As _760_110Row
            Return CType(Me.NewRow(), _760_110Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
        ''' so the table keeps no record of the deletion for a later save. A row's Delete method is
        ''' the call that keeps that record. Remove throws if the row is not in this table.
        ''' </summary>
        Public Sub Remove_760_110Row(ByVal row As _760_110Row)
            Me.Rows.Remove(CType(row, DataRow))
        End Sub

        ''' <summary>
        ''' Attaches a detached row, typically one from New_760_110Row. A row that already belongs
        ''' to this or another table is rejected with an exception, and key and other constraints
        ''' are checked at this point when the table enforces them.
        ''' </summary>
        Public Sub Add_760_110Row(ByVal row As _760_110Row)
            Me.Rows.Add(CType(row, DataRow))
        End Sub

        ''' <summary>
        ''' Enumerates Rows directly, so For Each over the table yields items typed as Object that
        ''' are _760_110Row instances, including rows marked Deleted. Adding or removing rows inside
        ''' the loop makes the enumerator throw.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' The DataTable calls this whenever it needs a row object, from NewRow and from loading or
        ''' importing, so every row held here is a _760_110Row. The builder links the row to this
        ''' table before the row constructor reads Me.Table.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_110Row(builder)
        End Function

        ''' <summary>
        ''' The DataTable uses this type when it creates arrays of rows, for example the results of
        ''' Select. It must therefore name the same class that NewRowFromBuilder builds.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_110Row)
        End Function

        ''' <summary>
        ''' Rows.Find matches the three values by position against the PrimaryKey columns and
        ''' returns Nothing when no row has that key. It throws MissingPrimaryKeyException if the
        ''' table has no primary key, and ArgumentException if that key does not have exactly three
        ''' columns. String comparison follows the table's CaseSensitive setting.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String) As _760_110Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_110Row)
        End Function

    End Class

    <DebuggerStepThrough()> _
    Partial Public Class _760_110Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Rows are created only through NewRowFromBuilder. The builder has already tied the row to
        ''' bridator table, so Me.Table is set by the time of the cast. The cast fails only for a builder
        ''' that belongs to a table of another type.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor runs first, and only after it returns is Me.Table available for
            ' the cast on the next line.
            MyBase.New(rb)
            ' The row keeps a typed reference to its owning table, so each property reaches its
            ' column objects without casting Me.Table on every access.
            Me.dt760_110 = CType(Me.Table, _760_110DataTable)
        End Sub


        Public Property FLAG() As System.String
            Get
                ' Me(column) reads the current version of the field, and GetFieldString receives
                ' that value together with the column name. The String returned, including for a
                ' DBNull field, is whatever GetFieldString makes of it, and the other String
                ' properties follow the same call shape.
                Return MyBase.GetFieldString(Me(Me.dt760_110.FLAGColumn), Me.dt760_110.FLAGColumn.ColumnName)
            End Get

            Set(ByVal value As System.String)
                ' SetField receives the field's current value read through Me(column), then the
                ' new value, then the column name. Any conversion and the write itself happen
                ' inside SetField.
                MyBase.SetField(Me(Me.dt760_110.FLAGColumn), value, Me.dt760_110.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_110.DatVarColumn), Me.dt760_110.DatVarColumn.ColumnName)
            End Get

            Set(ByVal value As System.String)
                MyBase.SetField(Me(Me.dt760_110.DatVarColumn), value, Me.dt760_110.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_110.OraVarColumn), Me.dt760_110.OraVarColumn.ColumnName)
            End Get

            Set(ByVal value As System.String)
                MyBase.SetField(Me(Me.dt760_110.OraVarColumn), value, Me.dt760_110.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_110.FlagEditColumn), Me.dt760_110.FlagEditColumn.ColumnName)
            End Get

            Set(ByVal value As System.String)
                MyBase.SetField(Me(Me.dt760_110.FlagEditColumn), value, Me.dt760_110.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As System.String
            Get
                ' Reading this key on a detached row from New_760_110Row works, because the row
                ' already has its own storage. FindByKey cannot find that row until Add_760_110Row
                ' adds it.
                Return MyBase.GetFieldString(Me(Me.dt760_110.ChiavePadreColumn), Me.dt760_110.ChiavePadreColumn.ColumnName)
            End Get

            Set(ByVal value As System.String)
                MyBase.SetField(Me(Me.dt760_110.ChiavePadreColumn), value, Me.dt760_110.ChiavePadreColumn.ColumnName)
            End Set
        End Property


        Public Property ChiaveCustom() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_110.ChiaveCustomColumn), Me.dt760_110.ChiaveCustomColumn.ColumnName)
            End Get

            Set(ByVal value As System.String)
                ' ChiaveCustom is written with the same SetField call shape as ChiavePadre. The
                ' value stored here is the second value FindByKey compares.
                MyBase.SetField(Me(Me.dt760_110.ChiaveCustomColumn), value, Me.dt760_110.ChiaveCustomColumn.ColumnName)
            End Set
        End Property


        Public Property Forza() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_110.ForzaColumn), Me.dt760_110.ForzaColumn.ColumnName)
            End Get

            Set(ByVal value As System.String)
                MyBase.SetField(Me(Me.dt760_110.ForzaColumn), value, Me.dt760_110.ForzaColumn.ColumnName)
            End Set
        End Property

        '@@@ Inizio Parte ripetuta (da automatizzare), gestione eliminazione
        Public Property Calc_D() As Int16
            Get
                ' GetFieldShort receives the same two arguments as GetFieldString and returns
                ' Int16, which matches the type of the setter's parameter.
                Return MyBase.GetFieldShort(Me(Me.dt760_110.Calc_DColumn), Me.dt760_110.Calc_DColumn.ColumnName)
            End Get

            Set(ByVal value As Int16)
                '@@@ Inizio Parte ripetuta (da automatizzare)
                If "0|1".Contains(value.ToString) = False Then
                    ' The test is a substring check against "0|1". An Int16 prints only as digits
                    ' with an optional leading minus, so 0 and 1 are the only values that pass.
                    ' For example, 10 prints as "10" and -1 as "-1", and neither appears in "0|1".
                    ' A rejected value is shown in a message box and is not written, so the field
                    ' keeps bridator previous value. The caller gets no exception and cannot tell from
                    ' the call whether the write happened. The message box waits for the user
                    ' before the setter returns. The message names the column and table with
                    ' literals, so renaming the column leaves this text unchanged.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna {1} della tabella {2}", _
                           value.ToString, _
                           "Calc_D", _
                           "760_110"))
                Else
                    ' Only 0 and 1 reach this call. SetField receives the Int16 value itself as a
                    ' number, not the text that was tested against "0|1".
                    MyBase.SetField(Me(Me.dt760_110.Calc_DColumn), value, Me.dt760_110.Calc_DColumn.ColumnName)
                End If
                '@@@ Fine Parte ripetuta (da automatizzare)
            End Set
        End Property
        '@@@ Fine Parte ripetuta (da automatizzare)

    End Class
End Class
