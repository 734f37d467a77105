Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_088
    Inherits DataSetBase

    Partial Public Class _760_088DataTable
        Inherits DataTableBase
        Implements IEnumerable
        
        ''' <summary>
        ''' Every property in this class is a read-only getter that returns bridator dc field unchanged,
        ''' with no validation and no side effect. The property name is always the field name
        ''' without "dc", plus "Column". DataColumn is a reference type, so callers get the same
        ''' object the field holds, not a copy. Setting AllowDBNull, DefaultValue, MaxLength or
        ''' Expression on it changes that object for every holder. If a getter runs before bridator field
        ''' is assigned, it returns Nothing.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' Passing the returned column to a DataRow indexer, row(FLAGColumn), finds the
                ' value by column object rather than by name. It keeps working if ColumnName is
                ' changed, whereas a string key would not.
                Return Me.dcFLAG
            End Get
        End Property
        
        ''' <summary>
        ''' DatVar and OraVar are declared side by side but are two separate DataColumn objects.
        ''' Writing a row value through one leaves the other cell unchanged, so code that records
        ''' both must assign each one.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        ''' <summary>
        ''' Visual Basic identifiers are case-insensitive, so no second property spelled FlagColumn
        ''' could sit beside FLAGColumn. FlagEditColumn is a distinct column. A case-insensitive
        ''' search for names starting with Flag returns both FLAG and FlagEdit, so match the full
        ''' name when only one is wanted.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        ''' <summary>
        ''' ChiavePadre and ChiaveCustom are distinct objects. In a ColumnChanged handler, a test
        ''' such as e.Column Is ChiavePadreColumn tells them apart by reference, and it stays
        ''' correct if ColumnName is later changed.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                ' If dcChiaveCustom has not been assigned, row(ChiaveCustomColumn) does not return
                ' an empty value. It throws ArgumentNullException, because the DataRow indexer
                ' rejects a Nothing column.
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        ''' <summary>
        ''' Reading row(TipoStampaColumn) on a cell with no value yields DBNull.Value, not Nothing.
        ''' Converting DBNull.Value to a string or number throws InvalidCastException, so check
        ''' row.IsNull(TipoStampaColumn) first.
        ''' </summary>
        Public ReadOnly Property TipoStampaColumn() As DataColumn
            Get
                Return Me.dcTipoStampa
            End Get
        End Property
        
        ''' <summary>
        ''' The returned column only indexes rows of the table instance that owns it. Passing it to
        ''' a row of a copy or of another _760_088DataTable throws ArgumentException, so take the
        ''' column from the table that holds the row.
        ''' </summary>
        Public ReadOnly Property DisplayStColumn() As DataColumn
            Get
                Return Me.dcDisplaySt
            End Get
        End Property
        
        ''' <summary>
        ''' The getter does no lookup and only reads a field, so calling it inside a row loop costs
        ''' less than Columns by name, which searches the collection on every call.
        ''' </summary>
        Public ReadOnly Property PronStaColumn() As DataColumn
            Get
                Return Me.dcPronSta
            End Get
        End Property
        
        ''' <summary>
        ''' CompRedditi, CompVO and CompTrust are the only names here that begin with Comp. A
        ''' StartsWith("Comp") test therefore picks these three and no prefixed group column. A
        ''' Contains("Comp") test also matches every S_Comp, E_Comp, M_Comp and Rich...Comp column,
        ''' plus NoStudiFComp and NoStudiGComp.
        ''' </summary>
        Public ReadOnly Property CompRedditiColumn() As DataColumn
            Get
                Return Me.dcCompRedditi
            End Get
        End Property
        
        ''' <summary>
        ''' An EndsWith("VO") test over the names returns five columns: CompVO, S_RichVO, S_CompVO,
        ''' E_RichVO and E_CompVO. The VO_F columns contain VO as well, so compare whole names to
        ''' reach this one.
        ''' </summary>
        Public ReadOnly Property CompVOColumn() As DataColumn
            Get
                Return Me.dcCompVO
            End Get
        End Property
        
        ''' <summary>
        ''' The letters ISA also occur inside BarISARH, so a substring search for ISA finds both
        ''' columns. Compare whole names, or the column objects, to reach only this one.
        ''' </summary>
        Public ReadOnly Property ISAColumn() As DataColumn
            Get
                Return Me.dcISA
            End Get
        End Property
        
        Public ReadOnly Property CompTrustColumn() As DataColumn
            Get
                ' Because the property is ReadOnly, no caller can repoint dcCompTrust through it.
                ' Only an assignment to the field inside the class changes which object the getter
                ' returns.
                Return Me.dcCompTrust
            End Get
        End Property
        
        ''' <summary>
        ''' RettPrimaPres has a plain and an IRAP column. IntErroriCont below adds a third, CNM
        ''' variant, so the two families do not share a suffix set.
        ''' </summary>
        Public ReadOnly Property RettPrimaPresColumn() As DataColumn
            Get
                ' row(RettPrimaPresColumn, DataRowVersion.Original) reads the value as it was
                ' before the last unaccepted change. It throws for a newly added row, which has no
                ' Original version until AcceptChanges runs.
                Return Me.dcRettPrimaPres
            End Get
        End Property
        
        Public ReadOnly Property RettPrimaPresIRAPColumn() As DataColumn
            Get
                ' A case-insensitive Contains("IRAP") matches four columns: this one,
                ' IntErroriContIRAP, ForzaturaS_Irap and ForzaturaE_Irap. An ordinal,
                ' case-sensitive test matches only the first two.
                Return Me.dcRettPrimaPresIRAP
            End Get
        End Property
        
        ''' <summary>
        ''' There are three IntErroriCont columns (plain, IRAP, CNM). Code that sets or clears them
        ''' together must name all three, because nothing here groups them.
        ''' </summary>
        Public ReadOnly Property IntErroriContColumn() As DataColumn
            Get
                ' Assigning row(IntErroriContColumn) raises the table's ColumnChanging and
                ' ColumnChanged events, with e.Column set to this same object. A handler can test
                ' e.Column Is IntErroriContColumn to react to one member of the trio only.
                Return Me.dcIntErroriCont
            End Get
        End Property
        
        Public ReadOnly Property IntErroriContIRAPColumn() As DataColumn
            Get
                Return Me.dcIntErroriContIRAP
            End Get
        End Property
        
        Public ReadOnly Property IntErroriContCNMColumn() As DataColumn
            Get
                ' CNM appears in exactly two names here, this one and ForzaturaCNM, so a search
                ' for CNM returns those two columns.
                Return Me.dcIntErroriContCNM
            End Get
        End Property
        
        ''' <summary>
        ''' BarISARH is the only name here with the Bar prefix. It is a column of its own, separate
        ''' from ISA, and writing one leaves the other cell as it was.
        ''' </summary>
        Public ReadOnly Property BarISARHColumn() As DataColumn
            Get
                Return Me.dcBarISARH
            End Get
        End Property
        
        ''' <summary>
        ''' NoStudiFComp and NoStudiGComp differ only in the F and G letter. Neither contains an
        ''' underscore, so tests for _F or for the S_ and E_ prefixes leave both out, even though
        ''' FComp looks like an _F stem.
        ''' </summary>
        Public ReadOnly Property NoStudiFCompColumn() As DataColumn
            Get
                Return Me.dcNoStudiFComp
            End Get
        End Property
        
        Public ReadOnly Property NoStudiGCompColumn() As DataColumn
            Get
                Return Me.dcNoStudiGComp
            End Get
        End Property
        
        ''' <summary>
        ''' TipoSocCons and TipoSocTrasp share the TipoSoc stem, and ConsolNaz and ConsolMond are
        ''' declared between them. A search for Cons matches TipoSocCons and both Consol columns, so
        ''' match on full names.
        ''' </summary>
        Public ReadOnly Property TipoSocConsColumn() As DataColumn
            Get
                Return Me.dcTipoSocCons
            End Get
        End Property
        
        Public ReadOnly Property ConsolNazColumn() As DataColumn
            Get
                Return Me.dcConsolNaz
            End Get
        End Property
        
        ''' <summary>
        ''' The getter does not check that dcConsolMond is still in the table's Columns collection.
        ''' If the column has been removed, passing it to a row indexer throws, because the column
        ''' no longer belongs to the table.
        ''' </summary>
        Public ReadOnly Property ConsolMondColumn() As DataColumn
            Get
                Return Me.dcConsolMond
            End Get
        End Property
        
        Public ReadOnly Property TipoSocTraspColumn() As DataColumn
            Get
                Return Me.dcTipoSocTrasp
            End Get
        End Property
        
        ''' <summary>
        ''' A case-sensitive search for Mes finds both Messaggi and EseguiMes, while a search for
        ''' Messaggi finds only this column.
        ''' </summary>
        Public ReadOnly Property MessaggiColumn() As DataColumn
            Get
                Return Me.dcMessaggi
            End Get
        End Property
        
        Public ReadOnly Property EseguiMesColumn() As DataColumn
            Get
                Return Me.dcEseguiMes
            End Get
        End Property
        
        ''' <summary>
        ''' GestF24 contains an F but no underscore before it, so no _F selection includes it.
        ''' </summary>
        Public ReadOnly Property GestF24Column() As DataColumn
            Get
                Return Me.dcGestF24
            End Get
        End Property
        
        ''' <summary>
        ''' Like every getter here, this one does no DBNull or type handling. The column's DataType
        ''' and AllowDBNull decide what a row accepts, and a value of the wrong type fails at the
        ''' row assignment, not at this property.
        ''' </summary>
        Public ReadOnly Property BlackOutColumn() As DataColumn
            Get
                Return Me.dcBlackOut
            End Get
        End Property

        ''' <summary>
        ''' DaCalcolare and Ricalcola760 are separate columns. Nothing in these getters ties one to
        ''' the other, so each must be read or written on bridator own.
        ''' </summary>
        Public ReadOnly Property DaCalcolareColumn() As DataColumn
            Get
                ' A DataView RowFilter, a Sort string, a Select expression or a Compute call that
                ' names this column refers to it by ColumnName text. Such code keeps working only
                ' while that name stays the same, unlike code that passes DaCalcolareColumn
                ' itself.
                Return Me.dcDaCalcolare
            End Get
        End Property

        Public ReadOnly Property Ricalcola760Column() As DataColumn
            Get
                Return Me.dcRicalcola760
            End Get
        End Property

        ''' <summary>
        ''' There are four Forzatura columns: the plain one, CNM, S_Irap and E_Irap. Their suffixes
        ''' are not used uniformly. CNM also appears on IntErroriContCNM, and the S_ and E_ letters
        ''' match the group prefixes further down.
        ''' </summary>
        Public ReadOnly Property ForzaturaColumn() As DataColumn
            Get
                ' StartsWith("Forzatura") returns all four Forzatura columns, so test the whole
                ' name to pick only the plain one.
                Return Me.dcForzatura
            End Get
        End Property
        
        Public ReadOnly Property ForzaturaCNMColumn() As DataColumn
            Get
                Return Me.dcForzaturaCNM
            End Get
        End Property
        
        ''' <summary>
        ''' This name writes "Irap" in mixed case, while RettPrimaPresIRAP and IntErroriContIRAP use
        ''' upper case. A case-sensitive text search for one spelling does not find the other.
        ''' </summary>
        Public ReadOnly Property ForzaturaS_IrapColumn() As DataColumn
            Get
                ' This name has S_ in its middle. Contains("S_") therefore picks up this column,
                ' as well as E_CompIS_F and E_CompIS_Amm_F, none of which is an S group column.
                ' StartsWith("S_") leaves all three out.
                Return Me.dcForzaturaS_Irap
            End Get
        End Property
        
        Public ReadOnly Property ForzaturaE_IrapColumn() As DataColumn
            Get
                ' The E_ inside this name means Contains("E_") matches it, and it matches
                ' S_CompCE_F too. StartsWith("E_") keeps the selection to the E_Rich and E_Comp
                ' groups and their _F columns.
                Return Me.dcForzaturaE_Irap
            End Get
        End Property
        
        ''' <summary>
        ''' The S_Rich group has 38 columns, and every suffix here also appears in the S_Comp group.
        ''' The reverse does not hold. The order in which these properties are declared has no
        ''' effect on column ordinals, which follow the order columns were added to the table's
        ''' Columns collection.
        ''' </summary>
        Public ReadOnly Property S_RichICColumn() As DataColumn
            Get
                Return Me.dcS_RichIC
            End Get
        End Property
        
        Public ReadOnly Property S_RichFColumn() As DataColumn
            Get
                ' S_RichF comes before S_RichA, as S_CompF does before S_CompA.
                ' StartsWith("S_RichF") also returns S_RichFC.
                Return Me.dcS_RichF
            End Get
        End Property
        
        Public ReadOnly Property S_RichSColumn() As DataColumn
            Get
                Return Me.dcS_RichS
            End Get
        End Property
        
        Public ReadOnly Property S_RichAColumn() As DataColumn
            Get
                Return Me.dcS_RichA
            End Get
        End Property
        
        Public ReadOnly Property S_RichBColumn() As DataColumn
            Get
                Return Me.dcS_RichB
            End Get
        End Property
        
        Public ReadOnly Property S_RichHColumn() As DataColumn
            Get
                Return Me.dcS_RichH
            End Get
        End Property
        
        Public ReadOnly Property S_RichLColumn() As DataColumn
            Get
                Return Me.dcS_RichL
            End Get
        End Property
        
        ''' <summary>
        ''' A name test starting with S_RichT matches S_RichT, S_RichTR and S_RichTN. T and TR are
        ''' adjacent in this group.
        ''' </summary>
        Public ReadOnly Property S_RichTColumn() As DataColumn
            Get
                Return Me.dcS_RichT
            End Get
        End Property
        
        Public ReadOnly Property S_RichTRColumn() As DataColumn
            Get
                Return Me.dcS_RichTR
            End Get
        End Property
        
        Public ReadOnly Property S_RichIColumn() As DataColumn
            Get
                Return Me.dcS_RichI
            End Get
        End Property
        
        ''' <summary>
        ''' S_RichI_2, S_RichO_2 and S_RichV_2 follow their plain letters directly. In the S_Comp
        ''' group they keep the same relative places, but none of them has an _F column.
        ''' </summary>
        Public ReadOnly Property S_RichI_2Column() As DataColumn
            Get
                Return Me.dcS_RichI_2
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinals shift when columns are removed, so a stored S_RichKColumn.Ordinal can end up
        ''' pointing at another column. Keeping the DataColumn object, or reading Ordinal at the
        ''' moment it is needed, avoids that.
        ''' </summary>
        Public ReadOnly Property S_RichKColumn() As DataColumn
            Get
                Return Me.dcS_RichK
            End Get
        End Property
        
        Public ReadOnly Property S_RichMColumn() As DataColumn
            Get
                Return Me.dcS_RichM
            End Get
        End Property
        
        ''' <summary>
        ''' StartsWith("S_RichN") matches both S_RichN and S_RichNI. S_RichPN ends in N but belongs
        ''' to a different stem.
        ''' </summary>
        Public ReadOnly Property S_RichNColumn() As DataColumn
            Get
                Return Me.dcS_RichN
            End Get
        End Property
        
        Public ReadOnly Property S_RichPNColumn() As DataColumn
            Get
                Return Me.dcS_RichPN
            End Get
        End Property
        
        Public ReadOnly Property S_RichXColumn() As DataColumn
            Get
                Return Me.dcS_RichX
            End Get
        End Property
        
        ''' <summary>
        ''' A prefix test on S_RichO returns S_RichO, S_RichO_2 and S_RichOP. OP sits near the end
        ''' of the group, far from O and O_2.
        ''' </summary>
        Public ReadOnly Property S_RichOColumn() As DataColumn
            Get
                Return Me.dcS_RichO
            End Get
        End Property
        
        Public ReadOnly Property S_RichO_2Column() As DataColumn
            Get
                Return Me.dcS_RichO_2
            End Get
        End Property
        
        Public ReadOnly Property S_RichQColumn() As DataColumn
            Get
                Return Me.dcS_RichQ
            End Get
        End Property
        
        ''' <summary>
        ''' S_RichU is followed by S_RichComp and only then by S_RichV. In S_Comp, V comes directly
        ''' after U.
        ''' </summary>
        Public ReadOnly Property S_RichUColumn() As DataColumn
            Get
                Return Me.dcS_RichU
            End Get
        End Property
        
        ''' <summary>
        ''' S_RichComp uses the same stem as S_CompComp, so the full names differ only by Rich/Comp.
        ''' A search for "Comp" alone matches every S_Comp column as well.
        ''' </summary>
        Public ReadOnly Property S_RichCompColumn() As DataColumn
            Get
                Return Me.dcS_RichComp
            End Get
        End Property
        
        ''' <summary>
        ''' The V stem, plain and _2, appears only in the S_Rich and S_Comp groups, since neither E
        ''' group has a V column. S_CompV_F is the only V column with an _F form.
        ''' </summary>
        Public ReadOnly Property S_RichVColumn() As DataColumn
            Get
                Return Me.dcS_RichV
            End Get
        End Property
        
        Public ReadOnly Property S_RichV_2Column() As DataColumn
            Get
                Return Me.dcS_RichV_2
            End Get
        End Property
        
        Public ReadOnly Property S_RichZColumn() As DataColumn
            Get
                Return Me.dcS_RichZ
            End Get
        End Property
        
        ''' <summary>
        ''' AC has no _F column on either side, because S_CompAC and E_CompAC both lack one. The
        ''' neighbouring FC stem does have FC_F in both _F sets.
        ''' </summary>
        Public ReadOnly Property S_RichACColumn() As DataColumn
            Get
                Return Me.dcS_RichAC
            End Get
        End Property
        
        Public ReadOnly Property S_RichFCColumn() As DataColumn
            Get
                Return Me.dcS_RichFC
            End Get
        End Property
        
        ''' <summary>
        ''' TN, GN, GC, RJ and NI appear only in the S groups. Neither E group has a column with
        ''' these stems.
        ''' </summary>
        Public ReadOnly Property S_RichTNColumn() As DataColumn
            Get
                Return Me.dcS_RichTN
            End Get
        End Property
        
        Public ReadOnly Property S_RichGNColumn() As DataColumn
            Get
                Return Me.dcS_RichGN
            End Get
        End Property
        
        Public ReadOnly Property S_RichGCColumn() As DataColumn
            Get
                Return Me.dcS_RichGC
            End Get
        End Property
        
        Public ReadOnly Property S_RichRJColumn() As DataColumn
            Get
                Return Me.dcS_RichRJ
            End Get
        End Property
        
        Public ReadOnly Property S_RichCEColumn() As DataColumn
            Get
                Return Me.dcS_RichCE
            End Get
        End Property
        
        Public ReadOnly Property S_RichNIColumn() As DataColumn
            Get
                Return Me.dcS_RichNI
            End Get
        End Property
        
        ''' <summary>
        ''' S_RichOP comes after NI, while E_RichOP sits near the top of its group, so the same stem
        ''' has very different positions on the S and E sides.
        ''' </summary>
        Public ReadOnly Property S_RichOPColumn() As DataColumn
            Get
                Return Me.dcS_RichOP
            End Get
        End Property
        
        Public ReadOnly Property S_RichVOColumn() As DataColumn
            Get
                Return Me.dcS_RichVO
            End Get
        End Property
        
        Public ReadOnly Property S_RichDIColumn() As DataColumn
            Get
                Return Me.dcS_RichDI
            End Get
        End Property
        
        ''' <summary>
        ''' S_RichAcconti, S_RichDirCam and S_RichSocNoOp close the S_Rich group. The E_Rich, S_Comp
        ''' and E_Comp groups end with the same three stems, always in this order.
        ''' </summary>
        Public ReadOnly Property S_RichAccontiColumn() As DataColumn
            Get
                Return Me.dcS_RichAcconti
            End Get
        End Property
        
        Public ReadOnly Property S_RichDirCamColumn() As DataColumn
            Get
                Return Me.dcS_RichDirCam
            End Get
        End Property
        
        Public ReadOnly Property S_RichSocNoOpColumn() As DataColumn
            Get
                Return Me.dcS_RichSocNoOp
            End Get
        End Property
        
        ''' <summary>
        ''' The S_Comp group has 40 columns, two more than S_Rich: S_CompOS and S_CompEC have no
        ''' S_Rich counterpart. S_CompComp comes after S_CompAcconti, while S_RichComp comes after
        ''' S_RichU. Matching the two groups by position therefore drifts, so match them by suffix.
        ''' </summary>
        Public ReadOnly Property S_CompICColumn() As DataColumn
            Get
                ' S_CompIC leads this group, but S_CompIC_F comes after S_CompNI_F, near the end
                ' of the _F set. The _F list does not follow this order.
                Return Me.dcS_CompIC
            End Get
        End Property
        
        Public ReadOnly Property S_CompFColumn() As DataColumn
            Get
                ' A prefix test on S_CompF matches S_CompF, S_CompFC, S_CompF_F and S_CompFC_F, so
                ' name the column in full when only the plain F is wanted.
                Return Me.dcS_CompF
            End Get
        End Property
        
        ''' <summary>
        ''' S_CompA, S_CompAC and S_CompAcconti all start with S_CompA, but only S_CompA has an _F
        ''' form.
        ''' </summary>
        Public ReadOnly Property S_CompAColumn() As DataColumn
            Get
                Return Me.dcS_CompA
            End Get
        End Property
        
        Public ReadOnly Property S_CompBColumn() As DataColumn
            Get
                Return Me.dcS_CompB
            End Get
        End Property
        
        Public ReadOnly Property S_CompHColumn() As DataColumn
            Get
                Return Me.dcS_CompH
            End Get
        End Property
        
        Public ReadOnly Property S_CompLColumn() As DataColumn
            Get
                Return Me.dcS_CompL
            End Get
        End Property
        
        ''' <summary>
        ''' S_CompT, S_CompTR and S_CompTN all begin with S_CompT. In the _F set, T_F sits among the
        ''' single letters, while TR_F and TN_F stand next to each other after VO_F.
        ''' </summary>
        Public ReadOnly Property S_CompTColumn() As DataColumn
            Get
                Return Me.dcS_CompT
            End Get
        End Property
        
        Public ReadOnly Property S_CompTRColumn() As DataColumn
            Get
                Return Me.dcS_CompTR
            End Get
        End Property
        
        ''' <summary>
        ''' Over the _F set, a prefix test on S_CompI yields four columns: I_F, IC_F, IR_F and IS_F.
        ''' Two of them, IR_F and IS_F, have no plain column.
        ''' </summary>
        Public ReadOnly Property S_CompIColumn() As DataColumn
            Get
                Return Me.dcS_CompI
            End Get
        End Property
        
        Public ReadOnly Property S_CompI_2Column() As DataColumn
            Get
                Return Me.dcS_CompI_2
            End Get
        End Property
        
        Public ReadOnly Property S_CompKColumn() As DataColumn
            Get
                Return Me.dcS_CompK
            End Get
        End Property
        
        Public ReadOnly Property S_CompMColumn() As DataColumn
            Get
                Return Me.dcS_CompM
            End Get
        End Property
        
        Public ReadOnly Property S_CompNColumn() As DataColumn
            Get
                Return Me.dcS_CompN
            End Get
        End Property
        
        ''' <summary>
        ''' S_CompPN sits between N and X here, but S_CompPN_F comes late in the _F set, after OP_F.
        ''' </summary>
        Public ReadOnly Property S_CompPNColumn() As DataColumn
            Get
                Return Me.dcS_CompPN
            End Get
        End Property
        
        Public ReadOnly Property S_CompXColumn() As DataColumn
            Get
                Return Me.dcS_CompX
            End Get
        End Property
        
        Public ReadOnly Property S_CompOColumn() As DataColumn
            Get
                Return Me.dcS_CompO
            End Get
        End Property
        
        Public ReadOnly Property S_CompO_2Column() As DataColumn
            Get
                Return Me.dcS_CompO_2
            End Get
        End Property
        
        ''' <summary>
        ''' Q appears in all four Rich and Comp groups, and it has an _F column on both the S and E
        ''' sides.
        ''' </summary>
        Public ReadOnly Property S_CompQColumn() As DataColumn
            Get
                Return Me.dcS_CompQ
            End Get
        End Property
        
        Public ReadOnly Property S_CompUColumn() As DataColumn
            Get
                Return Me.dcS_CompU
            End Get
        End Property
        
        Public ReadOnly Property S_CompVColumn() As DataColumn
            Get
                Return Me.dcS_CompV
            End Get
        End Property
        
        Public ReadOnly Property S_CompV_2Column() As DataColumn
            Get
                Return Me.dcS_CompV_2
            End Get
        End Property
        
        Public ReadOnly Property S_CompZColumn() As DataColumn
            Get
                Return Me.dcS_CompZ
            End Get
        End Property
        
        Public ReadOnly Property S_CompACColumn() As DataColumn
            Get
                Return Me.dcS_CompAC
            End Get
        End Property
        
        ''' <summary>
        ''' S_CompFC comes before S_CompCE here, but in the _F set S_CompCE_F comes before
        ''' S_CompFC_F.
        ''' </summary>
        Public ReadOnly Property S_CompFCColumn() As DataColumn
            Get
                Return Me.dcS_CompFC
            End Get
        End Property
        
        Public ReadOnly Property S_CompTNColumn() As DataColumn
            Get
                Return Me.dcS_CompTN
            End Get
        End Property
        
        Public ReadOnly Property S_CompGNColumn() As DataColumn
            Get
                Return Me.dcS_CompGN
            End Get
        End Property
        
        Public ReadOnly Property S_CompGCColumn() As DataColumn
            Get
                Return Me.dcS_CompGC
            End Get
        End Property
        
        ''' <summary>
        ''' No plain column has J as its stem, so RJ is the only plain name containing J. RJ has no
        ''' _F form, while S_CompJ_F has no plain counterpart.
        ''' </summary>
        Public ReadOnly Property S_CompRJColumn() As DataColumn
            Get
                Return Me.dcS_CompRJ
            End Get
        End Property
        
        Public ReadOnly Property S_CompCEColumn() As DataColumn
            Get
                Return Me.dcS_CompCE
            End Get
        End Property
        
        Public ReadOnly Property S_CompNIColumn() As DataColumn
            Get
                Return Me.dcS_CompNI
            End Get
        End Property
        
        ''' <summary>
        ''' S_CompOS is one of the two S_Comp stems with no S_Rich column, and S_CompS follows it
        ''' directly.
        ''' </summary>
        Public ReadOnly Property S_CompOSColumn() As DataColumn
            Get
                Return Me.dcS_CompOS
            End Get
        End Property
        
        ''' <summary>
        ''' If S is removed from both lists, the single-letter stems of S_Rich and S_Comp keep the
        ''' same relative order. S alone moves, from third place in S_Rich to thirty-second here.
        ''' </summary>
        Public ReadOnly Property S_CompSColumn() As DataColumn
            Get
                Return Me.dcS_CompS
            End Get
        End Property
        
        Public ReadOnly Property S_CompOPColumn() As DataColumn
            Get
                Return Me.dcS_CompOP
            End Get
        End Property
        
        Public ReadOnly Property S_CompVOColumn() As DataColumn
            Get
                Return Me.dcS_CompVO
            End Get
        End Property
        
        Public ReadOnly Property S_CompDIColumn() As DataColumn
            Get
                Return Me.dcS_CompDI
            End Get
        End Property
        
        ''' <summary>
        ''' Acconti, DirCam and SocNoOp have no _F column in S_Comp or E_Comp, so a sweep over both
        ''' _F sets never reaches them.
        ''' </summary>
        Public ReadOnly Property S_CompAccontiColumn() As DataColumn
            Get
                Return Me.dcS_CompAcconti
            End Get
        End Property
        
        Public ReadOnly Property S_CompCompColumn() As DataColumn
            Get
                Return Me.dcS_CompComp
            End Get
        End Property
        
        Public ReadOnly Property S_CompECColumn() As DataColumn
            Get
                Return Me.dcS_CompEC
            End Get
        End Property
        
        Public ReadOnly Property S_CompDirCamColumn() As DataColumn
            Get
                Return Me.dcS_CompDirCam
            End Get
        End Property
        
        Public ReadOnly Property S_CompSocNoOpColumn() As DataColumn
            Get
                Return Me.dcS_CompSocNoOp
            End Get
        End Property
        
        ''' <summary>
        ''' The E_Rich group has 34 columns, and each suffix reappears in the E_Comp group. The
        ''' letters do not run alphabetically: TR and OP come right after G, and ProOneri comes
        ''' between Z and T.
        ''' </summary>
        Public ReadOnly Property E_RichIEColumn() As DataColumn
            Get
                ' E_Rich shares 27 stems with S_Rich. IE, C, D, E, G, W and ProOneri appear only
                ' on the E side. IC, S, I_2, O_2, V, V_2, TN, GN, GC, RJ and NI appear only on the
                ' S side.
                Return Me.dcE_RichIE
            End Get
        End Property
        
        Public ReadOnly Property E_RichAColumn() As DataColumn
            Get
                Return Me.dcE_RichA
            End Get
        End Property
        
        Public ReadOnly Property E_RichBColumn() As DataColumn
            Get
                Return Me.dcE_RichB
            End Get
        End Property
        
        ''' <summary>
        ''' C, D, E and G exist only in the E groups. Together with A, B and F they form the run A
        ''' to G that follows IE at the head of E_Rich, and E_Comp repeats that run unchanged.
        ''' </summary>
        Public ReadOnly Property E_RichCColumn() As DataColumn
            Get
                Return Me.dcE_RichC
            End Get
        End Property
        
        Public ReadOnly Property E_RichDColumn() As DataColumn
            Get
                Return Me.dcE_RichD
            End Get
        End Property
        
        Public ReadOnly Property E_RichEColumn() As DataColumn
            Get
                Return Me.dcE_RichE
            End Get
        End Property
        
        Public ReadOnly Property E_RichFColumn() As DataColumn
            Get
                Return Me.dcE_RichF
            End Get
        End Property
        
        Public ReadOnly Property E_RichGColumn() As DataColumn
            Get
                Return Me.dcE_RichG
            End Get
        End Property
        
        Public ReadOnly Property E_RichTRColumn() As DataColumn
            Get
                Return Me.dcE_RichTR
            End Get
        End Property
        
        Public ReadOnly Property E_RichOPColumn() As DataColumn
            Get
                Return Me.dcE_RichOP
            End Get
        End Property
        
        Public ReadOnly Property E_RichHColumn() As DataColumn
            Get
                Return Me.dcE_RichH
            End Get
        End Property
        
        ''' <summary>
        ''' StartsWith("E_RichI") returns E_RichIE and E_RichI. E_Rich has none of the IK, IR or IS
        ''' stems that appear in E_Comp and its _F set.
        ''' </summary>
        Public ReadOnly Property E_RichIColumn() As DataColumn
            Get
                Return Me.dcE_RichI
            End Get
        End Property
        
        Public ReadOnly Property E_RichKColumn() As DataColumn
            Get
                Return Me.dcE_RichK
            End Get
        End Property
        
        Public ReadOnly Property E_RichLColumn() As DataColumn
            Get
                Return Me.dcE_RichL
            End Get
        End Property
        
        Public ReadOnly Property E_RichMColumn() As DataColumn
            Get
                Return Me.dcE_RichM
            End Get
        End Property
        
        Public ReadOnly Property E_RichNColumn() As DataColumn
            Get
                Return Me.dcE_RichN
            End Get
        End Property
        
        Public ReadOnly Property E_RichPNColumn() As DataColumn
            Get
                Return Me.dcE_RichPN
            End Get
        End Property
        
        Public ReadOnly Property E_RichXColumn() As DataColumn
            Get
                Return Me.dcE_RichX
            End Get
        End Property
        
        Public ReadOnly Property E_RichOColumn() As DataColumn
            Get
                Return Me.dcE_RichO
            End Get
        End Property
        
        Public ReadOnly Property E_RichQColumn() As DataColumn
            Get
                Return Me.dcE_RichQ
            End Get
        End Property
        
        Public ReadOnly Property E_RichZColumn() As DataColumn
            Get
                Return Me.dcE_RichZ
            End Get
        End Property
        
        ''' <summary>
        ''' ProOneri occurs only on the E side, in E_RichProOneri and E_CompProOneri. No S group has
        ''' it.
        ''' </summary>
        Public ReadOnly Property E_RichProOneriColumn() As DataColumn
            Get
                Return Me.dcE_RichProOneri
            End Get
        End Property
        
        ''' <summary>
        ''' E_RichT follows ProOneri here and sits far from E_RichTR, which comes after G. In
        ''' S_Rich, T and TR are adjacent.
        ''' </summary>
        Public ReadOnly Property E_RichTColumn() As DataColumn
            Get
                Return Me.dcE_RichT
            End Get
        End Property
        
        Public ReadOnly Property E_RichUColumn() As DataColumn
            Get
                Return Me.dcE_RichU
            End Get
        End Property
        
        ''' <summary>
        ''' W appears only in E_Rich and E_Comp. No S group and no _F set has a W column.
        ''' </summary>
        Public ReadOnly Property E_RichWColumn() As DataColumn
            Get
                Return Me.dcE_RichW
            End Get
        End Property
        
        Public ReadOnly Property E_RichACColumn() As DataColumn
            Get
                Return Me.dcE_RichAC
            End Get
        End Property
        
        Public ReadOnly Property E_RichFCColumn() As DataColumn
            Get
                Return Me.dcE_RichFC
            End Get
        End Property
        
        Public ReadOnly Property E_RichCEColumn() As DataColumn
            Get
                Return Me.dcE_RichCE
            End Get
        End Property
        
        Public ReadOnly Property E_RichCompColumn() As DataColumn
            Get
                Return Me.dcE_RichComp
            End Get
        End Property
        
        ''' <summary>
        ''' The last five stems, VO, DI, Acconti, DirCam and SocNoOp, are the same and in the same
        ''' order in S_Rich and E_Rich.
        ''' </summary>
        Public ReadOnly Property E_RichVOColumn() As DataColumn
            Get
                Return Me.dcE_RichVO
            End Get
        End Property
        
        Public ReadOnly Property E_RichDIColumn() As DataColumn
            Get
                Return Me.dcE_RichDI
            End Get
        End Property
        
        Public ReadOnly Property E_RichAccontiColumn() As DataColumn
            Get
                Return Me.dcE_RichAcconti
            End Get
        End Property
        
        Public ReadOnly Property E_RichDirCamColumn() As DataColumn
            Get
                Return Me.dcE_RichDirCam
            End Get
        End Property
        
        Public ReadOnly Property E_RichSocNoOpColumn() As DataColumn
            Get
                Return Me.dcE_RichSocNoOp
            End Get
        End Property
        
        ''' <summary>
        ''' The E_Comp group has 37 columns, three more than E_Rich: E_CompS, E_CompIKFunz and
        ''' E_CompEC have no E_Rich counterpart. Up to E_CompComp the suffixes follow the E_Rich
        ''' order. After that E_CompS and E_CompIKFunz come before VO, and E_CompEC comes between
        ''' Acconti and DirCam, so do not pair the groups by index.
        ''' </summary>
        Public ReadOnly Property E_CompIEColumn() As DataColumn
            Get
                ' E_CompIE leads this group, but E_CompIE_F comes after E_CompPN_F at the end of
                ' the two-letter _F run, so the _F list is not ordered like this one.
                Return Me.dcE_CompIE
            End Get
        End Property
        
        Public ReadOnly Property E_CompAColumn() As DataColumn
            Get
                Return Me.dcE_CompA
            End Get
        End Property
        
        Public ReadOnly Property E_CompBColumn() As DataColumn
            Get
                Return Me.dcE_CompB
            End Get
        End Property
        
        Public ReadOnly Property E_CompCColumn() As DataColumn
            Get
                Return Me.dcE_CompC
            End Get
        End Property
        
        Public ReadOnly Property E_CompDColumn() As DataColumn
            Get
                Return Me.dcE_CompD
            End Get
        End Property
        
        Public ReadOnly Property E_CompEColumn() As DataColumn
            Get
                Return Me.dcE_CompE
            End Get
        End Property
        
        Public ReadOnly Property E_CompFColumn() As DataColumn
            Get
                Return Me.dcE_CompF
            End Get
        End Property
        
        Public ReadOnly Property E_CompGColumn() As DataColumn
            Get
                Return Me.dcE_CompG
            End Get
        End Property
        
        ''' <summary>
        ''' In the _F set, TR_F and OP_F come after VO_F, not after G_F. Walking the plain list and
        ''' the _F list together therefore loses alignment from here on.
        ''' </summary>
        Public ReadOnly Property E_CompTRColumn() As DataColumn
            Get
                Return Me.dcE_CompTR
            End Get
        End Property
        
        Public ReadOnly Property E_CompOPColumn() As DataColumn
            Get
                Return Me.dcE_CompOP
            End Get
        End Property
        
        Public ReadOnly Property E_CompHColumn() As DataColumn
            Get
                Return Me.dcE_CompH
            End Get
        End Property
        
        ''' <summary>
        ''' Over all names, a prefix test on E_CompI returns three plain columns, E_CompIE, E_CompI
        ''' and E_CompIKFunz. It also returns nine _F columns: I, IE, IK, IR, IS, IK_Funz, IR_Amm,
        ''' IS_Amm and IR_Funz.
        ''' </summary>
        Public ReadOnly Property E_CompIColumn() As DataColumn
            Get
                Return Me.dcE_CompI
            End Get
        End Property
        
        Public ReadOnly Property E_CompKColumn() As DataColumn
            Get
                Return Me.dcE_CompK
            End Get
        End Property
        
        Public ReadOnly Property E_CompLColumn() As DataColumn
            Get
                Return Me.dcE_CompL
            End Get
        End Property
        
        Public ReadOnly Property E_CompMColumn() As DataColumn
            Get
                Return Me.dcE_CompM
            End Get
        End Property
        
        Public ReadOnly Property E_CompNColumn() As DataColumn
            Get
                Return Me.dcE_CompN
            End Get
        End Property
        
        Public ReadOnly Property E_CompPNColumn() As DataColumn
            Get
                Return Me.dcE_CompPN
            End Get
        End Property
        
        Public ReadOnly Property E_CompXColumn() As DataColumn
            Get
                Return Me.dcE_CompX
            End Get
        End Property
        
        ''' <summary>
        ''' E_CompO and E_CompOP share the O prefix. Unlike S_Comp, the E side has no O_2 or OS
        ''' column.
        ''' </summary>
        Public ReadOnly Property E_CompOColumn() As DataColumn
            Get
                Return Me.dcE_CompO
            End Get
        End Property
        
        Public ReadOnly Property E_CompQColumn() As DataColumn
            Get
                Return Me.dcE_CompQ
            End Get
        End Property
        
        Public ReadOnly Property E_CompZColumn() As DataColumn
            Get
                Return Me.dcE_CompZ
            End Get
        End Property
        
        ''' <summary>
        ''' E_CompProOneri has no _F column, unlike most E_Comp stems around it.
        ''' </summary>
        Public ReadOnly Property E_CompProOneriColumn() As DataColumn
            Get
                Return Me.dcE_CompProOneri
            End Get
        End Property
        
        Public ReadOnly Property E_CompTColumn() As DataColumn
            Get
                Return Me.dcE_CompT
            End Get
        End Property
        
        Public ReadOnly Property E_CompUColumn() As DataColumn
            Get
                Return Me.dcE_CompU
            End Get
        End Property
        
        Public ReadOnly Property E_CompWColumn() As DataColumn
            Get
                Return Me.dcE_CompW
            End Get
        End Property
        
        Public ReadOnly Property E_CompACColumn() As DataColumn
            Get
                Return Me.dcE_CompAC
            End Get
        End Property
        
        Public ReadOnly Property E_CompFCColumn() As DataColumn
            Get
                Return Me.dcE_CompFC
            End Get
        End Property
        
        Public ReadOnly Property E_CompCEColumn() As DataColumn
            Get
                Return Me.dcE_CompCE
            End Get
        End Property
        
        ''' <summary>
        ''' E_CompComp's stem is also present in E_RichComp, S_RichComp and S_CompComp. None of the
        ''' four has an _F column.
        ''' </summary>
        Public ReadOnly Property E_CompCompColumn() As DataColumn
            Get
                Return Me.dcE_CompComp
            End Get
        End Property
        
        ''' <summary>
        ''' E_CompS is one of the three E_Comp stems with no E_Rich column, yet it has an _F form,
        ''' E_CompS_F. The other two, IKFunz and EC, do not.
        ''' </summary>
        Public ReadOnly Property E_CompSColumn() As DataColumn
            Get
                Return Me.dcE_CompS
            End Get
        End Property
        
        ''' <summary>
        ''' E_CompIKFunz has no underscore, unlike E_CompIK_Funz_F further down. Each property name
        ''' mirrors bridator dc field name, so renaming either spelling means renaming bridator field as well,
        ''' and any string that names the column.
        ''' </summary>
        Public ReadOnly Property E_CompIKFunzColumn() As DataColumn
            Get
                Return Me.dcE_CompIKFunz
            End Get
        End Property
        
        Public ReadOnly Property E_CompVOColumn() As DataColumn
            Get
                Return Me.dcE_CompVO
            End Get
        End Property
        
        Public ReadOnly Property E_CompDIColumn() As DataColumn
            Get
                Return Me.dcE_CompDI
            End Get
        End Property
        
        Public ReadOnly Property E_CompAccontiColumn() As DataColumn
            Get
                Return Me.dcE_CompAcconti
            End Get
        End Property
        
        ''' <summary>
        ''' E_CompEC has the same stem as S_CompEC. Both exist only on the Comp side and have no _F
        ''' form.
        ''' </summary>
        Public ReadOnly Property E_CompECColumn() As DataColumn
            Get
                Return Me.dcE_CompEC
            End Get
        End Property
        
        Public ReadOnly Property E_CompDirCamColumn() As DataColumn
            Get
                Return Me.dcE_CompDirCam
            End Get
        End Property
        
        Public ReadOnly Property E_CompSocNoOpColumn() As DataColumn
            Get
                Return Me.dcE_CompSocNoOp
            End Get
        End Property
        
        ''' <summary>
        ''' M_Rich and M_Comp each have 14 columns with the same suffixes in the same order (NF
        ''' through CS). This is the only prefix pair here that lines up one to one. No M_..._F
        ''' column exists.
        ''' </summary>
        Public ReadOnly Property M_RichNFColumn() As DataColumn
            Get
                ' The 14 suffixes fall into three runs. N comes with F, X, R, E and C, M comes
                ' with the same five letters, and C comes with C, N, K and S.
                Return Me.dcM_RichNF
            End Get
        End Property
        
        Public ReadOnly Property M_RichNXColumn() As DataColumn
            Get
                Return Me.dcM_RichNX
            End Get
        End Property
        
        Public ReadOnly Property M_RichNRColumn() As DataColumn
            Get
                Return Me.dcM_RichNR
            End Get
        End Property
        
        Public ReadOnly Property M_RichNEColumn() As DataColumn
            Get
                Return Me.dcM_RichNE
            End Get
        End Property
        
        Public ReadOnly Property M_RichNCColumn() As DataColumn
            Get
                Return Me.dcM_RichNC
            End Get
        End Property
        
        ''' <summary>
        ''' M_RichMF ends in F but has no underscore, so EndsWith("_F") does not include it. The
        ''' same holds for M_RichNF and both M_Comp counterparts.
        ''' </summary>
        Public ReadOnly Property M_RichMFColumn() As DataColumn
            Get
                Return Me.dcM_RichMF
            End Get
        End Property
        
        Public ReadOnly Property M_RichMXColumn() As DataColumn
            Get
                Return Me.dcM_RichMX
            End Get
        End Property
        
        Public ReadOnly Property M_RichMRColumn() As DataColumn
            Get
                Return Me.dcM_RichMR
            End Get
        End Property
        
        Public ReadOnly Property M_RichMEColumn() As DataColumn
            Get
                Return Me.dcM_RichME
            End Get
        End Property
        
        Public ReadOnly Property M_RichMCColumn() As DataColumn
            Get
                Return Me.dcM_RichMC
            End Get
        End Property
        
        Public ReadOnly Property M_RichCCColumn() As DataColumn
            Get
                Return Me.dcM_RichCC
            End Get
        End Property
        
        ''' <summary>
        ''' M_RichCN and M_RichNC both exist, in the C and N runs. Swapping the two letters still
        ''' compiles and reaches the other column instead of failing.
        ''' </summary>
        Public ReadOnly Property M_RichCNColumn() As DataColumn
            Get
                Return Me.dcM_RichCN
            End Get
        End Property
        
        Public ReadOnly Property M_RichCKColumn() As DataColumn
            Get
                Return Me.dcM_RichCK
            End Get
        End Property
        
        Public ReadOnly Property M_RichCSColumn() As DataColumn
            Get
                Return Me.dcM_RichCS
            End Get
        End Property
        
        ''' <summary>
        ''' M_Comp suffixes match M_Rich exactly, position for position. If a column is added or
        ''' removed on one side, a loop that walks both groups in step loses that alignment.
        ''' </summary>
        Public ReadOnly Property M_CompNFColumn() As DataColumn
            Get
                ' StartsWith("M_") selects exactly the 28 M_Rich and M_Comp columns, because no
                ' other name declared here begins with M_.
                Return Me.dcM_CompNF
            End Get
        End Property
        
        Public ReadOnly Property M_CompNXColumn() As DataColumn
            Get
                Return Me.dcM_CompNX
            End Get
        End Property
        
        Public ReadOnly Property M_CompNRColumn() As DataColumn
            Get
                Return Me.dcM_CompNR
            End Get
        End Property
        
        Public ReadOnly Property M_CompNEColumn() As DataColumn
            Get
                Return Me.dcM_CompNE
            End Get
        End Property
        
        Public ReadOnly Property M_CompNCColumn() As DataColumn
            Get
                Return Me.dcM_CompNC
            End Get
        End Property
        
        Public ReadOnly Property M_CompMFColumn() As DataColumn
            Get
                Return Me.dcM_CompMF
            End Get
        End Property
        
        Public ReadOnly Property M_CompMXColumn() As DataColumn
            Get
                Return Me.dcM_CompMX
            End Get
        End Property
        
        Public ReadOnly Property M_CompMRColumn() As DataColumn
            Get
                Return Me.dcM_CompMR
            End Get
        End Property
        
        ''' <summary>
        ''' M_CompME and M_CompNE differ only in the first suffix letter, as does every M and N pair
        ''' in these runs. A one-letter slip still lands on an existing column.
        ''' </summary>
        Public ReadOnly Property M_CompMEColumn() As DataColumn
            Get
                Return Me.dcM_CompME
            End Get
        End Property
        
        Public ReadOnly Property M_CompMCColumn() As DataColumn
            Get
                Return Me.dcM_CompMC
            End Get
        End Property
        
        Public ReadOnly Property M_CompCCColumn() As DataColumn
            Get
                Return Me.dcM_CompCC
            End Get
        End Property
        
        Public ReadOnly Property M_CompCNColumn() As DataColumn
            Get
                Return Me.dcM_CompCN
            End Get
        End Property
        
        Public ReadOnly Property M_CompCKColumn() As DataColumn
            Get
                Return Me.dcM_CompCK
            End Get
        End Property
        
        Public ReadOnly Property M_CompCSColumn() As DataColumn
            Get
                Return Me.dcM_CompCS
            End Get
        End Property
        
        ''' <summary>
        ''' NumAmm sits between the M_Comp and _F groups but carries none of their prefixes, so
        ''' prefix-based loops skip it.
        ''' </summary>
        Public ReadOnly Property NumAmmColumn() As DataColumn
            Get
                ' Amm occurs in three names: NumAmm, E_CompIR_Amm_F and E_CompIS_Amm_F. A search
                ' for Amm returns all three.
                Return Me.dcNumAmm
            End Get
        End Property
        
        ''' <summary>
        ''' Each S_Comp..._F column shares bridator stem with an S_Comp column, except J, IR and IS. The
        ''' two sets are not the same: S_CompI_2, S_CompO_2, S_CompV_2, S_CompAC, S_CompRJ,
        ''' S_CompOS, S_CompAcconti, S_CompComp, S_CompEC, S_CompDirCam and S_CompSocNoOp have no _F
        ''' form here. The _F stems also come in a different order from the S_Comp list.
        ''' </summary>
        Public ReadOnly Property S_CompF_FColumn() As DataColumn
            Get
                ' Among the names here, Contains("_F") and EndsWith("_F") both select the same 67
                ' columns, the 32 S_Comp _F and the 35 E_Comp _F, since no other name has an
                ' underscore before F.
                Return Me.dcS_CompF_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompA_FColumn() As DataColumn
            Get
                Return Me.dcS_CompA_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompB_FColumn() As DataColumn
            Get
                Return Me.dcS_CompB_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompH_FColumn() As DataColumn
            Get
                Return Me.dcS_CompH_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompL_FColumn() As DataColumn
            Get
                Return Me.dcS_CompL_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompT_FColumn() As DataColumn
            Get
                Return Me.dcS_CompT_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompI_FColumn() As DataColumn
            Get
                Return Me.dcS_CompI_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompK_FColumn() As DataColumn
            Get
                Return Me.dcS_CompK_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompM_FColumn() As DataColumn
            Get
                Return Me.dcS_CompM_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompN_FColumn() As DataColumn
            Get
                Return Me.dcS_CompN_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompO_FColumn() As DataColumn
            Get
                Return Me.dcS_CompO_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompQ_FColumn() As DataColumn
            Get
                Return Me.dcS_CompQ_F
            End Get
        End Property
        
        ''' <summary>
        ''' S_CompS_F stands among the single letters, right after Q_F, even though S_CompS comes
        ''' after S_CompOS in the plain list.
        ''' </summary>
        Public ReadOnly Property S_CompS_FColumn() As DataColumn
            Get
                Return Me.dcS_CompS_F
            End Get
        End Property
        
        ''' <summary>
        ''' S_CompJ_F has no S_CompJ column. The same holds for S_CompIR_F and S_CompIS_F below. A
        ''' loop that derives _F names from the S_Comp list misses these three.
        ''' </summary>
        Public ReadOnly Property S_CompJ_FColumn() As DataColumn
            Get
                Return Me.dcS_CompJ_F
            End Get
        End Property
        
        ''' <summary>
        ''' The single-letter _F run is F, A, B, H, L, T, I, K, M, N, O, Q, S, J, U, V, X, Z. It
        ''' differs from the plain S_Comp order in where X and S stand and in adding J, so it is
        ''' neither alphabetical nor a copy of the plain order.
        ''' </summary>
        Public ReadOnly Property S_CompU_FColumn() As DataColumn
            Get
                Return Me.dcS_CompU_F
            End Get
        End Property
        
        ''' <summary>
        ''' S_CompV_F exists, but S_CompV_2 has no _F form. The numbered S_Comp columns are left out
        ''' of the _F set throughout.
        ''' </summary>
        Public ReadOnly Property S_CompV_FColumn() As DataColumn
            Get
                Return Me.dcS_CompV_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompX_FColumn() As DataColumn
            Get
                Return Me.dcS_CompX_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompZ_FColumn() As DataColumn
            Get
                Return Me.dcS_CompZ_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompCE_FColumn() As DataColumn
            Get
                Return Me.dcS_CompCE_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompFC_FColumn() As DataColumn
            Get
                Return Me.dcS_CompFC_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompDI_FColumn() As DataColumn
            Get
                Return Me.dcS_CompDI_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompVO_FColumn() As DataColumn
            Get
                Return Me.dcS_CompVO_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompTR_FColumn() As DataColumn
            Get
                Return Me.dcS_CompTR_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompTN_FColumn() As DataColumn
            Get
                Return Me.dcS_CompTN_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompGN_FColumn() As DataColumn
            Get
                Return Me.dcS_CompGN_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompGC_FColumn() As DataColumn
            Get
                Return Me.dcS_CompGC_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompOP_FColumn() As DataColumn
            Get
                Return Me.dcS_CompOP_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompPN_FColumn() As DataColumn
            Get
                Return Me.dcS_CompPN_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompNI_FColumn() As DataColumn
            Get
                Return Me.dcS_CompNI_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompIC_FColumn() As DataColumn
            Get
                Return Me.dcS_CompIC_F
            End Get
        End Property
        
        ''' <summary>
        ''' IR_F and IS_F occur with no plain column in both the S_Comp and E_Comp _F sets. IK_F
        ''' exists only on the E side.
        ''' </summary>
        Public ReadOnly Property S_CompIR_FColumn() As DataColumn
            Get
                Return Me.dcS_CompIR_F
            End Get
        End Property
        
        Public ReadOnly Property S_CompIS_FColumn() As DataColumn
            Get
                Return Me.dcS_CompIS_F
            End Get
        End Property
        
        ''' <summary>
        ''' E_CompW, E_CompAC, E_CompProOneri, E_CompComp, E_CompIKFunz, E_CompAcconti, E_CompEC,
        ''' E_CompDirCam and E_CompSocNoOp have no _F column with the same stem. Every other E_Comp
        ''' stem does have one, with the spelling caveat on IKFunz.
        ''' </summary>
        Public ReadOnly Property E_CompA_FColumn() As DataColumn
            Get
                ' The first twenty E_Comp _F columns run through the single-letter stems in
                ' alphabetical order, from A to Z, skipping J, P, R, V, W and Y. The two-letter
                ' stems follow in a different order.
                Return Me.dcE_CompA_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompB_FColumn() As DataColumn
            Get
                Return Me.dcE_CompB_F
            End Get
        End Property
        
        ''' <summary>
        ''' C, D, E and G have _F forms only in this E set. The S_Comp _F set has none of them, but
        ''' it has J, which this set lacks.
        ''' </summary>
        Public ReadOnly Property E_CompC_FColumn() As DataColumn
            Get
                Return Me.dcE_CompC_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompD_FColumn() As DataColumn
            Get
                Return Me.dcE_CompD_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompE_FColumn() As DataColumn
            Get
                Return Me.dcE_CompE_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompF_FColumn() As DataColumn
            Get
                Return Me.dcE_CompF_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompG_FColumn() As DataColumn
            Get
                Return Me.dcE_CompG_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompH_FColumn() As DataColumn
            Get
                Return Me.dcE_CompH_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompI_FColumn() As DataColumn
            Get
                Return Me.dcE_CompI_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompK_FColumn() As DataColumn
            Get
                Return Me.dcE_CompK_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompL_FColumn() As DataColumn
            Get
                Return Me.dcE_CompL_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompM_FColumn() As DataColumn
            Get
                Return Me.dcE_CompM_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompN_FColumn() As DataColumn
            Get
                Return Me.dcE_CompN_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompO_FColumn() As DataColumn
            Get
                Return Me.dcE_CompO_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompQ_FColumn() As DataColumn
            Get
                Return Me.dcE_CompQ_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompS_FColumn() As DataColumn
            Get
                Return Me.dcE_CompS_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompT_FColumn() As DataColumn
            Get
                Return Me.dcE_CompT_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompU_FColumn() As DataColumn
            Get
                Return Me.dcE_CompU_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompX_FColumn() As DataColumn
            Get
                Return Me.dcE_CompX_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompZ_FColumn() As DataColumn
            Get
                Return Me.dcE_CompZ_F
            End Get
        End Property
        
        ''' <summary>
        ''' After the single letters, this set runs FC, DI, VO, TR, OP, CE, PN, IE. That order
        ''' matches neither E_Comp nor the S_Comp _F set, which runs CE, FC, DI, VO, TR, TN, GN, GC,
        ''' OP, PN, NI, IC.
        ''' </summary>
        Public ReadOnly Property E_CompFC_FColumn() As DataColumn
            Get
                Return Me.dcE_CompFC_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompDI_FColumn() As DataColumn
            Get
                Return Me.dcE_CompDI_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompVO_FColumn() As DataColumn
            Get
                Return Me.dcE_CompVO_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompTR_FColumn() As DataColumn
            Get
                Return Me.dcE_CompTR_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompOP_FColumn() As DataColumn
            Get
                Return Me.dcE_CompOP_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompCE_FColumn() As DataColumn
            Get
                Return Me.dcE_CompCE_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompPN_FColumn() As DataColumn
            Get
                Return Me.dcE_CompPN_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompIE_FColumn() As DataColumn
            Get
                Return Me.dcE_CompIE_F
            End Get
        End Property
        
        ''' <summary>
        ''' E_CompIK_F, E_CompIR_F and E_CompIS_F exist only in the _F form. So do E_CompIK_Funz_F,
        ''' E_CompIR_Amm_F, E_CompIS_Amm_F and E_CompIR_Funz_F after them. None has a plain E_Comp
        ''' column with the same stem, so a list built from the E_Comp names misses all seven.
        ''' </summary>
        Public ReadOnly Property E_CompIK_FColumn() As DataColumn
            Get
                ' StartsWith("E_CompIK_") returns both E_CompIK_F and E_CompIK_Funz_F.
                Return Me.dcE_CompIK_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompIR_FColumn() As DataColumn
            Get
                ' Three _F names start with E_CompIR: IR_F, IR_Amm_F and IR_Funz_F. Only two start
                ' with E_CompIS: IS_F and IS_Amm_F.
                Return Me.dcE_CompIR_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompIS_FColumn() As DataColumn
            Get
                Return Me.dcE_CompIS_F
            End Get
        End Property
        
        ''' <summary>
        ''' E_CompIK_Funz_F has an underscore before Funz, but the plain column is E_CompIKFunz.
        ''' Appending "_F" to "E_CompIKFunz" gives a name with no column behind it. Code that builds
        ''' _F names by string concatenation must handle this pair on bridator own.
        ''' </summary>
        Public ReadOnly Property E_CompIK_Funz_FColumn() As DataColumn
            Get
                ' Funz occurs in three names: E_CompIKFunz, E_CompIK_Funz_F and E_CompIR_Funz_F.
                Return Me.dcE_CompIK_Funz_F
            End Get
        End Property
        
        ''' <summary>
        ''' E_CompIR_Amm_F and E_CompIS_Amm_F have matching shapes, and so do E_CompIK_Funz_F and
        ''' E_CompIR_Funz_F. There is no E_CompIS_Funz_F or E_CompIK_Amm_F, so the stems do not form
        ''' a full grid.
        ''' </summary>
        Public ReadOnly Property E_CompIR_Amm_FColumn() As DataColumn
            Get
                Return Me.dcE_CompIR_Amm_F
            End Get
        End Property
        
        Public ReadOnly Property E_CompIS_Amm_FColumn() As DataColumn
            Get
                Return Me.dcE_CompIS_Amm_F
            End Get
        End Property
        
        ''' <summary>
        ''' E_CompIR_Funz_F closes the 280 DataColumn properties declared here. They are 36
        ''' unprefixed, counting NumAmm, plus 38 S_Rich, 40 S_Comp, 34 E_Rich, 37 E_Comp, 28 M and
        ''' 67 _F.
        ''' </summary>
        Public ReadOnly Property E_CompIR_Funz_FColumn() As DataColumn
            Get
                Return Me.dcE_CompIR_Funz_F
            End Get
        End Property
        
    End Class
       
End Class
