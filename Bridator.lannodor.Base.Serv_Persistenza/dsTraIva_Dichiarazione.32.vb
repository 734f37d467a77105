Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

#Region "DataTable"

    Partial Public Class _IVA_017Row
        Inherits DataRowBase

        ''' <summary>
        ''' The parameterless F70 always passes False as the last argument of GetFieldlong. Callers
        ''' that need the other setting use the read-only overload below, and all writes go through
        ''' this property.
        ''' </summary>
        Public Property F70() As Long
            Get
                ' The getter reads dtIVA_017 twice, once for the column object and once for its
                ' name, so dtIVA_017 has to be assigned before the first read. Me(column) is the
                ' DataRow indexer taking a DataColumn, and it hands GetFieldlong the raw cell
                ' value, which can be DBNull. The column name goes in as the second argument.
                Return GetFieldlong(Me(dtIVA_017.F70Column), dtIVA_017.F70Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField gets the current cell value through the same Me(column) expression the
                ' getter uses, then the new Long, then the column name. The name sits third here
                ' but second in GetFieldlong, so check the argument order when copying one call
                ' into the other.
                SetField(Me(dtIVA_017.F70Column), Value, dtIVA_017.F70Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is a read-only overload. The caller's flag reaches GetFieldlong unchanged, and
        ''' since there is no setter, a value read with True cannot be written back through this
        ''' form.
        ''' </summary>
        Public ReadOnly Property F70(ByVal bolNegative As Boolean) As Long
            Get
                ' The call has the same shape as the parameterless getter. F70(False) therefore
                ' returns the same value as F70, and only F70(True) can differ.
                Return GetFieldlong(Me(dtIVA_017.F70Column), dtIVA_017.F70Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F71 follows the same pattern as F70: False is fixed here, and the caller's flag is used
        ''' only in the read-only overload.
        ''' </summary>
        Public Property F71() As Long
            Get
                ' F70 and F71 differ only in the column object and the name taken from dtIVA_017.
                ' A change to how one of them reads or writes needs the same edit in the other, or
                ' the two amounts will behave differently.
                Return GetFieldlong(Me(dtIVA_017.F71Column), dtIVA_017.F71Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This is the only way the row class writes F71, because the overload taking a
                ' flag has no setter. The value goes through SetField with the column name third,
                ' as in F70.
                SetField(Me(dtIVA_017.F71Column), Value, dtIVA_017.F71Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic tells this overload from F71 by its argument list. Any call written as
        ''' F71(flag) binds here, and because the property is ReadOnly it cannot be the target of an
        ''' assignment.
        ''' </summary>
        Public ReadOnly Property F71(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag goes straight through as the third argument. F71(False) and
                ' F71 therefore give the same result.
                Return GetFieldlong(Me(dtIVA_017.F71Column), dtIVA_017.F71Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Sys_ keys use the same base helpers as the amounts but take no negative flag.
        ''' GetFieldString reads the string key and GetFieldInt reads the two integer ones.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                ' GetFieldString takes the cell value and the column name only, so there are two
                ' arguments here against three for the Long getters. Sys_NumArc is typed String
                ' while the other two Sys_ values are Integer, and code that builds or compares
                ' these identifiers has to handle both types.
                Return GetFieldString(Me(dtIVA_017.Sys_NumArcColumn), dtIVA_017.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The String goes to SetField as it is, including Nothing. Nothing is converted or
                ' trimmed in this property.
                SetField(Me(dtIVA_017.Sys_NumArcColumn), Value, dtIVA_017.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_Identity has the same shape as Sys_NumDic below: an Integer read through GetFieldInt
        ''' and written through SetField. Any conversion from the type stored in the column happens
        ''' inside GetFieldInt, not here.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dtIVA_017.Sys_IdentityColumn), dtIVA_017.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dtIVA_017.Sys_IdentityColumn), Value, dtIVA_017.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Only the column taken from dtIVA_017 separates this property from Sys_Identity, so
        ''' copying one into the other means changing all three dtIVA_017 references.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dtIVA_017.Sys_NumDicColumn), dtIVA_017.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dtIVA_017.Sys_NumDicColumn), Value, dtIVA_017.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The relation is found by bridator name IVA_001IVA_017 on every get and set, so renaming it
        ''' breaks this property only at run time. GetParentRow returns Nothing when the row has no
        ''' parent, and the cast then gives Nothing as well.
        ''' </summary>
        Public Property _IVA_001RowParent() As _IVA_001Row
            Get
                ' GetParentRow returns a plain DataRow. CType to _IVA_001Row works only when the
                ' parent table builds its rows as _IVA_001Row, and with any other row class the
                ' cast throws InvalidCastException. The relation is looked up again through
                ' Me.Table on every read.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("IVA_001IVA_017")), _IVA_001Row)
            End Get
            Set(ByVal value As _IVA_001Row)
                ' SetParentRow writes the key of value into this row's child columns of the
                ' relation. The new parent has to belong to the same DataSet, or the call throws.
                Me.SetParentRow(value, Me.Table.ParentRelations("IVA_001IVA_017"))
            End Set
        End Property

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _IVA_019DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' There is one private DataColumn field per column of IVA_019, each named dc followed by
        ''' the exact column name. A new column needs both a field here and a matching lookup in
        ''' InitVars, or bridator field stays Nothing.
        ''' </summary>
        Private dcFLAG As DataColumn
        ''' <summary>
        ''' The fields are declared in the same order as the lookups in InitVars, from FLAG first to
        ''' Sys_NumDic last. Adding a column at the same place in both lists keeps them easy to
        ''' compare line by line.
        ''' </summary>
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcForzaDati As DataColumn
        ''' <summary>
        ''' CalcL, like the other Calc-prefixed columns (CalcL10, CalcL11, CalcL36, CalcX3, CalcL12,
        ''' Calc_SezInt), sits beside the value columns that share its suffix. The table code here
        ''' treats it like any other column: one field and one lookup by name.
        ''' </summary>
        Private dcCalcL As DataColumn
        Private dcL1 As DataColumn
        Private dcL2 As DataColumn
        Private dcL3 As DataColumn
        Private dcL4 As DataColumn
        Private dcL8 As DataColumn
        ''' <summary>
        ''' L8_DiCuiCred, L8_DaIvaAnnoPrec and later L8_DaSocIvaGruppo are separate columns from L8.
        ''' Each one has its own field and its own lookup, so editing one lookup string never
        ''' touches the others.
        ''' </summary>
        Private dcL8_DiCuiCred As DataColumn
        Private dcL8_DaIvaAnnoPrec As DataColumn
        Private dcL9daVH As DataColumn
        Private dcL9Altro As DataColumn
        Private dcL9 As DataColumn
        Private dcCalcL10 As DataColumn
        Private dcL10 As DataColumn
        Private dcCalcL11 As DataColumn
        Private dcL11c1 As DataColumn
        Private dcL11c2 As DataColumn
        Private dcL20 As DataColumn
        Private dcL21 As DataColumn
        Private dcL22 As DataColumn
        Private dcL23 As DataColumn
        Private dcL24 As DataColumn
        Private dcL25 As DataColumn
        Private dcL26 As DataColumn
        Private dcL27 As DataColumn
        Private dcL28 As DataColumn
        Private dcL29 As DataColumn
        ''' <summary>
        ''' The L30 family (L30IvaPerDaCont, FlagL30Dovuta, L30Dovuta, L30Versata, L30RicComunica,
        ''' L30) is declared together. L30IvaPerCartPag is the exception: it is declared much
        ''' further down, next to the later additions, and its lookup in InitVars sits in the
        ''' matching later position.
        ''' </summary>
        Private dcL30IvaPerDaCont As DataColumn
        Private dcFlagL30Dovuta As DataColumn
        Private dcL30Dovuta As DataColumn
        Private dcL30Versata As DataColumn
        Private dcL30RicComunica As DataColumn
        Private dcL30 As DataColumn
        Private dcL31 As DataColumn
        Private dcTotDeb As DataColumn
        Private dcTotCre As DataColumn
        Private dcTotIvaCre As DataColumn
        Private dcL32 As DataColumn
        Private dcL33 As DataColumn
        Private dcL34 As DataColumn
        Private dcL35 As DataColumn
        Private dcL36 As DataColumn
        Private dcCalcL36 As DataColumn
        Private dcL37 As DataColumn
        Private dcL38 As DataColumn
        Private dcL39 As DataColumn
        Private dcL40 As DataColumn
        Private dcL41c1 As DataColumn
        Private dcL41c2 As DataColumn
        ''' <summary>
        ''' X-prefixed columns start here and run through X8. The X4 group alone holds more than a
        ''' dozen related columns, and each is reached only through its own field.
        ''' </summary>
        Private dcX1Iva As DataColumn
        Private dcX2DiCui As DataColumn
        Private dcX2 As DataColumn
        Private dcCalcX3 As DataColumn
        Private dcX3ImpVers As DataColumn
        Private dcX3EccVers As DataColumn
        Private dcX4 As DataColumn
        Private dcX4DiCui As DataColumn
        Private dcX4Causale As DataColumn
        Private dcX4ContrAmm As DataColumn
        Private dcX4ImpostaOpDicui As DataColumn
        Private dcX4ImpArt17ter_daCont As DataColumn
        Private dcX4EsoneroGara As DataColumn
        Private dcX4AttSoc As DataColumn
        Private dcX4Interpello As DataColumn
        Private dcX4Firma As DataColumn
        Private dcX4a As DataColumn
        Private dcX4b As DataColumn
        Private dcX4c As DataColumn
        Private dcX5 As DataColumn
        ''' <summary>
        ''' CreF24, NoCreIva, FlagCreVY and CreVY each back one column. A flag column such as
        ''' FlagCreVY is a separate field from the value column it sits next to, with its own
        ''' lookup.
        ''' </summary>
        Private dcCreF24 As DataColumn
        Private dcNoCreIva As DataColumn
        Private dcFlagCreVY As DataColumn
        Private dcCreVY As DataColumn
        Private dcX6CodFis As DataColumn
        Private dcX6 As DataColumn
        Private dcX7 As DataColumn
        Private dcX8 As DataColumn
        Private dcIndAffEcoAnnoPrec As DataColumn
        Private dcVersamento As DataColumn
        Private dcModVersamento As DataColumn
        Private dcDataVerDatInt As DataColumn
        Private dcDataPresDichInt As DataColumn
        Private dcDataVerDat As DataColumn
        Private dcDatPresenta As DataColumn
        Private dcF31_Studi_Int As DataColumn
        Private dcF32_Studi_Int As DataColumn
        Private dcF33_Studi_Int As DataColumn
        Private dcF35A_Studi_Int As DataColumn
        Private dcF35B_Studi_Int As DataColumn
        ''' <summary>
        ''' Columns ending in _Int are distinct from their unsuffixed namesakes; dcL1_Int and dcL1,
        ''' for example, point at different DataColumn objects. Because each lookup matches the
        ''' whole name, renaming one column leaves the other's field untouched.
        ''' </summary>
        Private dcE24c1_Int As DataColumn
        Private dcE26_Int As DataColumn
        Private dcE30_Int As DataColumn
        Private dcE31_Int As DataColumn
        Private dcE34_Int As DataColumn
        Private dcE35_Int As DataColumn
        Private dcE38_Int As DataColumn
        Private dcE38_1_Int As DataColumn
        Private dcE40_Int As DataColumn
        Private dcF25_Int As DataColumn
        Private dcF27c1_Int As DataColumn
        Private dcF55_Int As DataColumn
        Private dcF_TotImp_Int As DataColumn
        Private dcL1_Int As DataColumn
        Private dcL2_Int As DataColumn
        Private dcL3_Int As DataColumn
        Private dcL4_Int As DataColumn
        Private dcL3DebDaInt As DataColumn
        Private dcL4CreDaInt As DataColumn
        Private dcG1_10_Int As DataColumn
        Private dcDicOrig As DataColumn
        ''' <summary>
        ''' X1Iva_Orig and X2_Orig are separate columns from X1Iva and X2, and X1Iva_Int is yet
        ''' another. Three fields can therefore exist for one base name, each filled by its own
        ''' lookup.
        ''' </summary>
        Private dcX1Iva_Orig As DataColumn
        Private dcX2_Orig As DataColumn
        Private dcCalc_SezInt As DataColumn
        Private dcX1Iva_Int As DataColumn
        Private dcDatPresenta_Int As DataColumn
        Private dcDataVer As DataColumn
        Private dcNumVer As DataColumn
        Private dcRiporto1 As DataColumn
        ''' <summary>
        ''' The purchase and operation totals come in pairs, such as TotAcq with TotAcqImp and
        ''' TotOpAttive with TotOpAttiveImp. Every member of a pair needs both its field and its
        ''' lookup when columns are added or removed.
        ''' </summary>
        Private dcTotAcq As DataColumn
        Private dcTotAcqImp As DataColumn
        Private dcFlagAcqBeniAmm As DataColumn
        Private dcAcqBeniAmm As DataColumn
        Private dcAcqBeniAmmImp As DataColumn
        Private dcTotAcqNetti As DataColumn
        Private dcTotAcqNettiImp As DataColumn
        Private dcTotOpAttive As DataColumn
        Private dcTotOpAttiveImp As DataColumn
        Private dcCesBeniAmm As DataColumn
        Private dcCesBeniAmmImp As DataColumn
        Private dcOpEffNormaArt17 As DataColumn
        Private dcTotOpAttNette As DataColumn
        Private dcTotOpAttNetteImp As DataColumn
        Private dcAliMediaAcq As DataColumn
        Private dcAliMediaOpEff As DataColumn
        Private dcAliMediaMagg As DataColumn
        Private dcRiporto2 As DataColumn
        Private dcAmmOpNoImpon As DataColumn
        Private dcAmmOpEff As DataColumn
        Private dcPercentuale As DataColumn
        Private dcImpBeniAmmAnnua As DataColumn
        Private dcImpBeniAmmPrec As DataColumn
        Private dcImpBeniStudi As DataColumn
        Private dcOpNoSoggEstero As DataColumn
        Private dcRiporto3 As DataColumn
        Private dcIvaOpNoImp As DataColumn
        Private dcIvaOpNoImpPrec As DataColumn
        Private dcR3 As DataColumn
        Private dcR4 As DataColumn
        Private dcEccDetrAnnua As DataColumn
        ''' <summary>
        ''' R5_c1, R5_c2 and R5_c3 are three separate columns whose names differ only in the suffix,
        ''' so a typo in any lookup string quietly points the field at nothing.
        ''' </summary>
        Private dcR5_c1 As DataColumn
        Private dcR5_c2 As DataColumn
        Private dcR5_c3 As DataColumn
        Private dcNoCreIvaContF24 As DataColumn
        Private dcCalcL12 As DataColumn
        Private dcL12c1 As DataColumn
        Private dcL12c2 As DataColumn
        Private dcL8_DaSocIvaGruppo As DataColumn
        Private dcL30IvaPerCartPag As DataColumn
        Private dcVariazioneVers As DataColumn
        Private dcDatCessazione As DataColumn
        Private dcContrPeriodiDiv As DataColumn
        Private dcIvaGruppo As DataColumn
        ''' <summary>
        ''' The monthly credit and debit columns, the totals and the advance-payment columns that
        ''' follow were declared as one block. Their InitVars lookups form a matching block in the
        ''' same order.
        ''' </summary>
        Private dcCreditoDicembre As DataColumn
        Private dcDebitoOttobre As DataColumn
        Private dcDebitoNovembre As DataColumn
        Private dcDebitoDicembre As DataColumn
        Private dcTotaleMensili As DataColumn
        Private dcIvaDebito As DataColumn
        Private dcAccontoIvaDovuto As DataColumn
        Private dcLiqPeriodiche As DataColumn
        Private dcImpAcconto_Flag As DataColumn
        Private dcImpAcconto As DataColumn
        Private dcSpecialiCreditiRes As DataColumn
        Private dcTotaleAcconto As DataColumn
        Private dcSpecialiCreditiUti As DataColumn
        Private dcTotaleAccontoDaVers As DataColumn
        ''' <summary>
        ''' Columns whose names end in _Flag (X4ImpostaDiCui_Flag, DataVerDatInt_Flag,
        ''' DataVerDat_Flag, and ImpAcconto_Flag above) are separate from the value columns they are
        ''' named after, and each is looked up under its full name.
        ''' </summary>
        Private dcX4ImpostaDiCui_Flag As DataColumn
        Private dcMediaIndiciISA As DataColumn
        Private dcFlagCesBeniAmm As DataColumn
        Private dcDatAccoglimentoDich As DataColumn
        Private dcDataVerDatInt_Flag As DataColumn
        Private dcDataVerDat_Flag As DataColumn
        Private dcF24_Studi_Int As DataColumn
        Private dcF25_Studi_c1_Int As DataColumn
        Private dcF25_Studi_c2_Int As DataColumn
        Private dcF25_Studi_c3_Int As DataColumn
        Private dcF26_Studi_Int As DataColumn
        Private dcF27_Studi_Int As DataColumn
        ''' <summary>
        ''' These fields hold IVA_019's own Sys_ columns. The Sys_ properties of _IVA_017Row never
        ''' use them, because they read columns through dtIVA_017 instead.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' The constructor is Friend, so only code in the same assembly can create the table this
        ''' way. It fixes the table name, builds the table through InitClass and then sets the
        ''' persistence properties.
        ''' </summary>
        Friend Sub New()
            ' IVA_019 is the table name handed to the base class; the second constructor takes bridator
            ' name from the given table instead.
            MyBase.New("IVA_019")
            ' InitClass runs before NomeDatabase, YearForDbUnico, Schema and OrdineAggiornamento
            ' are assigned. Anything InitClass reads from those properties therefore sees what the
            ' base constructor left, not the values set below.
            InitClass()
            ' se imppstiamo nome database e OrmBaseDefault diventa una tabella del DBUNICO
            Me.NomeDatabase = "BNSTUDIO-2023"
            ' YearForDbUnico is assigned a String here, not a number.
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            ' The value 4 is repeated in the second constructor; nothing else in this class reads
            ' OrdineAggiornamento.
            Me.OrdineAggiornamento = 4
            ' This value matches the lannodor segment of the enclosing namespace
            ' Bridator.lannodor.Base.Serv_Persistenza.
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Only the table name is taken from table. This body calls neither InitClass nor InitVars,
        ''' so the column fields stay Nothing until something else fills them.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' table.TableName is read while the base constructor call is being set up. A Nothing
            ' argument therefore throws NullReferenceException before any other part of this
            ' constructor runs.
            MyBase.New(table.TableName)
            ' se imppstiamo nome database e OrmBaseDefault diventa una tabella del DBUNICO
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 4
            ' ProgramNs is assigned without Me. in both constructors, which makes no difference to
            ' what it refers to.
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' The fields hold references to column objects looked up by name. DataColumnCollection
        ''' returns Nothing for a name it does not hold, so a renamed or missing column leaves bridator
        ''' field Nothing without any error here, and the failure only shows later where that field
        ''' is used. Run this only once the columns are in Columns. If the column objects are ever
        ''' replaced, run it again, because until then the fields still point at the old objects.
        ''' </summary>
        Friend Sub InitVars()
            ' Each assignment calls the DataColumnCollection indexer once. InitVars can be run
            ' again safely, and each rerun replaces every field with whatever column currently has
            ' the name.
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadre = Me.Columns("ChiavePadre")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcForzaDati = Me.Columns("ForzaDati")
            Me.dcCalcL = Me.Columns("CalcL")
            ' L1 through L4 are looked up by exact short names. The string literal, not the field
            ' name, decides which column is bound, so a field and its literal have to be kept in
            ' step by hand.
            Me.dcL1 = Me.Columns("L1")
            Me.dcL2 = Me.Columns("L2")
            Me.dcL3 = Me.Columns("L3")
            Me.dcL4 = Me.Columns("L4")
            Me.dcL8 = Me.Columns("L8")
            Me.dcL8_DiCuiCred = Me.Columns("L8_DiCuiCred")
            Me.dcL8_DaIvaAnnoPrec = Me.Columns("L8_DaIvaAnnoPrec")
            Me.dcL9daVH = Me.Columns("L9daVH")
            Me.dcL9Altro = Me.Columns("L9Altro")
            Me.dcL9 = Me.Columns("L9")
            Me.dcCalcL10 = Me.Columns("CalcL10")
            Me.dcL10 = Me.Columns("L10")
            Me.dcCalcL11 = Me.Columns("CalcL11")
            Me.dcL11c1 = Me.Columns("L11c1")
            Me.dcL11c2 = Me.Columns("L11c2")
            Me.dcL20 = Me.Columns("L20")
            Me.dcL21 = Me.Columns("L21")
            Me.dcL22 = Me.Columns("L22")
            Me.dcL23 = Me.Columns("L23")
            Me.dcL24 = Me.Columns("L24")
            Me.dcL25 = Me.Columns("L25")
            Me.dcL26 = Me.Columns("L26")
            Me.dcL27 = Me.Columns("L27")
            Me.dcL28 = Me.Columns("L28")
            Me.dcL29 = Me.Columns("L29")
            ' This lookup binds L30IvaPerDaCont. L30IvaPerCartPag is bound much later in the
            ' method, matching where its field is declared.
            Me.dcL30IvaPerDaCont = Me.Columns("L30IvaPerDaCont")
            Me.dcFlagL30Dovuta = Me.Columns("FlagL30Dovuta")
            Me.dcL30Dovuta = Me.Columns("L30Dovuta")
            Me.dcL30Versata = Me.Columns("L30Versata")
            Me.dcL30RicComunica = Me.Columns("L30RicComunica")
            Me.dcL30 = Me.Columns("L30")
            Me.dcL31 = Me.Columns("L31")
            Me.dcTotDeb = Me.Columns("TotDeb")
            Me.dcTotCre = Me.Columns("TotCre")
            Me.dcTotIvaCre = Me.Columns("TotIvaCre")
            Me.dcL32 = Me.Columns("L32")
            Me.dcL33 = Me.Columns("L33")
            Me.dcL34 = Me.Columns("L34")
            Me.dcL35 = Me.Columns("L35")
            Me.dcL36 = Me.Columns("L36")
            Me.dcCalcL36 = Me.Columns("CalcL36")
            Me.dcL37 = Me.Columns("L37")
            Me.dcL38 = Me.Columns("L38")
            Me.dcL39 = Me.Columns("L39")
            Me.dcL40 = Me.Columns("L40")
            Me.dcL41c1 = Me.Columns("L41c1")
            Me.dcL41c2 = Me.Columns("L41c2")
            ' The X section of lookups starts here. From X4 onward many names share the X4 prefix,
            ' and they are told apart only by the rest of the literal.
            Me.dcX1Iva = Me.Columns("X1Iva")
            Me.dcX2DiCui = Me.Columns("X2DiCui")
            Me.dcX2 = Me.Columns("X2")
            Me.dcCalcX3 = Me.Columns("CalcX3")
            Me.dcX3ImpVers = Me.Columns("X3ImpVers")
            Me.dcX3EccVers = Me.Columns("X3EccVers")
            Me.dcX4 = Me.Columns("X4")
            Me.dcX4DiCui = Me.Columns("X4DiCui")
            Me.dcX4Causale = Me.Columns("X4Causale")
            Me.dcX4ContrAmm = Me.Columns("X4ContrAmm")
            Me.dcX4ImpostaOpDicui = Me.Columns("X4ImpostaOpDicui")
            Me.dcX4ImpArt17ter_daCont = Me.Columns("X4ImpArt17ter_daCont")
            Me.dcX4EsoneroGara = Me.Columns("X4EsoneroGara")
            Me.dcX4AttSoc = Me.Columns("X4AttSoc")
            Me.dcX4Interpello = Me.Columns("X4Interpello")
            Me.dcX4Firma = Me.Columns("X4Firma")
            Me.dcX4a = Me.Columns("X4a")
            Me.dcX4b = Me.Columns("X4b")
            Me.dcX4c = Me.Columns("X4c")
            Me.dcX5 = Me.Columns("X5")
            Me.dcCreF24 = Me.Columns("CreF24")
            Me.dcNoCreIva = Me.Columns("NoCreIva")
            Me.dcFlagCreVY = Me.Columns("FlagCreVY")
            Me.dcCreVY = Me.Columns("CreVY")
            Me.dcX6CodFis = Me.Columns("X6CodFis")
            Me.dcX6 = Me.Columns("X6")
            Me.dcX7 = Me.Columns("X7")
            Me.dcX8 = Me.Columns("X8")
            Me.dcIndAffEcoAnnoPrec = Me.Columns("IndAffEcoAnnoPrec")
            Me.dcVersamento = Me.Columns("Versamento")
            Me.dcModVersamento = Me.Columns("ModVersamento")
            Me.dcDataVerDatInt = Me.Columns("DataVerDatInt")
            Me.dcDataPresDichInt = Me.Columns("DataPresDichInt")
            Me.dcDataVerDat = Me.Columns("DataVerDat")
            Me.dcDatPresenta = Me.Columns("DatPresenta")
            ' The Studi_Int lookups here bind F31 to F35B. The F24 to F27 Studi_Int lookups come
            ' near the end of the method, matching their later position among the fields.
            Me.dcF31_Studi_Int = Me.Columns("F31_Studi_Int")
            Me.dcF32_Studi_Int = Me.Columns("F32_Studi_Int")
            Me.dcF33_Studi_Int = Me.Columns("F33_Studi_Int")
            Me.dcF35A_Studi_Int = Me.Columns("F35A_Studi_Int")
            Me.dcF35B_Studi_Int = Me.Columns("F35B_Studi_Int")
            Me.dcE24c1_Int = Me.Columns("E24c1_Int")
            Me.dcE26_Int = Me.Columns("E26_Int")
            Me.dcE30_Int = Me.Columns("E30_Int")
            Me.dcE31_Int = Me.Columns("E31_Int")
            Me.dcE34_Int = Me.Columns("E34_Int")
            Me.dcE35_Int = Me.Columns("E35_Int")
            Me.dcE38_Int = Me.Columns("E38_Int")
            Me.dcE38_1_Int = Me.Columns("E38_1_Int")
            Me.dcE40_Int = Me.Columns("E40_Int")
            Me.dcF25_Int = Me.Columns("F25_Int")
            Me.dcF27c1_Int = Me.Columns("F27c1_Int")
            Me.dcF55_Int = Me.Columns("F55_Int")
            Me.dcF_TotImp_Int = Me.Columns("F_TotImp_Int")
            ' L1_Int to L4_Int are separate from the L1 to L4 lookups above. Columns("L1") never
            ' returns the L1_Int column, because the indexer matches whole names.
            Me.dcL1_Int = Me.Columns("L1_Int")
            Me.dcL2_Int = Me.Columns("L2_Int")
            Me.dcL3_Int = Me.Columns("L3_Int")
            Me.dcL4_Int = Me.Columns("L4_Int")
            Me.dcL3DebDaInt = Me.Columns("L3DebDaInt")
            Me.dcL4CreDaInt = Me.Columns("L4CreDaInt")
            Me.dcG1_10_Int = Me.Columns("G1_10_Int")
            ' DicOrig, X1Iva_Orig and X2_Orig are bound here. X1Iva_Int and DatPresenta_Int
            ' follow, separate from X1Iva and DatPresenta, which were bound earlier.
            Me.dcDicOrig = Me.Columns("DicOrig")
            Me.dcX1Iva_Orig = Me.Columns("X1Iva_Orig")
            Me.dcX2_Orig = Me.Columns("X2_Orig")
            Me.dcCalc_SezInt = Me.Columns("Calc_SezInt")
            Me.dcX1Iva_Int = Me.Columns("X1Iva_Int")
            Me.dcDatPresenta_Int = Me.Columns("DatPresenta_Int")
            Me.dcDataVer = Me.Columns("DataVer")
            Me.dcNumVer = Me.Columns("NumVer")
            ' The three Riporto columns are spread over this section, each looked up on its own
            ' line, and no field depends on another being bound first.
            Me.dcRiporto1 = Me.Columns("Riporto1")
            Me.dcTotAcq = Me.Columns("TotAcq")
            Me.dcTotAcqImp = Me.Columns("TotAcqImp")
            Me.dcFlagAcqBeniAmm = Me.Columns("FlagAcqBeniAmm")
            Me.dcAcqBeniAmm = Me.Columns("AcqBeniAmm")
            Me.dcAcqBeniAmmImp = Me.Columns("AcqBeniAmmImp")
            Me.dcTotAcqNetti = Me.Columns("TotAcqNetti")
            Me.dcTotAcqNettiImp = Me.Columns("TotAcqNettiImp")
            Me.dcTotOpAttive = Me.Columns("TotOpAttive")
            Me.dcTotOpAttiveImp = Me.Columns("TotOpAttiveImp")
            Me.dcCesBeniAmm = Me.Columns("CesBeniAmm")
            Me.dcCesBeniAmmImp = Me.Columns("CesBeniAmmImp")
            Me.dcOpEffNormaArt17 = Me.Columns("OpEffNormaArt17")
            Me.dcTotOpAttNette = Me.Columns("TotOpAttNette")
            Me.dcTotOpAttNetteImp = Me.Columns("TotOpAttNetteImp")
            Me.dcAliMediaAcq = Me.Columns("AliMediaAcq")
            Me.dcAliMediaOpEff = Me.Columns("AliMediaOpEff")
            Me.dcAliMediaMagg = Me.Columns("AliMediaMagg")
            Me.dcRiporto2 = Me.Columns("Riporto2")
            Me.dcAmmOpNoImpon = Me.Columns("AmmOpNoImpon")
            Me.dcAmmOpEff = Me.Columns("AmmOpEff")
            Me.dcPercentuale = Me.Columns("Percentuale")
            Me.dcImpBeniAmmAnnua = Me.Columns("ImpBeniAmmAnnua")
            Me.dcImpBeniAmmPrec = Me.Columns("ImpBeniAmmPrec")
            Me.dcImpBeniStudi = Me.Columns("ImpBeniStudi")
            Me.dcOpNoSoggEstero = Me.Columns("OpNoSoggEstero")
            Me.dcRiporto3 = Me.Columns("Riporto3")
            Me.dcIvaOpNoImp = Me.Columns("IvaOpNoImp")
            Me.dcIvaOpNoImpPrec = Me.Columns("IvaOpNoImpPrec")
            Me.dcR3 = Me.Columns("R3")
            Me.dcR4 = Me.Columns("R4")
            Me.dcEccDetrAnnua = Me.Columns("EccDetrAnnua")
            Me.dcR5_c1 = Me.Columns("R5_c1")
            Me.dcR5_c2 = Me.Columns("R5_c2")
            Me.dcR5_c3 = Me.Columns("R5_c3")
            ' NoCreIvaContF24 and the block after it are bound in the same order as their fields
            ' were declared.
            Me.dcNoCreIvaContF24 = Me.Columns("NoCreIvaContF24")
            Me.dcCalcL12 = Me.Columns("CalcL12")
            Me.dcL12c1 = Me.Columns("L12c1")
            Me.dcL12c2 = Me.Columns("L12c2")
            Me.dcL8_DaSocIvaGruppo = Me.Columns("L8_DaSocIvaGruppo")
            Me.dcL30IvaPerCartPag = Me.Columns("L30IvaPerCartPag")
            Me.dcVariazioneVers = Me.Columns("VariazioneVers")
            Me.dcDatCessazione = Me.Columns("DatCessazione")
            Me.dcContrPeriodiDiv = Me.Columns("ContrPeriodiDiv")
            Me.dcIvaGruppo = Me.Columns("IvaGruppo")
            ' The monthly credit and debit columns and the advance-payment columns are bound as
            ' one block, matching the field block.
            Me.dcCreditoDicembre = Me.Columns("CreditoDicembre")
            Me.dcDebitoOttobre = Me.Columns("DebitoOttobre")
            Me.dcDebitoNovembre = Me.Columns("DebitoNovembre")
            Me.dcDebitoDicembre = Me.Columns("DebitoDicembre")
            Me.dcTotaleMensili = Me.Columns("TotaleMensili")
            Me.dcIvaDebito = Me.Columns("IvaDebito")
            Me.dcAccontoIvaDovuto = Me.Columns("AccontoIvaDovuto")
            Me.dcLiqPeriodiche = Me.Columns("LiqPeriodiche")
            Me.dcImpAcconto_Flag = Me.Columns("ImpAcconto_Flag")
            Me.dcImpAcconto = Me.Columns("ImpAcconto")
            Me.dcSpecialiCreditiRes = Me.Columns("SpecialiCreditiRes")
            Me.dcTotaleAcconto = Me.Columns("TotaleAcconto")
            Me.dcSpecialiCreditiUti = Me.Columns("SpecialiCreditiUti")
            Me.dcTotaleAccontoDaVers = Me.Columns("TotaleAccontoDaVers")
            Me.dcX4ImpostaDiCui_Flag = Me.Columns("X4ImpostaDiCui_Flag")
            Me.dcMediaIndiciISA = Me.Columns("MediaIndiciISA")
            Me.dcFlagCesBeniAmm = Me.Columns("FlagCesBeniAmm")
            Me.dcDatAccoglimentoDich = Me.Columns("DatAccoglimentoDich")
            Me.dcDataVerDatInt_Flag = Me.Columns("DataVerDatInt_Flag")
            Me.dcDataVerDat_Flag = Me.Columns("DataVerDat_Flag")
            Me.dcF24_Studi_Int = Me.Columns("F24_Studi_Int")
            Me.dcF25_Studi_c1_Int = Me.Columns("F25_Studi_c1_Int")
            Me.dcF25_Studi_c2_Int = Me.Columns("F25_Studi_c2_Int")
            Me.dcF25_Studi_c3_Int = Me.Columns("F25_Studi_c3_Int")
            Me.dcF26_Studi_Int = Me.Columns("F26_Studi_Int")
            Me.dcF27_Studi_Int = Me.Columns("F27_Studi_Int")
            ' The Sys_ names match those used by _IVA_017Row, but the lookup is on IVA_019's own
            ' Columns. A DataColumn can belong to only one DataTable, so these fields never share
            ' a column object with IVA_017.
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

    End Class


#End Region


End Class
