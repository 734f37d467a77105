Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_125
    Inherits DataSetBase

    Partial Public Class _760_125DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region " Schema Definition DataColumn Accessors"
        ''' <summary>
        ''' Accessors in this region hand back the DataColumn objects themselves, not values. Use
        ''' them to index a row, build expressions, or read the column name.
        ''' </summary>
        Public ReadOnly Property CodAnaColumn() As System.Data.DataColumn
            Get
                ' Returns the stored field with no lookup by name. If the field has not been
                ' assigned, this yields Nothing, and indexing a row with that result throws
                ' instead of returning a value.
                Return dcCodAna
            End Get
        End Property
        ''' <summary>
        ''' The row's DatVarAna property reads and writes this same DataColumn object, so a value
        ''' written through either path is seen by the other.
        ''' </summary>
        Public ReadOnly Property DatVarAnaColumn() As System.Data.DataColumn
            Get
                Return dcDatVarAna
            End Get
        End Property
        ''' <summary>
        ''' A DataColumn returned here belongs to this table instance only. Indexing a row of a
        ''' clone, or of any other table, with it throws an ArgumentException, so always take the
        ''' column from the table that owns the row.
        ''' </summary>
        Public ReadOnly Property OraVarAnaColumn() As System.Data.DataColumn
            Get
                Return dcOraVarAna
            End Get
        End Property
        Public ReadOnly Property DatVarCarColumn() As System.Data.DataColumn
            Get
                Return dcDatVarCar
            End Get
        End Property
        Public ReadOnly Property OraVarCarColumn() As System.Data.DataColumn
            Get
                Return dcOraVarCar
            End Get
        End Property
        ''' <summary>
        ''' The returned object also holds per-column settings such as AllowDBNull, MaxLength or
        ''' DefaultValue. Changing them through this accessor alters the schema that every row of
        ''' the table shares, not just one row.
        ''' </summary>
        Public ReadOnly Property CodFisColumn() As System.Data.DataColumn
            Get
                Return dcCodFis
            End Get
        End Property
        Public ReadOnly Property DenCognColumn() As System.Data.DataColumn
            Get
                Return dcDenCogn
            End Get
        End Property
        Public ReadOnly Property NomeColumn() As System.Data.DataColumn
            Get
                Return dcNome
            End Get
        End Property
        Public ReadOnly Property SocFidColumn() As System.Data.DataColumn
            Get
                Return dcSocFid
            End Get
        End Property
        Public ReadOnly Property DatNasColumn() As System.Data.DataColumn
            Get
                Return dcDatNas
            End Get
        End Property
        Public ReadOnly Property SessoColumn() As System.Data.DataColumn
            Get
                Return dcSesso
            End Get
        End Property
        Public ReadOnly Property CodComNasColumn() As System.Data.DataColumn
            Get
                Return dcCodComNas
            End Get
        End Property
        Public ReadOnly Property ComNasColumn() As System.Data.DataColumn
            Get
                Return dcComNas
            End Get
        End Property
        Public ReadOnly Property ProNasColumn() As System.Data.DataColumn
            Get
                Return dcProNas
            End Get
        End Property
        ''' <summary>
        ''' PrefColumn, TelColumn and the later TelefonoColumn return three separate fields. Nothing
        ''' in this code copies values between the Tel and Telefono columns, so a value written to
        ''' one is not visible through the other.
        ''' </summary>
        Public ReadOnly Property PrefColumn() As System.Data.DataColumn
            Get
                Return dcPref
            End Get
        End Property
        Public ReadOnly Property TelColumn() As System.Data.DataColumn
            Get
                Return dcTel
            End Get
        End Property
        Public ReadOnly Property CodComResColumn() As System.Data.DataColumn
            Get
                Return dcCodComRes
            End Get
        End Property
        Public ReadOnly Property ComResColumn() As System.Data.DataColumn
            Get
                Return dcComRes
            End Get
        End Property
        Public ReadOnly Property ProResColumn() As System.Data.DataColumn
            Get
                Return dcProRes
            End Get
        End Property
        Public ReadOnly Property CapResColumn() As System.Data.DataColumn
            Get
                Return dcCapRes
            End Get
        End Property
        Public ReadOnly Property IndResColumn() As System.Data.DataColumn
            Get
                Return dcIndRes
            End Get
        End Property
        Public ReadOnly Property PartUtiliColumn() As System.Data.DataColumn
            Get
                Return dcPartUtili
            End Get
        End Property
        Public ReadOnly Property PartPerdColumn() As System.Data.DataColumn
            Get
                Return dcPartPerd
            End Get
        End Property
        Public ReadOnly Property PerdIllColumn() As System.Data.DataColumn
            Get
                Return dcPerdIll
            End Get
        End Property
        Public ReadOnly Property PerdNoCompIllColumn() As System.Data.DataColumn
            Get
                Return dcPerdNoCompIll
            End Get
        End Property
        ''' <summary>
        ''' Each S_ accessor in this run has a Q_ namesake further down, starting at
        ''' Q_PatrNettoColumn. The pairing exists only in the names; no code here ties the two
        ''' columns' values together.
        ''' </summary>
        Public ReadOnly Property S_PatrNettoColumn() As System.Data.DataColumn
            Get
                Return dcS_PatrNetto
            End Get
        End Property
        Public ReadOnly Property S_PerditaColumn() As System.Data.DataColumn
            Get
                Return dcS_Perdita
            End Get
        End Property
        Public ReadOnly Property S_ReddMinColumn() As System.Data.DataColumn
            Get
                Return dcS_ReddMin
            End Get
        End Property
        Public ReadOnly Property S_ReddImpColumn() As System.Data.DataColumn
            Get
                Return dcS_ReddImp
            End Get
        End Property
        Public ReadOnly Property S_EccSociColumn() As System.Data.DataColumn
            Get
                Return dcS_EccSoci
            End Get
        End Property
        Public ReadOnly Property S_RitAccColumn() As System.Data.DataColumn
            Get
                Return dcS_RitAcc
            End Get
        End Property
        Public ReadOnly Property S_RedEstColumn() As System.Data.DataColumn
            Get
                Return dcS_RedEst
            End Get
        End Property
        Public ReadOnly Property S_ImpPagEstColumn() As System.Data.DataColumn
            Get
                Return dcS_ImpPagEst
            End Get
        End Property
        Public ReadOnly Property S_AccVersColumn() As System.Data.DataColumn
            Get
                Return dcS_AccVers
            End Get
        End Property
        Public ReadOnly Property S_AccCedColumn() As System.Data.DataColumn
            Get
                Return dcS_AccCed
            End Get
        End Property
        Public ReadOnly Property S_CreImpFondiColumn() As System.Data.DataColumn
            Get
                Return dcS_CreImpFondi
            End Get
        End Property
        Public ReadOnly Property S_CreImpImpEstColumn() As System.Data.DataColumn
            Get
                Return dcS_CreImpImpEst
            End Get
        End Property
        Public ReadOnly Property S_AltCreImpColumn() As System.Data.DataColumn
            Get
                Return dcS_AltCreImp
            End Get
        End Property
        ''' <summary>
        ''' The accessors whose names end in _S are ordinary members of the S_ run. The suffix
        ''' changes nothing in how they are returned or used.
        ''' </summary>
        Public ReadOnly Property S_RedCFC_SColumn() As System.Data.DataColumn
            Get
                Return dcS_RedCFC_S
            End Get
        End Property
        Public ReadOnly Property S_SalFinCFC_SColumn() As System.Data.DataColumn
            Get
                Return dcS_SalFinCFC_S
            End Get
        End Property
        Public ReadOnly Property S_ImpPagEst_SColumn() As System.Data.DataColumn
            Get
                Return dcS_ImpPagEst_S
            End Get
        End Property
        Public ReadOnly Property S_ImpEstPrec_SColumn() As System.Data.DataColumn
            Get
                Return dcS_ImpEstPrec_S
            End Get
        End Property
        Public ReadOnly Property S_UtDistr_SColumn() As System.Data.DataColumn
            Get
                Return dcS_UtDistr_S
            End Get
        End Property
        Public ReadOnly Property S_ImpUtDistr_SColumn() As System.Data.DataColumn
            Get
                Return dcS_ImpUtDistr_S
            End Get
        End Property
        Public ReadOnly Property S_OnDetrColumn() As System.Data.DataColumn
            Get
                Return dcS_OnDetr
            End Get
        End Property
        Public ReadOnly Property S_RispEneColumn() As System.Data.DataColumn
            Get
                Return dcS_RispEne
            End Get
        End Property
        Public ReadOnly Property S_ZoneSisColumn() As System.Data.DataColumn
            Get
                Return dcS_ZoneSis
            End Get
        End Property
        Public ReadOnly Property S_NoleggioColumn() As System.Data.DataColumn
            Get
                Return dcS_Noleggio
            End Get
        End Property
        Public ReadOnly Property S_CredImpRUColumn() As System.Data.DataColumn
            Get
                Return dcS_CredImpRU
            End Get
        End Property
        Public ReadOnly Property S_ImpAntColumn() As System.Data.DataColumn
            Get
                Return dcS_ImpAnt
            End Get
        End Property
        Public ReadOnly Property S_ImpDiffColumn() As System.Data.DataColumn
            Get
                Return dcS_ImpDiff
            End Get
        End Property
        Public ReadOnly Property S_ReddRidColumn() As System.Data.DataColumn
            Get
                Return dcS_ReddRid
            End Get
        End Property
        Public ReadOnly Property S_PerdRidColumn() As System.Data.DataColumn
            Get
                Return dcS_PerdRid
            End Get
        End Property
        Public ReadOnly Property S_AiutoColumn() As System.Data.DataColumn
            Get
                Return dcS_Aiuto
            End Get
        End Property
        ''' <summary>
        ''' The Q_ counterparts start here. Some Q_ accessors, such as Q_PerdNoComp and
        ''' Q_PerdNoCompAcc, have no S_ twin, so code that walks the two sets in parallel cannot
        ''' assume they have equal counts or the same order.
        ''' </summary>
        Public ReadOnly Property Q_PatrNettoColumn() As System.Data.DataColumn
            Get
                Return dcQ_PatrNetto
            End Get
        End Property
        Public ReadOnly Property Q_PerditaColumn() As System.Data.DataColumn
            Get
                Return dcQ_Perdita
            End Get
        End Property
        Public ReadOnly Property Q_ReddMinColumn() As System.Data.DataColumn
            Get
                Return dcQ_ReddMin
            End Get
        End Property
        Public ReadOnly Property Q_PerdNoCompColumn() As System.Data.DataColumn
            Get
                Return dcQ_PerdNoComp
            End Get
        End Property
        Public ReadOnly Property Q_ReddImpColumn() As System.Data.DataColumn
            Get
                Return dcQ_ReddImp
            End Get
        End Property
        Public ReadOnly Property Q_EccSociColumn() As System.Data.DataColumn
            Get
                Return dcQ_EccSoci
            End Get
        End Property
        Public ReadOnly Property Q_RitAccColumn() As System.Data.DataColumn
            Get
                Return dcQ_RitAcc
            End Get
        End Property
        Public ReadOnly Property Q_RedEstColumn() As System.Data.DataColumn
            Get
                Return dcQ_RedEst
            End Get
        End Property
        Public ReadOnly Property Q_ImpPagEstColumn() As System.Data.DataColumn
            Get
                Return dcQ_ImpPagEst
            End Get
        End Property
        Public ReadOnly Property Q_AccVersColumn() As System.Data.DataColumn
            Get
                Return dcQ_AccVers
            End Get
        End Property
        Public ReadOnly Property Q_AccCedColumn() As System.Data.DataColumn
            Get
                Return dcQ_AccCed
            End Get
        End Property
        Public ReadOnly Property Q_CreImpFondiColumn() As System.Data.DataColumn
            Get
                Return dcQ_CreImpFondi
            End Get
        End Property
        Public ReadOnly Property Q_CreImpImpEstColumn() As System.Data.DataColumn
            Get
                Return dcQ_CreImpImpEst
            End Get
        End Property
        Public ReadOnly Property Q_AltCreImpColumn() As System.Data.DataColumn
            Get
                Return dcQ_AltCreImp
            End Get
        End Property
        Public ReadOnly Property Q_RedCFC_SColumn() As System.Data.DataColumn
            Get
                Return dcQ_RedCFC_S
            End Get
        End Property
        Public ReadOnly Property Q_SalFinCFC_SColumn() As System.Data.DataColumn
            Get
                Return dcQ_SalFinCFC_S
            End Get
        End Property
        Public ReadOnly Property Q_ImpPagEst_SColumn() As System.Data.DataColumn
            Get
                Return dcQ_ImpPagEst_S
            End Get
        End Property
        Public ReadOnly Property Q_ImpEstPrec_SColumn() As System.Data.DataColumn
            Get
                Return dcQ_ImpEstPrec_S
            End Get
        End Property
        Public ReadOnly Property Q_UtDistr_SColumn() As System.Data.DataColumn
            Get
                Return dcQ_UtDistr_S
            End Get
        End Property
        Public ReadOnly Property Q_ImpUtDistr_SColumn() As System.Data.DataColumn
            Get
                Return dcQ_ImpUtDistr_S
            End Get
        End Property
        Public ReadOnly Property Q_OnDetrColumn() As System.Data.DataColumn
            Get
                Return dcQ_OnDetr
            End Get
        End Property
        Public ReadOnly Property Q_RispEneColumn() As System.Data.DataColumn
            Get
                Return dcQ_RispEne
            End Get
        End Property
        Public ReadOnly Property Q_ZoneSisColumn() As System.Data.DataColumn
            Get
                Return dcQ_ZoneSis
            End Get
        End Property
        Public ReadOnly Property Q_NoleggioColumn() As System.Data.DataColumn
            Get
                Return dcQ_Noleggio
            End Get
        End Property
        Public ReadOnly Property Q_CredImpRUColumn() As System.Data.DataColumn
            Get
                Return dcQ_CredImpRU
            End Get
        End Property
        ''' <summary>
        ''' PerdRidPatrColumn, DisallColumn and PerdAccColumn sit among the Q_ accessors, but their
        ''' property names have no prefix. Selecting accessors by the "Q_" name prefix would leave
        ''' these three out.
        ''' </summary>
        Public ReadOnly Property PerdRidPatrColumn() As System.Data.DataColumn
            Get
                Return dcPerdRidPatr
            End Get
        End Property
        Public ReadOnly Property DisallColumn() As System.Data.DataColumn
            Get
                Return dcDisall
            End Get
        End Property
        ''' <summary>
        ''' Q_ImpAnt, Q_ImpDiff, Q_ReddRid and Q_PerdRid come after PerdRidPatr and Disall, apart
        ''' from the rest of the Q_ group. Their S_ namesakes sit inside the S_ run.
        ''' </summary>
        Public ReadOnly Property Q_ImpAntColumn() As System.Data.DataColumn
            Get
                Return dcQ_ImpAnt
            End Get
        End Property
        Public ReadOnly Property Q_ImpDiffColumn() As System.Data.DataColumn
            Get
                Return dcQ_ImpDiff
            End Get
        End Property
        Public ReadOnly Property Q_ReddRidColumn() As System.Data.DataColumn
            Get
                Return dcQ_ReddRid
            End Get
        End Property
        Public ReadOnly Property Q_PerdRidColumn() As System.Data.DataColumn
            Get
                Return dcQ_PerdRid
            End Get
        End Property
        Public ReadOnly Property PerdAccColumn() As System.Data.DataColumn
            Get
                Return dcPerdAcc
            End Get
        End Property
        Public ReadOnly Property Q_PerdNoCompAccColumn() As System.Data.DataColumn
            Get
                Return dcQ_PerdNoCompAcc
            End Get
        End Property
        Public ReadOnly Property Q_AiutoColumn() As System.Data.DataColumn
            Get
                Return dcQ_Aiuto
            End Get
        End Property
        Public ReadOnly Property CategIVSColumn() As System.Data.DataColumn
            Get
                Return dcCategIVS
            End Get
        End Property
        ''' <summary>
        ''' From here on, the S_ and Q_ accessors appear mostly as adjacent pairs rather than as two
        ''' separate blocks. A few unprefixed accessors, such as PassCreditiRUColumn and
        ''' CreaFro740Column, are mixed in between.
        ''' </summary>
        Public ReadOnly Property S_AltCreAbrColumn() As System.Data.DataColumn
            Get
                Return dcS_AltCreAbr
            End Get
        End Property
        Public ReadOnly Property Q_AltCreAbrColumn() As System.Data.DataColumn
            Get
                Return dcQ_AltCreAbr
            End Get
        End Property
        Public ReadOnly Property PassCreditiRUColumn() As System.Data.DataColumn
            Get
                Return dcPassCreditiRU
            End Get
        End Property
        Public ReadOnly Property CreaFro740Column() As System.Data.DataColumn
            Get
                Return dcCreaFro740
            End Get
        End Property
        Public ReadOnly Property S_AceUtilColumn() As System.Data.DataColumn
            Get
                Return dcS_AceUtil
            End Get
        End Property
        Public ReadOnly Property S_AceUtilRidColumn() As System.Data.DataColumn
            Get
                Return dcS_AceUtilRid
            End Get
        End Property
        Public ReadOnly Property Q_AceUtilColumn() As System.Data.DataColumn
            Get
                Return dcQ_AceUtil
            End Get
        End Property
        Public ReadOnly Property Q_AceUtilRidColumn() As System.Data.DataColumn
            Get
                Return dcQ_AceUtilRid
            End Get
        End Property
        Public ReadOnly Property S_AiutoRidColumn() As System.Data.DataColumn
            Get
                Return dcS_AiutoRid
            End Get
        End Property
        Public ReadOnly Property Q_AiutoRidColumn() As System.Data.DataColumn
            Get
                Return dcQ_AiutoRid
            End Get
        End Property
        Public ReadOnly Property S_NoleggioRidColumn() As System.Data.DataColumn
            Get
                Return dcS_NoleggioRid
            End Get
        End Property
        Public ReadOnly Property Q_NoleggioRidColumn() As System.Data.DataColumn
            Get
                Return dcQ_NoleggioRid
            End Get
        End Property
        Public ReadOnly Property S_PlusDetColumn() As System.Data.DataColumn
            Get
                Return dcS_PlusDet
            End Get
        End Property
        Public ReadOnly Property Q_PlusDetColumn() As System.Data.DataColumn
            Get
                Return dcQ_PlusDet
            End Get
        End Property
        Public ReadOnly Property S_StartUpColumn() As System.Data.DataColumn
            Get
                Return dcS_StartUp
            End Get
        End Property
        Public ReadOnly Property Q_StartUpColumn() As System.Data.DataColumn
            Get
                Return dcQ_StartUp
            End Get
        End Property
        Public ReadOnly Property S_StartUpResColumn() As System.Data.DataColumn
            Get
                Return dcS_StartUpRes
            End Get
        End Property
        Public ReadOnly Property Q_StartUpResColumn() As System.Data.DataColumn
            Get
                Return dcQ_StartUpRes
            End Get
        End Property
        Public ReadOnly Property S_StartUpVocSocColumn() As System.Data.DataColumn
            Get
                Return dcS_StartUpVocSoc
            End Get
        End Property
        Public ReadOnly Property Q_StartUpVocSocColumn() As System.Data.DataColumn
            Get
                Return dcQ_StartUpVocSoc
            End Get
        End Property
        Public ReadOnly Property S_ErogPartitiColumn() As System.Data.DataColumn
            Get
                Return dcS_ErogPartiti
            End Get
        End Property
        Public ReadOnly Property Q_ErogPartitiColumn() As System.Data.DataColumn
            Get
                Return dcQ_ErogPartiti
            End Get
        End Property
        Public ReadOnly Property S_CreRivAttiColumn() As System.Data.DataColumn
            Get
                Return dcS_CreRivAtti
            End Get
        End Property
        Public ReadOnly Property Q_CreRivAttiColumn() As System.Data.DataColumn
            Get
                Return dcQ_CreRivAtti
            End Get
        End Property
        Public ReadOnly Property S_StartUpRidColumn() As System.Data.DataColumn
            Get
                Return dcS_StartUpRid
            End Get
        End Property
        Public ReadOnly Property Q_StartUpRidColumn() As System.Data.DataColumn
            Get
                Return dcQ_StartUpRid
            End Get
        End Property
        Public ReadOnly Property S_StartUpResRidColumn() As System.Data.DataColumn
            Get
                Return dcS_StartUpResRid
            End Get
        End Property
        Public ReadOnly Property Q_StartUpResRidColumn() As System.Data.DataColumn
            Get
                Return dcQ_StartUpResRid
            End Get
        End Property
        Public ReadOnly Property S_PlusDetRidColumn() As System.Data.DataColumn
            Get
                Return dcS_PlusDetRid
            End Get
        End Property
        Public ReadOnly Property Q_PlusDetRidColumn() As System.Data.DataColumn
            Get
                Return dcQ_PlusDetRid
            End Get
        End Property
        Public ReadOnly Property S_ReddZFUColumn() As System.Data.DataColumn
            Get
                Return dcS_ReddZFU
            End Get
        End Property
        Public ReadOnly Property Q_ReddZFUColumn() As System.Data.DataColumn
            Get
                Return dcQ_ReddZFU
            End Get
        End Property
        Public ReadOnly Property S_VeicEleColumn() As System.Data.DataColumn
            Get
                Return dcS_VeicEle
            End Get
        End Property
        Public ReadOnly Property Q_VeicEleColumn() As System.Data.DataColumn
            Get
                Return dcQ_VeicEle
            End Get
        End Property
        Public ReadOnly Property S_CampioneItaColumn() As System.Data.DataColumn
            Get
                Return dcS_CampioneIta
            End Get
        End Property
        Public ReadOnly Property Q_CampioneItaColumn() As System.Data.DataColumn
            Get
                Return dcQ_CampioneIta
            End Get
        End Property
        Public ReadOnly Property S_ZESColumn() As System.Data.DataColumn
            Get
                Return dcS_ZES
            End Get
        End Property
        Public ReadOnly Property Q_ZESColumn() As System.Data.DataColumn
            Get
                Return dcQ_ZES
            End Get
        End Property
        Public ReadOnly Property S_RecImpSosColumn() As System.Data.DataColumn
            Get
                Return dcS_RecImpSos
            End Get
        End Property
        Public ReadOnly Property Q_RecImpSosColumn() As System.Data.DataColumn
            Get
                Return dcQ_RecImpSos
            End Get
        End Property
        Public ReadOnly Property S_ElimBarrColumn() As System.Data.DataColumn
            Get
                Return dcS_ElimBarr
            End Get
        End Property
        Public ReadOnly Property Q_ElimBarrColumn() As System.Data.DataColumn
            Get
                Return dcQ_ElimBarr
            End Get
        End Property
        Public ReadOnly Property RagSocColumn() As System.Data.DataColumn
            Get
                Return dcRagSoc
            End Get
        End Property
        ''' <summary>
        ''' FindByKey takes Sys_NumArc as a String and puts it fourth in its key array. Values
        ''' compared against this column through that method therefore arrive as text.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
        ''' <summary>
        ''' FindByKey also takes Sys_Identity and Sys_NumArc as bridator last two arguments.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        ''' <summary>
        ''' Sys_NumDic is not one of FindByKey's arguments, unlike Sys_NumArc and Sys_Identity, so
        ''' it plays no part in lookups through that method.
        ''' </summary>
        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property
        ''' <summary>
        ''' The order of properties in this region says nothing about the columns' Ordinal
        ''' positions. Where position matters, read Ordinal from the returned column.
        ''' </summary>
        Public ReadOnly Property S_RecACEInnColumn() As System.Data.DataColumn
            Get
                Return dcS_RecACEInn
            End Get
        End Property
        Public ReadOnly Property Q_RecACEInnColumn() As System.Data.DataColumn
            Get
                Return dcQ_RecACEInn
            End Get
        End Property
        Public ReadOnly Property TelefonoColumn() As System.Data.DataColumn
            Get
                Return dcTelefono
            End Get
        End Property
#End Region

        ''' <summary>
        ''' Rows.Count is read again on each call, so the value follows adds and removals
        ''' immediately. Together with Item, it supports an index loop from 0 to Count - 1.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges runs, so this can be
                ' larger than the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Because this is the Default property, table(i) in VB calls it directly. The cast never
        ''' meets a row of another class: Rows.Add refuses rows that belong to another table, and
        ''' NewRowFromBuilder makes every row here a _760_125Row. Reading the typed properties of a
        ''' returned row in Deleted state throws, because that row has no current values.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_125Row
            Get
                ' The index is zero-based against Rows; an index outside 0 to Count - 1 throws
                ' instead of returning Nothing.
                Return CType(Me.Rows(index), _760_125Row)
            End Get
        End Property

        ''' <summary>
        ''' Callers receive a plain DataTable reference and must cast it back to _760_125DataTable
        ''' to reach the typed members.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable

            ' DataTable.Clone copies the schema and constraints but no rows, and creates the copy
            ' as this same typed class, so the cast holds.
            Dim cln As _760_125DataTable = CType(MyBase.Clone(), _760_125DataTable)
            ' InitVars runs on the copy before it is handed out, so any state it sets up refers to
            ' the copy's own columns and not to the source table's.
            cln.InitVars()
            ' The returned copy starts with no rows; ImportRow or Merge is needed to fill it.
            ' DataColumn objects taken from the source table cannot index the copy's rows.
            Return cln

        End Function

        ''' <summary>
        ''' Use this and not a plain DataRow constructor; rows must come from this table's builder
        ''' to carry bridator schema.
        ''' </summary>
        Public Function New_760_125Row() As _760_125Row

            ' NewRow builds the row through NewRowFromBuilder, so the result is a _760_125Row. It
            ' is detached: it takes the table's schema but is not in Rows until Add_760_125Row is
            ' called.
            Return Me.NewRow

        End Function

        ''' <summary>
        ''' After this call the row is Detached and holds no data, so reading any of its typed
        ''' properties throws RowNotInTableException. Passing a row that is not in this table makes
        ''' Rows.Remove throw.
        ''' </summary>
        Public Sub Remove_760_125Row(ByVal row As _760_125Row)

            ' Rows.Remove takes the row out of the collection outright instead of marking it
            ' Deleted. A later update against a data source therefore gets no delete for it; use
            ' the row's Delete method when the removal must be persisted.
            Me.Rows.Remove(row)

        End Sub

        ''' <summary>
        ''' Call this for a row made by New_760_125Row, or it stays outside the table's rows.
        ''' </summary>
        Public Sub Add_760_125Row(ByVal row As _760_125Row)

            ' Adding fails with an exception if another row already has the same primary key
            ' values, or if the row already belongs to a table.
            Me.Rows.Add(row)

        End Sub

#Region " IEnumerable "

        ''' <summary>
        ''' The items come back as untyped DataRow references. A For Each loop therefore needs its
        ''' variable declared as _760_125Row to use the typed properties. Reading those properties
        ''' on a Deleted row throws DeletedRowInaccessibleException, so check RowState first.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            ' The enumerator yields untyped DataRow references in collection order, including rows
            ' in Deleted state. Adding or removing rows while enumerating makes it throw.
            Return Me.Rows.GetEnumerator

        End Function

#End Region

        ''' <summary>
        ''' DataTable calls this whenever it creates a row, which is why NewRow and the Item indexer
        ''' can cast to _760_125Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow

            ' A new row object is made on every call. The builder is passed unchanged to the row's
            ' Friend constructor, which needs it before it can read Me.Table.
            Return New _760_125Row(builder)

        End Function

        ''' <summary>
        ''' This must name the same class that NewRowFromBuilder creates, so that DataTable's
        ''' internal row handling agrees with the rows it actually holds.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type

            ' GetType resolves at compile time to the same class that NewRowFromBuilder
            ' instantiates. Renaming one without the other would break the agreement described
            ' above.
            Return GetType(_760_125Row)

        End Function

        ''' <summary>
        ''' A row is identified by all five parts together. Matching on a subset is not possible
        ''' with this method.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _760_125Row

            ' VB array bounds are inclusive, so keys(4) holds five elements, one for each key part
            ' below.
            Dim keys(4) As Object
            ' Position 0 must match the first primary key column. The string parts are compared
            ' using the table's CaseSensitive and Locale settings, so with CaseSensitive set to
            ' False, "abc" and "ABC" find the same row.
            keys(0) = ChiavePadreDic
            keys(1) = ChiavePadreCustom
            keys(2) = ChiaveCustom
            ' Key parts are compared as the values stand. FindByKey does no defaulting of its own,
            ' so an empty string is a distinct key value and is not treated as a missing part.
            keys(3) = Sys_NumArc
            ' Sys_Identity is boxed as Int32. The lookup compares it against the key column's
            ' type, so that column is expected to hold 32-bit integers.
            keys(4) = Sys_Identity
            ' Rows.Find matches the array positionally against the table's primary key columns, so
            ' this order must match the key definition. It returns Nothing when no row matches,
            ' and throws if the table has no primary key or the key has a different number of
            ' columns.
            Return CType(Me.Rows.Find(keys), _760_125Row)

        End Function

    End Class

    ''' <summary>
    '''Represents strongly named DataRow class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_125Row
        Inherits DataRowBase

        ''' <summary>
        ''' Friend scope keeps this constructor out of reach outside the assembly. Within it,
        ''' NewRowFromBuilder is the path shown here that supplies the builder.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)

            MyBase.New(rb)
            ' Me.Table is already set by the DataRowBuilder at this point. A row therefore always
            ' refers to the table that created it, even after being removed from it.
            Me.dt760_125 = CType(Me.Table, _760_125DataTable)

        End Sub

        ''' <summary>
        ''' Every property in this class pairs a getter built on a GetField helper with a setter
        ''' that calls SetField, both keyed by the same column. Calcolo is the only property that
        ''' checks its input before writing.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' Every accessor in this class reads and writes through the column object taken
                ' from the table, and also passes the column name. Value conversion and the
                ' handling of empty fields happen in the base class helpers.
                Return GetFieldString(Me(dt760_125.FLAGColumn), dt760_125.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Me(column), the first argument, is read before SetField runs. A setter on a
                ' Deleted or removed row therefore throws at that read, before anything is
                ' written.
                SetField(Me(dt760_125.FLAGColumn), Value, dt760_125.FLAGColumn.ColumnName)

            End Set
        End Property
        ''' <summary>
        ''' The value is typed as String on both sides. No format is parsed or checked in this
        ''' property, so whatever text is assigned reaches SetField unchanged.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_125.DatVarColumn), dt760_125.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_125.DatVarColumn), Value, dt760_125.DatVarColumn.ColumnName)

            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_125.OraVarColumn), dt760_125.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_125.OraVarColumn), Value, dt760_125.OraVarColumn.ColumnName)

            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_125.FlagEditColumn), dt760_125.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_125.FlagEditColumn), Value, dt760_125.FlagEditColumn.ColumnName)

            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                ' FindByKey also takes ChiavePadreDic, ChiavePadreCustom and ChiaveCustom.
                ' Changing these on a row already in the table changes which arguments will find
                ' it.
                Return GetFieldString(Me(dt760_125.ChiavePadreDicColumn), dt760_125.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' If these columns form the table's primary key, as FindByKey's key array assumes,
                ' a value that duplicates another row's key makes the write throw a
                ' ConstraintException while constraints are enforced.
                SetField(Me(dt760_125.ChiavePadreDicColumn), Value, dt760_125.ChiavePadreDicColumn.ColumnName)

            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_125.ChiavePadreCustomColumn), dt760_125.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_125.ChiavePadreCustomColumn), Value, dt760_125.ChiavePadreCustomColumn.ColumnName)

            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_125.ChiaveCustomColumn), dt760_125.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_125.ChiaveCustomColumn), Value, dt760_125.ChiaveCustomColumn.ColumnName)

            End Set
        End Property
        ''' <summary>
        ''' KeyCodFis is not one of FindByKey's arguments, so changing it never affects which key
        ''' arguments find this row.
        ''' </summary>
        Public Property KeyCodFis() As String
            Get
                Return GetFieldString(Me(dt760_125.KeyCodFisColumn), dt760_125.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_125.KeyCodFisColumn), Value, dt760_125.KeyCodFisColumn.ColumnName)

            End Set
        End Property
        ''' <summary>
        ''' Example: assigning 10 gives "10", which is not a substring of "0|1", so the message box
        ''' is shown and nothing is written. Assigning 1 gives "1", found at index 2 of "0|1", so
        ''' SetField stores 1.
        ''' </summary>
        Public Property Calcolo() As Short
            Get
                ' The stored value is read as a Short. Only the setter enforces the 0 or 1 rule,
                ' so data loaded into the table by other means is returned as it stands.
                Return GetFieldShort(Me(dt760_125.CalcoloColumn), dt760_125.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Short.ToString yields only digits and an optional minus sign, so the only
                ' strings it can give that occur inside "0|1" are "0" and "1". Any other value,
                ' such as 2 or -1, takes the rejection branch.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A rejected value only raises a modal message box. The setter then returns
                    ' normally and the column keeps bridator previous value, so a caller can tell the
                    ' assignment was refused only by reading Calcolo back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_125", Value.ToString))
                Else
                    ' This is reached only for 0 or 1, so the column is never written with any
                    ' other value through this property.
                    SetField(Me(dt760_125.CalcoloColumn), Value, dt760_125.CalcoloColumn.ColumnName)
                End If

            End Set
        End Property
        ''' <summary>
        ''' CodAna, DatVarAna and OraVarAna use the same DataColumn objects that the table's
        ''' CodAnaColumn, DatVarAnaColumn and OraVarAnaColumn return. A value written through one
        ''' path is visible through the other. The row property returns it after the base helper's
        ''' conversion, while indexing with the column gives the raw stored object.
        ''' </summary>
        Public Property CodAna() As String
            Get
                Return GetFieldString(Me(dt760_125.CodAnaColumn), dt760_125.CodAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_125.CodAnaColumn), Value, dt760_125.CodAnaColumn.ColumnName)

            End Set
        End Property
        Public Property DatVarAna() As String
            Get
                Return GetFieldString(Me(dt760_125.DatVarAnaColumn), dt760_125.DatVarAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_125.DatVarAnaColumn), Value, dt760_125.DatVarAnaColumn.ColumnName)

            End Set
        End Property
        ''' <summary>
        ''' Like the other String properties, this one takes no action of its own on empty input.
        ''' What an empty or Nothing value becomes in the column is decided by SetField, so check
        ''' that helper before relying on a particular stored form.
        ''' </summary>
        Public Property OraVarAna() As String
            Get
                Return GetFieldString(Me(dt760_125.OraVarAnaColumn), dt760_125.OraVarAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_125.OraVarAnaColumn), Value, dt760_125.OraVarAnaColumn.ColumnName)

            End Set
        End Property
#Region " Data Structure "

#End Region

    End Class

End Class
