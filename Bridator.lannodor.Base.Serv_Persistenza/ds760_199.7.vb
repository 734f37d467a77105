' Defines a typed table and row pair for one dataset, built on the framework's DataTableBase and
' DataRowBase. The table hands out its columns as cached DataColumn objects. It also wraps
' DataTable plumbing in typed members for indexing, row creation, add, remove, enumeration and
' lookup by a five-value primary key. NewRowFromBuilder and GetRowType are overridden so every row
' the table builds is a _760_199Row, which lets the casts in Item, New_760_199Row and FindByKey
' hold. Each row caches its typed table when constructed and reaches its columns through it,
' reading via GetFieldString or GetFieldlong and writing via SetField.
Option Explicit On
Option Strict Off
Imports System
Imports System.Data
Partial Public Class ds760_199
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_199DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Each Column property only returns bridator cached DataColumn. Callers can use these with row
        ''' indexers, Select or Compute instead of looking columns up by name, which also means a
        ''' rename only has to happen in one place.
        ''' </summary>
        Public ReadOnly Property S295PerPrecColumn() As DataColumn
            Get
                ' The getter only returns the field, so it yields whatever this table instance
                ' stored there. If that field is Nothing, passing the result to a DataRow indexer
                ' raises ArgumentNullException instead of returning a value. Every Column property
                ' below behaves the same way.
                Return Me.dcS295PerPrec
            End Get
        End Property

        Public ReadOnly Property S295PeriodoColumn() As DataColumn
            Get
                Return Me.dcS295Periodo
            End Get
        End Property

        Public ReadOnly Property S401CodAiutoColumn() As DataColumn
            Get
                Return Me.dcS401CodAiuto
            End Get
        End Property

        Public ReadOnly Property S401QuadroColumn() As DataColumn
            Get
                Return Me.dcS401Quadro
            End Get
        End Property

        Public ReadOnly Property S401TipoNormaColumn() As DataColumn
            Get
                Return Me.dcS401TipoNorma
            End Get
        End Property

        Public ReadOnly Property S401AnnoColumn() As DataColumn
            Get
                Return Me.dcS401Anno
            End Get
        End Property

        Public ReadOnly Property S401NumeroColumn() As DataColumn
            Get
                Return Me.dcS401Numero
            End Get
        End Property

        Public ReadOnly Property S401ArticoloColumn() As DataColumn
            Get
                Return Me.dcS401Articolo
            End Get
        End Property

        Public ReadOnly Property S401EstensioneColumn() As DataColumn
            Get
                Return Me.dcS401Estensione
            End Get
        End Property

        Public ReadOnly Property S401Comma_NumColumn() As DataColumn
            Get
                Return Me.dcS401Comma_Num
            End Get
        End Property

        Public ReadOnly Property S401Comma_EstColumn() As DataColumn
            Get
                Return Me.dcS401Comma_Est
            End Get
        End Property

        Public ReadOnly Property S401Comma_LetColumn() As DataColumn
            Get
                Return Me.dcS401Comma_Let
            End Get
        End Property

        Public ReadOnly Property S401CodCarColumn() As DataColumn
            Get
                Return Me.dcS401CodCar
            End Get
        End Property

        Public ReadOnly Property S401CodForGiuColumn() As DataColumn
            Get
                Return Me.dcS401CodForGiu
            End Get
        End Property

        Public ReadOnly Property S401DimImpresaColumn() As DataColumn
            Get
                Return Me.dcS401DimImpresa
            End Get
        End Property

        Public ReadOnly Property S401CodAttColumn() As DataColumn
            Get
                Return Me.dcS401CodAtt
            End Get
        End Property

        Public ReadOnly Property S401SettoreColumn() As DataColumn
            Get
                Return Me.dcS401Settore
            End Get
        End Property

        Public ReadOnly Property S401TipoSIEGColumn() As DataColumn
            Get
                Return Me.dcS401TipoSIEG
            End Get
        End Property

        Public ReadOnly Property S401ImportoColumn() As DataColumn
            Get
                Return Me.dcS401Importo
            End Get
        End Property

        Public ReadOnly Property S401DataIniColumn() As DataColumn
            Get
                Return Me.dcS401DataIni
            End Get
        End Property

        Public ReadOnly Property S401DataFinColumn() As DataColumn
            Get
                Return Me.dcS401DataFin
            End Get
        End Property

        Public ReadOnly Property S401CodRegProgColumn() As DataColumn
            Get
                Return Me.dcS401CodRegProg
            End Get
        End Property

        Public ReadOnly Property S401CodComColumn() As DataColumn
            Get
                Return Me.dcS401CodCom
            End Get
        End Property

        Public ReadOnly Property S401TipologiaCostiColumn() As DataColumn
            Get
                Return Me.dcS401TipologiaCosti
            End Get
        End Property

        Public ReadOnly Property S401CostiAgevColumn() As DataColumn
            Get
                Return Me.dcS401CostiAgev
            End Get
        End Property

        Public ReadOnly Property S401IntAiutoColumn() As DataColumn
            Get
                Return Me.dcS401IntAiuto
            End Get
        End Property

        Public ReadOnly Property S401ImpAiutoSpetColumn() As DataColumn
            Get
                Return Me.dcS401ImpAiutoSpet
            End Get
        End Property

        ''' <summary>
        ''' S402ParIva1 through S402ParIva6 are six separate columns rather than one repeating
        ''' field. Code that handles them together has to name all six properties, and a seventh
        ''' would need its own field and property here.
        ''' </summary>
        Public ReadOnly Property S402ParIva1Column() As DataColumn
            Get
                Return Me.dcS402ParIva1
            End Get
        End Property

        Public ReadOnly Property S402ParIva2Column() As DataColumn
            Get
                Return Me.dcS402ParIva2
            End Get
        End Property

        Public ReadOnly Property S402ParIva3Column() As DataColumn
            Get
                Return Me.dcS402ParIva3
            End Get
        End Property

        Public ReadOnly Property S402ParIva4Column() As DataColumn
            Get
                Return Me.dcS402ParIva4
            End Get
        End Property

        Public ReadOnly Property S402ParIva5Column() As DataColumn
            Get
                Return Me.dcS402ParIva5
            End Get
        End Property

        Public ReadOnly Property S402ParIva6Column() As DataColumn
            Get
                Return Me.dcS402ParIva6
            End Get
        End Property

        ''' <summary>
        ''' S410, S422, S430, S462, S470 and S490 carry no suffix after the number, unlike their
        ''' neighbours. Each is a single column under that bare name.
        ''' </summary>
        Public ReadOnly Property S410Column() As DataColumn
            Get
                Return Me.dcS410
            End Get
        End Property

        Public ReadOnly Property S411c1Column() As DataColumn
            Get
                Return Me.dcS411c1
            End Get
        End Property

        Public ReadOnly Property S411c2Column() As DataColumn
            Get
                Return Me.dcS411c2
            End Get
        End Property

        Public ReadOnly Property S411c3Column() As DataColumn
            Get
                Return Me.dcS411c3
            End Get
        End Property

        Public ReadOnly Property S420AnnoColumn() As DataColumn
            Get
                Return Me.dcS420Anno
            End Get
        End Property

        Public ReadOnly Property S420TipoColumn() As DataColumn
            Get
                Return Me.dcS420Tipo
            End Get
        End Property

        Public ReadOnly Property S420SpesaSostColumn() As DataColumn
            Get
                Return Me.dcS420SpesaSost
            End Get
        End Property

        Public ReadOnly Property S420DetrazioneColumn() As DataColumn
            Get
                Return Me.dcS420Detrazione
            End Get
        End Property

        Public ReadOnly Property S420NumRataColumn() As DataColumn
            Get
                Return Me.dcS420NumRata
            End Get
        End Property

        Public ReadOnly Property S420ImpRataColumn() As DataColumn
            Get
                Return Me.dcS420ImpRata
            End Get
        End Property

        Public ReadOnly Property S421AnnoColumn() As DataColumn
            Get
                Return Me.dcS421Anno
            End Get
        End Property

        Public ReadOnly Property S421TipoColumn() As DataColumn
            Get
                Return Me.dcS421Tipo
            End Get
        End Property

        Public ReadOnly Property S421SpesaSostColumn() As DataColumn
            Get
                Return Me.dcS421SpesaSost
            End Get
        End Property

        Public ReadOnly Property S421CodFisColumn() As DataColumn
            Get
                Return Me.dcS421CodFis
            End Get
        End Property

        Public ReadOnly Property S421DetrazioneColumn() As DataColumn
            Get
                Return Me.dcS421Detrazione
            End Get
        End Property

        Public ReadOnly Property S421NumRataColumn() As DataColumn
            Get
                Return Me.dcS421NumRata
            End Get
        End Property

        Public ReadOnly Property S421ImpRataColumn() As DataColumn
            Get
                Return Me.dcS421ImpRata
            End Get
        End Property

        Public ReadOnly Property S422Column() As DataColumn
            Get
                Return Me.dcS422
            End Get
        End Property

        Public ReadOnly Property S430Column() As DataColumn
            Get
                Return Me.dcS430
            End Get
        End Property

        ''' <summary>
        ''' Filler columns are exposed exactly like the others, so they take part in Select, Compute
        ''' and row indexing the same way. Nothing in this class treats them differently.
        ''' </summary>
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

        Public ReadOnly Property S460CodTribColumn() As DataColumn
            Get
                Return Me.dcS460CodTrib
            End Get
        End Property

        Public ReadOnly Property S460AnnoColumn() As DataColumn
            Get
                Return Me.dcS460Anno
            End Get
        End Property

        Public ReadOnly Property S460ImportoColumn() As DataColumn
            Get
                Return Me.dcS460Importo
            End Get
        End Property

        Public ReadOnly Property S461CodTribColumn() As DataColumn
            Get
                Return Me.dcS461CodTrib
            End Get
        End Property

        Public ReadOnly Property S461AnnoColumn() As DataColumn
            Get
                Return Me.dcS461Anno
            End Get
        End Property

        Public ReadOnly Property S461ImportoColumn() As DataColumn
            Get
                Return Me.dcS461Importo
            End Get
        End Property

        Public ReadOnly Property S462Column() As DataColumn
            Get
                Return Me.dcS462
            End Get
        End Property

        Public ReadOnly Property S470Column() As DataColumn
            Get
                Return Me.dcS470
            End Get
        End Property

        Public ReadOnly Property Filler21Column() As DataColumn
            Get
                Return Me.dcFiller21
            End Get
        End Property

        Public ReadOnly Property Filler22Column() As DataColumn
            Get
                Return Me.dcFiller22
            End Get
        End Property

        Public ReadOnly Property S480ImportoColumn() As DataColumn
            Get
                Return Me.dcS480Importo
            End Get
        End Property

        Public ReadOnly Property S490Column() As DataColumn
            Get
                Return Me.dcS490
            End Get
        End Property

        Public ReadOnly Property Filler23Column() As DataColumn
            Get
                Return Me.dcFiller23
            End Get
        End Property

        Public ReadOnly Property Filler24Column() As DataColumn
            Get
                Return Me.dcFiller24
            End Get
        End Property

        ''' <summary>
        ''' Filler01 to Filler06 come after Filler19 to Filler24 in this list. The order of these
        ''' properties has no effect on column ordinals, which follow the order in which columns are
        ''' added to the table.
        ''' </summary>
        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                Return Me.dcFiller01
            End Get
        End Property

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

        ''' <summary>
        ''' Eleven S112ADedAce columns follow, from Potenzial to Riversato. They are independent
        ''' columns, and nothing in this class keeps their values consistent with one another.
        ''' </summary>
        Public ReadOnly Property S112ADedAcePotenzialColumn() As DataColumn
            Get
                Return Me.dcS112ADedAcePotenzial
            End Get
        End Property

        Public ReadOnly Property S112ADedAceSpettanteColumn() As DataColumn
            Get
                Return Me.dcS112ADedAceSpettante
            End Get
        End Property

        Public ReadOnly Property S112ADedAceResPrecDiColumn() As DataColumn
            Get
                Return Me.dcS112ADedAceResPrecDi
            End Get
        End Property

        Public ReadOnly Property S112ADedAceRicevutoColumn() As DataColumn
            Get
                Return Me.dcS112ADedAceRicevuto
            End Get
        End Property

        Public ReadOnly Property S112ADedAceCompensatColumn() As DataColumn
            Get
                Return Me.dcS112ADedAceCompensat
            End Get
        End Property

        Public ReadOnly Property S112ADedAceAttribuitColumn() As DataColumn
            Get
                Return Me.dcS112ADedAceAttribuit
            End Get
        End Property

        Public ReadOnly Property S112ADedAceCedutoColumn() As DataColumn
            Get
                Return Me.dcS112ADedAceCeduto
            End Get
        End Property

        Public ReadOnly Property S112ADedAceRimborsoColumn() As DataColumn
            Get
                Return Me.dcS112ADedAceRimborso
            End Get
        End Property

        Public ReadOnly Property S112ADedAceTraspConsColumn() As DataColumn
            Get
                Return Me.dcS112ADedAceTraspCons
            End Get
        End Property

        Public ReadOnly Property S112ADedAceResiduoColumn() As DataColumn
            Get
                Return Me.dcS112ADedAceResiduo
            End Get
        End Property

        Public ReadOnly Property S112ADedAceRiversatoColumn() As DataColumn
            Get
                Return Me.dcS112ADedAceRiversato
            End Get
        End Property

        Public ReadOnly Property S401ObbiettivoColumn() As DataColumn
            Get
                Return Me.dcS401Obbiettivo
            End Get
        End Property

        Public ReadOnly Property S402Ass_ImprUnicaColumn() As DataColumn
            Get
                Return Me.dcS402Ass_ImprUnica
            End Get
        End Property

        ''' <summary>
        ''' S521 and S522 expose the same seven suffixes: Tipo, TotaleSpesa, SpesaSost, Detrazione
        ''' and ImpRata here, plus Anno and NumRata further down. Code written against one group can
        ''' be pointed at the other by swapping the prefix.
        ''' </summary>
        Public ReadOnly Property S521TipoColumn() As DataColumn
            Get
                Return Me.dcS521Tipo
            End Get
        End Property

        Public ReadOnly Property S521TotaleSpesaColumn() As DataColumn
            Get
                Return Me.dcS521TotaleSpesa
            End Get
        End Property

        Public ReadOnly Property S521SpesaSostColumn() As DataColumn
            Get
                Return Me.dcS521SpesaSost
            End Get
        End Property

        Public ReadOnly Property S521DetrazioneColumn() As DataColumn
            Get
                Return Me.dcS521Detrazione
            End Get
        End Property

        Public ReadOnly Property S521ImpRataColumn() As DataColumn
            Get
                Return Me.dcS521ImpRata
            End Get
        End Property

        Public ReadOnly Property S522TipoColumn() As DataColumn
            Get
                Return Me.dcS522Tipo
            End Get
        End Property

        Public ReadOnly Property S522TotaleSpesaColumn() As DataColumn
            Get
                Return Me.dcS522TotaleSpesa
            End Get
        End Property

        Public ReadOnly Property S522SpesaSostColumn() As DataColumn
            Get
                Return Me.dcS522SpesaSost
            End Get
        End Property

        Public ReadOnly Property S522DetrazioneColumn() As DataColumn
            Get
                Return Me.dcS522Detrazione
            End Get
        End Property

        Public ReadOnly Property S522ImpRataColumn() As DataColumn
            Get
                Return Me.dcS522ImpRata
            End Get
        End Property

        Public ReadOnly Property S523TotaleDetrColumn() As DataColumn
            Get
                Return Me.dcS523TotaleDetr
            End Get
        End Property

        ''' <summary>
        ''' S530, S531 and S532 each expose the same seven suffixes, Beni through Comma10b, in the
        ''' same order.
        ''' </summary>
        Public ReadOnly Property S530BeniColumn() As DataColumn
            Get
                Return Me.dcS530Beni
            End Get
        End Property

        Public ReadOnly Property S530PersonaleColumn() As DataColumn
            Get
                Return Me.dcS530Personale
            End Get
        End Property

        Public ReadOnly Property S530AmmortamentiColumn() As DataColumn
            Get
                Return Me.dcS530Ammortamenti
            End Get
        End Property

        Public ReadOnly Property S530AltriCostiColumn() As DataColumn
            Get
                Return Me.dcS530AltriCosti
            End Get
        End Property

        Public ReadOnly Property S530CostiExtraColumn() As DataColumn
            Get
                Return Me.dcS530CostiExtra
            End Get
        End Property

        Public ReadOnly Property S530CodFisFornColumn() As DataColumn
            Get
                Return Me.dcS530CodFisForn
            End Get
        End Property

        Public ReadOnly Property S530Comma10bColumn() As DataColumn
            Get
                Return Me.dcS530Comma10b
            End Get
        End Property

        Public ReadOnly Property S531BeniColumn() As DataColumn
            Get
                Return Me.dcS531Beni
            End Get
        End Property

        Public ReadOnly Property S531PersonaleColumn() As DataColumn
            Get
                Return Me.dcS531Personale
            End Get
        End Property

        Public ReadOnly Property S531AmmortamentiColumn() As DataColumn
            Get
                Return Me.dcS531Ammortamenti
            End Get
        End Property

        Public ReadOnly Property S531AltriCostiColumn() As DataColumn
            Get
                Return Me.dcS531AltriCosti
            End Get
        End Property

        Public ReadOnly Property S531CostiExtraColumn() As DataColumn
            Get
                Return Me.dcS531CostiExtra
            End Get
        End Property

        Public ReadOnly Property S531CodFisFornColumn() As DataColumn
            Get
                Return Me.dcS531CodFisForn
            End Get
        End Property

        Public ReadOnly Property S531Comma10bColumn() As DataColumn
            Get
                Return Me.dcS531Comma10b
            End Get
        End Property

        Public ReadOnly Property S532BeniColumn() As DataColumn
            Get
                Return Me.dcS532Beni
            End Get
        End Property

        Public ReadOnly Property S532PersonaleColumn() As DataColumn
            Get
                Return Me.dcS532Personale
            End Get
        End Property

        Public ReadOnly Property S532AmmortamentiColumn() As DataColumn
            Get
                Return Me.dcS532Ammortamenti
            End Get
        End Property

        Public ReadOnly Property S532AltriCostiColumn() As DataColumn
            Get
                Return Me.dcS532AltriCosti
            End Get
        End Property

        Public ReadOnly Property S532CostiExtraColumn() As DataColumn
            Get
                Return Me.dcS532CostiExtra
            End Get
        End Property

        Public ReadOnly Property S532CodFisFornColumn() As DataColumn
            Get
                Return Me.dcS532CodFisForn
            End Get
        End Property

        Public ReadOnly Property S532Comma10bColumn() As DataColumn
            Get
                Return Me.dcS532Comma10b
            End Get
        End Property

        ''' <summary>
        ''' Sys_Identity is not one of the five values FindByKey passes to Rows.Find, so a row
        ''' cannot be looked up by it through FindByKey. Sys_ProcessId and Sys_UserNumber are the
        ''' last two key values.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Because Sys_ProcessId and Sys_UserNumber are part of the key, a row needs both set
        ''' before Add_760_199Row if it is to be found later with FindByKey.
        ''' </summary>
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property

        Public ReadOnly Property S46MisLimColumn() As DataColumn
            Get
                Return Me.dcS46MisLim
            End Get
        End Property

        Public ReadOnly Property S46MisPienaColumn() As DataColumn
            Get
                Return Me.dcS46MisPiena
            End Get
        End Property

        Public ReadOnly Property S113_Tuir113Column() As DataColumn
            Get
                Return Me.dcS113_Tuir113
            End Get
        End Property

        Public ReadOnly Property S113_RecACEInnColumn() As DataColumn
            Get
                Return Me.dcS113_RecACEInn
            End Get
        End Property

        Public ReadOnly Property S113_ParIvaColumn() As DataColumn
            Get
                Return Me.dcS113_ParIva
            End Get
        End Property

        Public ReadOnly Property S114_Tuir114Column() As DataColumn
            Get
                Return Me.dcS114_Tuir114
            End Get
        End Property

        Public ReadOnly Property S114_RecACEInn_c3AColumn() As DataColumn
            Get
                Return Me.dcS114_RecACEInn_c3A
            End Get
        End Property

        Public ReadOnly Property S114_RecACEInn_c7Column() As DataColumn
            Get
                Return Me.dcS114_RecACEInn_c7
            End Get
        End Property

        Public ReadOnly Property S254c3Column() As DataColumn
            Get
                Return Me.dcS254c3
            End Get
        End Property

        Public ReadOnly Property S254c4Column() As DataColumn
            Get
                Return Me.dcS254c4
            End Get
        End Property

        Public ReadOnly Property S254c5Column() As DataColumn
            Get
                Return Me.dcS254c5
            End Get
        End Property

        Public ReadOnly Property S255c1Column() As DataColumn
            Get
                Return Me.dcS255c1
            End Get
        End Property

        Public ReadOnly Property S255c2Column() As DataColumn
            Get
                Return Me.dcS255c2
            End Get
        End Property

        Public ReadOnly Property S255c3Column() As DataColumn
            Get
                Return Me.dcS255c3
            End Get
        End Property

        Public ReadOnly Property S255c4Column() As DataColumn
            Get
                Return Me.dcS255c4
            End Get
        End Property

        Public ReadOnly Property S255c5Column() As DataColumn
            Get
                Return Me.dcS255c5
            End Get
        End Property

        Public ReadOnly Property S255c6Column() As DataColumn
            Get
                Return Me.dcS255c6
            End Get
        End Property

        Public ReadOnly Property S256c1Column() As DataColumn
            Get
                Return Me.dcS256c1
            End Get
        End Property

        Public ReadOnly Property S256c2Column() As DataColumn
            Get
                Return Me.dcS256c2
            End Get
        End Property

        Public ReadOnly Property S256c3Column() As DataColumn
            Get
                Return Me.dcS256c3
            End Get
        End Property

        Public ReadOnly Property S256c4Column() As DataColumn
            Get
                Return Me.dcS256c4
            End Get
        End Property

        Public ReadOnly Property S256c5Column() As DataColumn
            Get
                Return Me.dcS256c5
            End Get
        End Property

        ''' <summary>
        ''' S420Aliquota and S421Aliquota belong with the S420 and S421 columns listed earlier.
        ''' Their position in this list does not change how they are stored or found.
        ''' </summary>
        Public ReadOnly Property S420AliquotaColumn() As DataColumn
            Get
                Return Me.dcS420Aliquota
            End Get
        End Property

        Public ReadOnly Property S421AliquotaColumn() As DataColumn
            Get
                Return Me.dcS421Aliquota
            End Get
        End Property

        Public ReadOnly Property S470ResColumn() As DataColumn
            Get
                Return Me.dcS470Res
            End Get
        End Property

        Public ReadOnly Property S470c3Column() As DataColumn
            Get
                Return Me.dcS470c3
            End Get
        End Property

        ''' <summary>
        ''' S491 and S492 share the suffixes CodZES, NumPerImp and Reddito. S493 below has only
        ''' Totale and Reddito.
        ''' </summary>
        Public ReadOnly Property S491CodZESColumn() As DataColumn
            Get
                Return Me.dcS491CodZES
            End Get
        End Property

        Public ReadOnly Property S491NumPerImpColumn() As DataColumn
            Get
                Return Me.dcS491NumPerImp
            End Get
        End Property

        Public ReadOnly Property S491RedditoColumn() As DataColumn
            Get
                Return Me.dcS491Reddito
            End Get
        End Property

        Public ReadOnly Property S492CodZESColumn() As DataColumn
            Get
                Return Me.dcS492CodZES
            End Get
        End Property

        Public ReadOnly Property S492NumPerImpColumn() As DataColumn
            Get
                Return Me.dcS492NumPerImp
            End Get
        End Property

        Public ReadOnly Property S492RedditoColumn() As DataColumn
            Get
                Return Me.dcS492Reddito
            End Get
        End Property

        Public ReadOnly Property S493TotaleColumn() As DataColumn
            Get
                Return Me.dcS493Totale
            End Get
        End Property

        Public ReadOnly Property S493RedditoColumn() As DataColumn
            Get
                Return Me.dcS493Reddito
            End Get
        End Property

        ''' <summary>
        ''' S509 to S512 each have a single Aliquota column, four columns in all.
        ''' </summary>
        Public ReadOnly Property S509AliquotaColumn() As DataColumn
            Get
                Return Me.dcS509Aliquota
            End Get
        End Property

        Public ReadOnly Property S510AliquotaColumn() As DataColumn
            Get
                Return Me.dcS510Aliquota
            End Get
        End Property

        Public ReadOnly Property S511AliquotaColumn() As DataColumn
            Get
                Return Me.dcS511Aliquota
            End Get
        End Property

        Public ReadOnly Property S512AliquotaColumn() As DataColumn
            Get
                Return Me.dcS512Aliquota
            End Get
        End Property

        ''' <summary>
        ''' S521Anno and S521NumRata, with S522Anno and S522NumRata below, complete the S521 and
        ''' S522 groups started earlier. Code that copies a whole group must take columns from both
        ''' places.
        ''' </summary>
        Public ReadOnly Property S521AnnoColumn() As DataColumn
            Get
                Return Me.dcS521Anno
            End Get
        End Property

        Public ReadOnly Property S521NumRataColumn() As DataColumn
            Get
                Return Me.dcS521NumRata
            End Get
        End Property

        Public ReadOnly Property S522AnnoColumn() As DataColumn
            Get
                Return Me.dcS522Anno
            End Get
        End Property

        Public ReadOnly Property S522NumRataColumn() As DataColumn
            Get
                Return Me.dcS522NumRata
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count includes rows whose RowState is Deleted until AcceptChanges runs. For
        ''' example, a table of 3 rows still reports 3 after one row.Delete(), but 2 after
        ''' Remove_760_199Row on that row.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_199Row
            Get
                ' The index runs from 0 to Count - 1, and any other value raises
                ' IndexOutOfRangeException. The cast holds for rows built by this table because
                ' NewRowFromBuilder returns _760_199Row. A deleted row is still returned here, but
                ' reading its fields raises DeletedRowInaccessibleException.
                Return CType(Me.Rows(index), _760_199Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            ' The base Clone copies the schema without any rows. It creates the copy as a new
            ' instance of this same class, which is why the cast to _760_199DataTable succeeds.
            Dim cln As _760_199DataTable = CType(MyBase.Clone, _760_199DataTable)
            ' InitVars is called on the copy, not on Me, so whatever it sets up belongs to the
            ' clone and the source table is left untouched.
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_199Row() As _760_199Row
            ' NewRow returns a detached row filled with the columns' default values. It stays
            ' outside Rows until Add_760_199Row is called, so Count, Item and FindByKey do not see
            ' it before then.
            Return CType(Me.NewRow, _760_199Row)
        End Function

        Public Sub Remove_760_199Row(ByVal row As _760_199Row)
            ' Rows.Remove takes the row out at once instead of marking it Deleted, so a later
            ' update that looks for Deleted rows will not see it; row.Delete() is the path that
            ' keeps it. Passing a row that is not in this table raises an exception.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_199Row(ByVal row As _760_199Row)
            ' Rows.Add raises ArgumentException if the row already belongs to a table. When
            ' constraints are enforced, it raises ConstraintException if another row already has
            ' the same five key values.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The enumerator yields DataRow objects that are _760_199Row at runtime, so For Each r
            ' As _760_199Row In table works without a cast. It includes Deleted rows, and adding
            ' or removing rows during the loop invalidates it.
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' DataTable calls this override from NewRow and from its own loading paths. As a
            ' result the rows this table produces are typed rows, and each one caches the table in
            ' its constructor.
            Return New _760_199Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' DataTable uses this type when it allocates arrays of rows, for example the result of
            ' Select, so those arrays hold this row type.
            Return GetType(_760_199Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_199Row
            ' Rows.Find matches the values in the order of the table's PrimaryKey, so PrimaryKey
            ' must be exactly these five columns in this order. It raises
            ' MissingPrimaryKeyException when no key is set and returns Nothing when nothing
            ' matches. For example, FindByKey("A", "B", "C", 7, 3) returns only the row whose key
            ' columns hold "A", "B", "C", 7 and 3 respectively.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _760_199Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_199Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Friend keeps code outside the assembly from building rows directly, so rows come from
        ''' the table through NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' MyBase.New must come first because it attaches the row to its table, and Me.Table is
            ' only usable after that.
            MyBase.New(rb)
            ' A row belongs to one table for bridator whole life, so the typed table is cached once
            ' here. Every property below reaches bridator column through this field. The cast fails if
            ' a table of another type supplies the builder.
            Me.dt760_199 = CType(Me.Table, _760_199DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Me(column) passes the raw stored value, which is DBNull.Value for an empty cell.
                ' What an empty FLAG reads as is therefore decided by GetFieldString, which also
                ' receives the column name.
                Return Me.GetFieldString(Me(Me.dt760_199.FLAGColumn), Me.dt760_199.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' FLAG is written through the same helper as the other fields, with bridator column
                ' name passed along.
                Me.SetField(Me(Me.dt760_199.FLAGColumn), value, Me.dt760_199.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                ' ChiavePadre is the first of the five values FindByKey matches, so it should be
                ' filled before the row is added if the row is to be looked up later.
                Return Me.GetFieldString(Me(Me.dt760_199.ChiavePadreColumn), Me.dt760_199.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Changing a key column on a row already in the table is checked against the
                ' primary key while constraints are enforced. If the new value makes the full
                ' five-part key equal to another row's key, ConstraintException is raised, or at
                ' EndEdit if an edit is open.
                Me.SetField(Me(Me.dt760_199.ChiavePadreColumn), value, Me.dt760_199.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                ' ChiaveCustom is the second value FindByKey matches.
                Return Me.GetFieldString(Me(Me.dt760_199.ChiaveCustomColumn), Me.dt760_199.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_199.ChiaveCustomColumn), value, Me.dt760_199.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                ' ChiaveMov is the third value FindByKey matches, after ChiavePadre and
                ' ChiaveCustom.
                Return Me.GetFieldString(Me(Me.dt760_199.ChiaveMovColumn), Me.dt760_199.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_199.ChiaveMovColumn), value, Me.dt760_199.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property S01_c1() As Long
            Get
                ' The parameterless getter fixes GetFieldlong's third argument at False, so it
                ' reads exactly what S01_c1(False) reads.
                Return Me.GetFieldlong(Me(Me.dt760_199.S01_c1Column), Me.dt760_199.S01_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' With Option Strict Off the Long is boxed to Object implicitly. Me(column) is a
                ' property access, so if SetField's first parameter is ByRef, VB passes a
                ' temporary and writes it back through the indexer after the call returns.
                Me.SetField(Me(Me.dt760_199.S01_c1Column), value, Me.dt760_199.S01_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB allows a property to be overloaded by bridator parameters. S01_c1 and S01_c1(flag) are
        ''' separate members over the same column, and only this overload lets the caller choose the
        ''' flag passed to GetFieldlong. For example, row.S01_c1 and row.S01_c1(False) always read
        ''' alike, and only row.S01_c1(True) can differ. This overload is read-only, so writes
        ''' always go through the parameterless setter.
        ''' </summary>
        Public ReadOnly Property S01_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded to GetFieldlong unchanged; this getter adds nothing
                ' else to the read.
                Return Me.GetFieldlong(Me(Me.dt760_199.S01_c1Column), Me.dt760_199.S01_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S01_c2() As Long
            Get
                ' S01_c2 repeats the S01_c1 pattern on its own column: a read/write Long property
                ' that passes False, paired with a read-only overload that takes the flag.
                Return Me.GetFieldlong(Me(Me.dt760_199.S01_c2Column), Me.dt760_199.S01_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S01_c2Column), value, Me.dt760_199.S01_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S01_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' As with S01_c1(flag), there is no setter, so an assignment such as
                ' row.S01_c2(True) = 5 does not compile. Writes go through the parameterless
                ' S01_c2.
                Return Me.GetFieldlong(Me(Me.dt760_199.S01_c2Column), Me.dt760_199.S01_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S01_c3() As Long
            Get
                ' S01_c3 reads its own column with the flag fixed at False, so a negative-aware
                ' read must use the overload below.
                Return Me.GetFieldlong(Me(Me.dt760_199.S01_c3Column), Me.dt760_199.S01_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S01_c3Column), value, Me.dt760_199.S01_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S01_c3(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload reads the same column as S01_c3, so S01_c3 and S01_c3(False) give
                ' the same result.
                Return Me.GetFieldlong(Me(Me.dt760_199.S01_c3Column), Me.dt760_199.S01_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S01_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S01_c4Column), Me.dt760_199.S01_c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter ignores any flag and always stores the Long exactly as given, for the
                ' same column the S01_c4 getters read.
                Me.SetField(Me(Me.dt760_199.S01_c4Column), value, Me.dt760_199.S01_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S01_c4(ByVal bolNegative As Boolean) As Long
            Get
                ' A new Long field needs both the read/write property and a read-only overload
                ' like this one to keep the caller's choice of flag.
                Return Me.GetFieldlong(Me(Me.dt760_199.S01_c4Column), Me.dt760_199.S01_c4Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
