' Exposes the DataColumn objects of the nested _760_088DataTable of dsAnagrafica760 as 280
' read-only properties, so callers reach a column through a typed member instead of a name string.
' Every getter returns its dc field directly, with no check, copy or side effect, so repeated
' calls give the same object. That object can index a DataRow, supply a ColumnName for filters, or
' be compared by reference. The properties come in runs: 35 unprefixed columns, then S_Rich (38),
' S_Comp (40), E_Rich (34), E_Comp (37), M_Rich (14), M_Comp (14), NumAmm, S_Comp…_F (32) and
' E_Comp…_F (35). The runs do not mirror one another entry for entry, so code that pairs them must
' match endings by name, and nothing in these getters assigns the fields, so a property returns
' Nothing until its field has been set.
Option Strict Off
Option Explicit On

Imports System.Collections
Imports System.Data.SqlTypes

Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

	Partial Public Class _760_088DataTable
		Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable
#Region " Proprieta' "
        'property accessor 
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' The getter hands back the field itself, not a copy. Changes a caller makes on
                ' the returned DataColumn, such as Caption, DefaultValue or AllowDBNull, are
                ' therefore seen by every other caller of FLAGColumn. ReadOnly on the property
                ' only stops the field from being replaced through this member; it does not freeze
                ' the column object.
                Return dcFLAG
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                ' Reading through the column object, as in row(DatVarColumn), skips the name
                ' lookup that row("name") performs. If the field is still Nothing when that call
                ' runs, the DataRow indexer throws ArgumentNullException instead of returning a
                ' value.
                Return dcDatVar
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                ' Storing a value whose type does not match the column's DataType makes ADO.NET
                ' try a conversion. If the conversion fails, the assignment throws
                ' ArgumentException, and the row keeps bridator previous value. For example, storing
                ' the string "abc" in an Int32 column fails this way.
                Return dcOraVar
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                ' With Option Strict Off, a line such as Dim b As Boolean = row(FlagEditColumn)
                ' compiles and converts at run time. When the stored value is DBNull.Value, that
                ' conversion throws InvalidCastException, so test row.IsNull(FlagEditColumn)
                ' before reading into a typed variable.
                Return dcFlagEdit
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                ' Passing this column with DataRowVersion.Original, as in row(ChiavePadreColumn,
                ' DataRowVersion.Original), works only when the row has that version. A row that
                ' was just added and not yet accepted has no Original version, and asking for it
                ' throws VersionNotFoundException.
                Return dcChiavePadre
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                ' DataTable.Select and DataView filters and sorts take text, not a DataColumn.
                ' Build them from ChiaveCustomColumn.ColumnName rather than from the property
                ' name, because nothing here ties the two strings together.
                Return dcChiaveCustom
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property TipoStampaColumn() As DataColumn
            Get
                ' Writing through row(TipoStampaColumn) = value raises the table's ColumnChanging
                ' event before the store and ColumnChanged after it. It also moves an Unchanged
                ' row to Modified, where it stays until AcceptChanges or RejectChanges runs.
                Return dcTipoStampa
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property DisplayStColumn() As DataColumn
            Get
                ' Holding the DataColumn is steadier than holding its Ordinal. If a column ahead
                ' of this one is removed from the table, Ordinal shifts down by one, while the
                ' reference returned here still points at the same column.
                Return dcDisplaySt
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property PronStaColumn() As DataColumn
            Get
                ' If AllowDBNull is False on the returned column, storing DBNull.Value through it
                ' throws NoNullAllowedException, and the row keeps its earlier value.
                Return dcPronSta
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property CompRedditiColumn() As DataColumn
            Get
                ' CompRedditi, CompVO and CompTrust sit in the unprefixed block. They carry no S_,
                ' E_ or M_ prefix, so code that gathers columns by prefix leaves them out. CompVO
                ' is its own column, separate from S_RichVO, S_CompVO, E_RichVO and E_CompVO.
                Return dcCompRedditi
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property CompVOColumn() As DataColumn
            Get
                Return dcCompVO
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property ISAColumn() As DataColumn
            Get
                ' On a row whose RowState is Deleted, reading row(ISAColumn) throws
                ' DeletedRowInaccessibleException. Such a row can still be read with
                ' DataRowVersion.Original until the deletion is accepted.
                Return dcISA
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property CompTrustColumn() As DataColumn
            Get
                Return dcCompTrust
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property RettPrimaPresColumn() As DataColumn
            Get
                ' RettPrimaPres and RettPrimaPresIRAP are two separate columns. The suffix is
                ' written IRAP here but Irap in ForzaturaS_Irap and ForzaturaE_Irap.
                ' Type.GetProperty matches names case-sensitively by default, so code that builds
                ' these property names as strings must copy the casing as it stands.
                Return dcRettPrimaPres
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property RettPrimaPresIRAPColumn() As DataColumn
            Get
                Return dcRettPrimaPresIRAP
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property IntErroriContColumn() As DataColumn
            Get
                ' IntErroriCont has two siblings, with the suffixes IRAP and CNM. These are the
                ' same suffix spellings used on RettPrimaPresIRAP and ForzaturaCNM. All three are
                ' independent columns, and a value stored in one is not copied to the others by
                ' anything in this class.
                Return dcIntErroriCont
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property IntErroriContIRAPColumn() As DataColumn
            Get
                Return dcIntErroriContIRAP
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property IntErroriContCNMColumn() As DataColumn
            Get
                Return dcIntErroriContCNM
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property BarISARHColumn() As DataColumn
            Get
                Return dcBarISARH
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property NoStudiFCompColumn() As DataColumn
            Get
                ' NoStudiFComp and NoStudiGComp end in Comp but belong to the unprefixed block. A
                ' scan for property names ending in Comp + "Column" therefore returns six columns:
                ' these two plus S_RichComp, S_CompComp, E_RichComp and E_CompComp.
                Return dcNoStudiFComp
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property NoStudiGCompColumn() As DataColumn
            Get
                Return dcNoStudiGComp
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property TipoSocConsColumn() As DataColumn
            Get
                ' TipoSocCons and TipoSocTrasp share the TipoSoc start but are separate columns.
                ' Setting one changes nothing in the other through these getters.
                Return dcTipoSocCons
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property ConsolNazColumn() As DataColumn
            Get
                Return dcConsolNaz
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property ConsolMondColumn() As DataColumn
            Get
                Return dcConsolMond
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property TipoSocTraspColumn() As DataColumn
            Get
                Return dcTipoSocTrasp
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property MessaggiColumn() As DataColumn
            Get
                ' If the returned column is a string column with MaxLength set, storing a longer
                ' string throws. For example, with MaxLength 5, storing "abcdef" (six characters)
                ' fails, and the row keeps its earlier value.
                Return dcMessaggi
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property EseguiMesColumn() As DataColumn
            Get
                Return dcEseguiMes
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property GestF24Column() As DataColumn
            Get
                ' GestF24 ends in F24, not _F. A test for names ending with _F + "Column" leaves
                ' it out, and it is not part of the S_Comp…_F or E_Comp…_F runs at the end of the
                ' region.
                Return dcGestF24
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property BlackOutColumn() As DataColumn
            Get
                Return dcBlackOut
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property DaCalcolareColumn() As DataColumn
            Get
                Return dcDaCalcolare
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property Ricalcola760Column() As DataColumn
            Get
                Return dcRicalcola760
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property ForzaturaColumn() As DataColumn
            Get
                ' Forzatura has three siblings: CNM, S_Irap and E_Irap. The S_ and E_ in the
                ' latter two sit inside the name, not at its start. A StartsWith("S_") scan over
                ' property names skips ForzaturaS_Irap while catching every S_Rich, S_Comp and
                ' S_Comp…_F column.
                Return dcForzatura
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property ForzaturaCNMColumn() As DataColumn
            Get
                Return dcForzaturaCNM
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property ForzaturaS_IrapColumn() As DataColumn
            Get
                ' ForzaturaS_Irap and ForzaturaE_Irap are the last two unprefixed columns,
                ' bringing that block to 35 properties. The next getter opens the prefixed runs.
                Return dcForzaturaS_Irap
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property ForzaturaE_IrapColumn() As DataColumn
            Get
                Return dcForzaturaE_Irap
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichICColumn() As DataColumn
            Get
                ' S_RichIC opens the S_Rich run of 38 columns, which ends at S_RichSocNoOp. The
                ' S_Comp run that follows holds 40, so a loop that assumes equal lengths overruns
                ' S_Rich by two.
                Return dcS_RichIC
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichFColumn() As DataColumn
            Get
                Return dcS_RichF
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichSColumn() As DataColumn
            Get
                ' S_RichS is third in S_Rich. E_Rich has no S column at all, while E_Comp has
                ' E_CompS at position 30, so an S ending cannot be paired across all four S and E
                ' runs.
                Return dcS_RichS
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichAColumn() As DataColumn
            Get
                ' From S_RichA at position 4 through S_RichU at position 20, each S_Rich column
                ' has its S_Comp partner one place earlier. For example, S_RichA is 4th and
                ' S_CompA is 3rd, so pairing by index here matches S_RichA with S_CompB.
                Return dcS_RichA
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichBColumn() As DataColumn
            Get
                Return dcS_RichB
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichHColumn() As DataColumn
            Get
                Return dcS_RichH
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichLColumn() As DataColumn
            Get
                Return dcS_RichL
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichTColumn() As DataColumn
            Get
                Return dcS_RichT
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichTRColumn() As DataColumn
            Get
                Return dcS_RichTR
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichIColumn() As DataColumn
            Get
                Return dcS_RichI
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichI_2Column() As DataColumn
            Get
                ' The _2 suffix marks a second column beside S_RichI. I_2, O_2 and V_2 are the
                ' only _2 names in the table. They appear in S_Rich and S_Comp only, and none of
                ' them has an _F column.
                Return dcS_RichI_2
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichKColumn() As DataColumn
            Get
                Return dcS_RichK
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichMColumn() As DataColumn
            Get
                Return dcS_RichM
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichNColumn() As DataColumn
            Get
                Return dcS_RichN
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichPNColumn() As DataColumn
            Get
                Return dcS_RichPN
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichXColumn() As DataColumn
            Get
                Return dcS_RichX
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichOColumn() As DataColumn
            Get
                Return dcS_RichO
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichO_2Column() As DataColumn
            Get
                ' S_RichO_2 and S_CompO_2 pair with each other by name, but S_CompO_F belongs to
                ' S_CompO, not to S_CompO_2. No O_2 name carries _F.
                Return dcS_RichO_2
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichQColumn() As DataColumn
            Get
                Return dcS_RichQ
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichUColumn() As DataColumn
            Get
                Return dcS_RichU
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichCompColumn() As DataColumn
            Get
                ' S_RichComp is 21st of 38 in S_Rich, while S_CompComp is 37th of 40 in S_Comp.
                ' The S_Rich index therefore runs 16 places ahead of its partner here.
                Return dcS_RichComp
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichVColumn() As DataColumn
            Get
                ' From S_RichV at position 22 through S_RichNI at position 32, the S_Comp partner
                ' sits two places earlier. For example, S_RichV is 22nd and S_CompV is 20th,
                ' because S_RichS and S_RichComp both lie before this stretch in S_Rich only.
                Return dcS_RichV
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichV_2Column() As DataColumn
            Get
                Return dcS_RichV_2
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichZColumn() As DataColumn
            Get
                Return dcS_RichZ
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichACColumn() As DataColumn
            Get
                Return dcS_RichAC
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichFCColumn() As DataColumn
            Get
                Return dcS_RichFC
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichTNColumn() As DataColumn
            Get
                Return dcS_RichTN
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichGNColumn() As DataColumn
            Get
                Return dcS_RichGN
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichGCColumn() As DataColumn
            Get
                Return dcS_RichGC
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichRJColumn() As DataColumn
            Get
                ' S_RichRJ pairs with S_CompRJ. Neither has an _F column, and the S_CompJ_F near
                ' the end of the region is a different ending with no S_CompJ base.
                Return dcS_RichRJ
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichCEColumn() As DataColumn
            Get
                Return dcS_RichCE
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichNIColumn() As DataColumn
            Get
                Return dcS_RichNI
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichOPColumn() As DataColumn
            Get
                ' At S_RichOP the two runs line up again. S_RichOP, S_RichVO, S_RichDI and
                ' S_RichAcconti are 33rd to 36th, and so are S_CompOP, S_CompVO, S_CompDI and
                ' S_CompAcconti. This is because S_Comp inserts S_CompOS and S_CompS just before
                ' this point.
                Return dcS_RichOP
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichVOColumn() As DataColumn
            Get
                Return dcS_RichVO
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichDIColumn() As DataColumn
            Get
                Return dcS_RichDI
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichAccontiColumn() As DataColumn
            Get
                Return dcS_RichAcconti
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichDirCamColumn() As DataColumn
            Get
                ' After the shared stretch the runs split again. Position 37 is S_RichDirCam but
                ' S_CompComp, and position 38 is S_RichSocNoOp but S_CompEC. The matching DirCam
                ' and SocNoOp columns in S_Comp sit at 39 and 40.
                Return dcS_RichDirCam
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_RichSocNoOpColumn() As DataColumn
            Get
                ' S_RichSocNoOp closes S_Rich. DirCam and SocNoOp also close S_Comp, E_Rich and
                ' E_Comp, and none of the four has an _F column for either ending.
                Return dcS_RichSocNoOp
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompICColumn() As DataColumn
            Get
                ' The S_Comp names are the S_Rich names plus OS and EC. Every S_Rich name has an
                ' S_Comp name with the same ending, but the order differs. S_RichS is third in bridator
                ' group, while S_CompS comes after S_CompOS. S_RichComp sits in the middle, while
                ' S_CompComp is near the end. Code that walks the two groups by position instead
                ' of by name will pair the wrong columns.
                Return dcS_CompIC
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompFColumn() As DataColumn
            Get
                ' S_CompF is the base of S_CompF_F further down. That _F column is the first of
                ' the S_Comp…_F run, while S_CompF is second here after S_CompIC.
                Return dcS_CompF
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompAColumn() As DataColumn
            Get
                Return dcS_CompA
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompBColumn() As DataColumn
            Get
                Return dcS_CompB
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompHColumn() As DataColumn
            Get
                Return dcS_CompH
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompLColumn() As DataColumn
            Get
                Return dcS_CompL
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompTColumn() As DataColumn
            Get
                Return dcS_CompT
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompTRColumn() As DataColumn
            Get
                Return dcS_CompTR
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompIColumn() As DataColumn
            Get
                ' S_CompI and S_CompI_2 are two columns. S_CompI_F attaches to S_CompI only, and
                ' S_CompI_2 has no _F column.
                Return dcS_CompI
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompI_2Column() As DataColumn
            Get
                Return dcS_CompI_2
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompKColumn() As DataColumn
            Get
                Return dcS_CompK
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompMColumn() As DataColumn
            Get
                Return dcS_CompM
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompNColumn() As DataColumn
            Get
                Return dcS_CompN
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompPNColumn() As DataColumn
            Get
                Return dcS_CompPN
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompXColumn() As DataColumn
            Get
                Return dcS_CompX
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompOColumn() As DataColumn
            Get
                Return dcS_CompO
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompO_2Column() As DataColumn
            Get
                Return dcS_CompO_2
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompQColumn() As DataColumn
            Get
                Return dcS_CompQ
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompUColumn() As DataColumn
            Get
                Return dcS_CompU
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompVColumn() As DataColumn
            Get
                ' S_CompV has S_CompV_F; S_CompV_2 has none. A loop that appends _F to every
                ' S_Comp ending looks up S_CompV_2_F, which no property here provides.
                Return dcS_CompV
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompV_2Column() As DataColumn
            Get
                Return dcS_CompV_2
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompZColumn() As DataColumn
            Get
                Return dcS_CompZ
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompACColumn() As DataColumn
            Get
                ' S_CompAC is one of 11 S_Comp columns without an _F form. The others are I_2,
                ' O_2, V_2, RJ, OS, Acconti, Comp, EC, DirCam and SocNoOp. The remaining 29 S_Comp
                ' endings each have a matching S_Comp…_F property.
                Return dcS_CompAC
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompFCColumn() As DataColumn
            Get
                Return dcS_CompFC
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompTNColumn() As DataColumn
            Get
                Return dcS_CompTN
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompGNColumn() As DataColumn
            Get
                Return dcS_CompGN
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompGCColumn() As DataColumn
            Get
                Return dcS_CompGC
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompRJColumn() As DataColumn
            Get
                Return dcS_CompRJ
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompCEColumn() As DataColumn
            Get
                Return dcS_CompCE
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompNIColumn() As DataColumn
            Get
                Return dcS_CompNI
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompOSColumn() As DataColumn
            Get
                ' S_CompOS has no S_Rich partner and no _F form. It is one of the two names, with
                ' S_CompEC, that S_Comp adds over S_Rich.
                Return dcS_CompOS
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompSColumn() As DataColumn
            Get
                ' S_CompS is 32nd here, while S_CompS_F is 13th in the S_Comp…_F run. The same
                ' ending sits at different indexes in the base run and the _F run.
                Return dcS_CompS
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompOPColumn() As DataColumn
            Get
                Return dcS_CompOP
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompVOColumn() As DataColumn
            Get
                Return dcS_CompVO
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompDIColumn() As DataColumn
            Get
                Return dcS_CompDI
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompAccontiColumn() As DataColumn
            Get
                Return dcS_CompAcconti
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompCompColumn() As DataColumn
            Get
                Return dcS_CompComp
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompECColumn() As DataColumn
            Get
                ' S_CompEC has no S_Rich or _F counterpart. E_CompEC exists in E_Comp but not in
                ' E_Rich, so EC belongs to both Comp runs and to neither Rich run.
                Return dcS_CompEC
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompDirCamColumn() As DataColumn
            Get
                Return dcS_CompDirCam
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompSocNoOpColumn() As DataColumn
            Get
                Return dcS_CompSocNoOp
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichIEColumn() As DataColumn
            Get
                ' E_RichIE opens the E_Rich run of 34 columns. It starts with IE where the S runs
                ' start with IC. E_Comp, which follows, holds 37 columns.
                Return dcE_RichIE
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichAColumn() As DataColumn
            Get
                Return dcE_RichA
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichBColumn() As DataColumn
            Get
                Return dcE_RichB
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichCColumn() As DataColumn
            Get
                ' E_RichC, E_RichD, E_RichE and E_RichG have no S_Rich or S_Comp counterpart. Code
                ' that maps S endings onto E endings finds nothing for these four.
                Return dcE_RichC
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichDColumn() As DataColumn
            Get
                Return dcE_RichD
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichEColumn() As DataColumn
            Get
                Return dcE_RichE
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichFColumn() As DataColumn
            Get
                Return dcE_RichF
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichGColumn() As DataColumn
            Get
                Return dcE_RichG
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichTRColumn() As DataColumn
            Get
                ' In the E runs TR and OP come right after G, at positions 9 and 10. In the S
                ' runs, by contrast, TR follows T and OP comes near the end. A mapping between S
                ' and E columns must go by ending, not by index.
                Return dcE_RichTR
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichOPColumn() As DataColumn
            Get
                Return dcE_RichOP
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichHColumn() As DataColumn
            Get
                Return dcE_RichH
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichIColumn() As DataColumn
            Get
                Return dcE_RichI
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichKColumn() As DataColumn
            Get
                Return dcE_RichK
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichLColumn() As DataColumn
            Get
                Return dcE_RichL
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichMColumn() As DataColumn
            Get
                Return dcE_RichM
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichNColumn() As DataColumn
            Get
                Return dcE_RichN
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichPNColumn() As DataColumn
            Get
                Return dcE_RichPN
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichXColumn() As DataColumn
            Get
                Return dcE_RichX
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichOColumn() As DataColumn
            Get
                Return dcE_RichO
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichQColumn() As DataColumn
            Get
                Return dcE_RichQ
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichZColumn() As DataColumn
            Get
                Return dcE_RichZ
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichProOneriColumn() As DataColumn
            Get
                ' E_RichProOneri is 22nd in E_Rich, and E_CompProOneri is 22nd in E_Comp. Neither
                ' has an _F column and neither has an S counterpart.
                Return dcE_RichProOneri
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichTColumn() As DataColumn
            Get
                Return dcE_RichT
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichUColumn() As DataColumn
            Get
                Return dcE_RichU
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichWColumn() As DataColumn
            Get
                ' E_RichW pairs with E_CompW at position 25 in both runs. W is one of the 9 E_Comp
                ' endings with no _F form.
                Return dcE_RichW
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichACColumn() As DataColumn
            Get
                Return dcE_RichAC
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichFCColumn() As DataColumn
            Get
                Return dcE_RichFC
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichCEColumn() As DataColumn
            Get
                Return dcE_RichCE
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichCompColumn() As DataColumn
            Get
                ' E_RichComp at position 29 is the last place where E_Rich and E_Comp agree by
                ' index. Positions 1 to 29, IE through Comp, hold the same endings in both runs.
                Return dcE_RichComp
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichVOColumn() As DataColumn
            Get
                ' From here the E runs drift apart. E_RichVO is 30th, but E_CompVO is 32nd,
                ' because E_Comp inserts E_CompS and E_CompIKFunz first. E_RichDI and
                ' E_RichAcconti likewise pair with positions 33 and 34.
                Return dcE_RichVO
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichDIColumn() As DataColumn
            Get
                Return dcE_RichDI
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichAccontiColumn() As DataColumn
            Get
                Return dcE_RichAcconti
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichDirCamColumn() As DataColumn
            Get
                ' E_RichDirCam is 33rd, while E_CompDirCam is 36th. E_CompEC sits between
                ' E_CompAcconti and E_CompDirCam, which adds a third place of offset at this
                ' point.
                Return dcE_RichDirCam
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_RichSocNoOpColumn() As DataColumn
            Get
                Return dcE_RichSocNoOp
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompIEColumn() As DataColumn
            Get
                ' E_CompIE opens E_Comp. Its _F form, E_CompIE_F, is 28th of 35 in the E_Comp…_F
                ' run rather than first.
                Return dcE_CompIE
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompAColumn() As DataColumn
            Get
                Return dcE_CompA
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompBColumn() As DataColumn
            Get
                Return dcE_CompB
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompCColumn() As DataColumn
            Get
                Return dcE_CompC
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompDColumn() As DataColumn
            Get
                Return dcE_CompD
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompEColumn() As DataColumn
            Get
                Return dcE_CompE
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompFColumn() As DataColumn
            Get
                ' E_CompF is the base of E_CompF_F. It is a different column from S_CompF and
                ' S_CompF_F, so the prefix has to be part of any name match.
                Return dcE_CompF
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompGColumn() As DataColumn
            Get
                Return dcE_CompG
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompTRColumn() As DataColumn
            Get
                Return dcE_CompTR
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompOPColumn() As DataColumn
            Get
                Return dcE_CompOP
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompHColumn() As DataColumn
            Get
                Return dcE_CompH
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompIColumn() As DataColumn
            Get
                Return dcE_CompI
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompKColumn() As DataColumn
            Get
                Return dcE_CompK
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompLColumn() As DataColumn
            Get
                Return dcE_CompL
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompMColumn() As DataColumn
            Get
                Return dcE_CompM
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompNColumn() As DataColumn
            Get
                Return dcE_CompN
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompPNColumn() As DataColumn
            Get
                Return dcE_CompPN
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompXColumn() As DataColumn
            Get
                Return dcE_CompX
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompOColumn() As DataColumn
            Get
                Return dcE_CompO
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompQColumn() As DataColumn
            Get
                Return dcE_CompQ
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompZColumn() As DataColumn
            Get
                Return dcE_CompZ
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompProOneriColumn() As DataColumn
            Get
                Return dcE_CompProOneri
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompTColumn() As DataColumn
            Get
                Return dcE_CompT
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompUColumn() As DataColumn
            Get
                Return dcE_CompU
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompWColumn() As DataColumn
            Get
                Return dcE_CompW
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompACColumn() As DataColumn
            Get
                Return dcE_CompAC
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompFCColumn() As DataColumn
            Get
                Return dcE_CompFC
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompCEColumn() As DataColumn
            Get
                Return dcE_CompCE
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompCompColumn() As DataColumn
            Get
                Return dcE_CompComp
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompSColumn() As DataColumn
            Get
                ' E_CompS has no E_Rich partner, but it has an _F form, E_CompS_F. In the S runs
                ' the S ending exists in both S_Rich and S_Comp.
                Return dcE_CompS
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompIKFunzColumn() As DataColumn
            Get
                ' The name here is written IKFunz with no underscore, while the _F run has
                ' E_CompIK_Funz_F with one. Appending _F to this name gives E_CompIKFunz_F, which
                ' no property provides. E_CompIK_F also exists, with no E_CompIK base.
                Return dcE_CompIKFunz
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompVOColumn() As DataColumn
            Get
                Return dcE_CompVO
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompDIColumn() As DataColumn
            Get
                Return dcE_CompDI
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompAccontiColumn() As DataColumn
            Get
                Return dcE_CompAcconti
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompECColumn() As DataColumn
            Get
                ' E_CompEC mirrors S_CompEC. It has no Rich partner and no _F form.
                Return dcE_CompEC
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompDirCamColumn() As DataColumn
            Get
                Return dcE_CompDirCam
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompSocNoOpColumn() As DataColumn
            Get
                ' E_CompSocNoOp closes E_Comp at position 37, three beyond E_RichSocNoOp at 34.
                ' The three extra names are S, IKFunz and EC.
                Return dcE_CompSocNoOp
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_RichNFColumn() As DataColumn
            Get
                ' M_RichNF opens M_Rich, 14 columns in three sets: NF NX NR NE NC, then MF MX MR
                ' ME MC, then CC CN CK CS. M_Comp below repeats the same 14 endings in the same
                ' order.
                Return dcM_RichNF
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_RichNXColumn() As DataColumn
            Get
                Return dcM_RichNX
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_RichNRColumn() As DataColumn
            Get
                Return dcM_RichNR
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_RichNEColumn() As DataColumn
            Get
                Return dcM_RichNE
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_RichNCColumn() As DataColumn
            Get
                Return dcM_RichNC
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_RichMFColumn() As DataColumn
            Get
                ' The second set mirrors the first with M in place of N as the first letter. MF to
                ' MC end in the same F, X, R, E, C letters as NF to NC.
                Return dcM_RichMF
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_RichMXColumn() As DataColumn
            Get
                Return dcM_RichMX
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_RichMRColumn() As DataColumn
            Get
                Return dcM_RichMR
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_RichMEColumn() As DataColumn
            Get
                Return dcM_RichME
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_RichMCColumn() As DataColumn
            Get
                Return dcM_RichMC
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_RichCCColumn() As DataColumn
            Get
                ' The third set does not follow that pattern. Its endings are CC, CN, CK and CS,
                ' so a loop that rebuilds names from the F/X/R/E/C letters covers only the first
                ' ten of the 14.
                Return dcM_RichCC
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_RichCNColumn() As DataColumn
            Get
                Return dcM_RichCN
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_RichCKColumn() As DataColumn
            Get
                Return dcM_RichCK
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_RichCSColumn() As DataColumn
            Get
                Return dcM_RichCS
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_CompNFColumn() As DataColumn
            Get
                ' Unlike the S and E runs, M_Rich and M_Comp line up by index. Position k in one
                ' pairs with position k in the other; for example, position 11 gives M_RichCC and
                ' M_CompCC. No M column has an _F form.
                Return dcM_CompNF
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_CompNXColumn() As DataColumn
            Get
                Return dcM_CompNX
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_CompNRColumn() As DataColumn
            Get
                Return dcM_CompNR
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_CompNEColumn() As DataColumn
            Get
                Return dcM_CompNE
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_CompNCColumn() As DataColumn
            Get
                Return dcM_CompNC
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_CompMFColumn() As DataColumn
            Get
                Return dcM_CompMF
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_CompMXColumn() As DataColumn
            Get
                Return dcM_CompMX
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_CompMRColumn() As DataColumn
            Get
                Return dcM_CompMR
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_CompMEColumn() As DataColumn
            Get
                Return dcM_CompME
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_CompMCColumn() As DataColumn
            Get
                Return dcM_CompMC
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_CompCCColumn() As DataColumn
            Get
                Return dcM_CompCC
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_CompCNColumn() As DataColumn
            Get
                Return dcM_CompCN
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_CompCKColumn() As DataColumn
            Get
                Return dcM_CompCK
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property M_CompCSColumn() As DataColumn
            Get
                Return dcM_CompCS
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property NumAmmColumn() As DataColumn
            Get
                ' NumAmm stands alone between M_Comp and the _F runs. It is separate from
                ' E_CompIR_Amm_F and E_CompIS_Amm_F, which also contain Amm.
                Return dcNumAmm
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompF_FColumn() As DataColumn
            Get
                ' S_CompF_F opens the S_Comp…_F run of 32 columns. Of these, 29 match an S_Comp
                ' ending, and S_CompJ_F, S_CompIR_F and S_CompIS_F have no S_Comp base.
                Return dcS_CompF_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompA_FColumn() As DataColumn
            Get
                Return dcS_CompA_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompB_FColumn() As DataColumn
            Get
                Return dcS_CompB_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompH_FColumn() As DataColumn
            Get
                Return dcS_CompH_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompL_FColumn() As DataColumn
            Get
                Return dcS_CompL_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompT_FColumn() As DataColumn
            Get
                Return dcS_CompT_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompI_FColumn() As DataColumn
            Get
                ' S_CompI_F is 7th here, while S_CompI is 9th in S_Comp. The orders differ, so the
                ' _F run cannot be walked in step with the base run.
                Return dcS_CompI_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompK_FColumn() As DataColumn
            Get
                Return dcS_CompK_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompM_FColumn() As DataColumn
            Get
                Return dcS_CompM_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompN_FColumn() As DataColumn
            Get
                Return dcS_CompN_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompO_FColumn() As DataColumn
            Get
                Return dcS_CompO_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompQ_FColumn() As DataColumn
            Get
                Return dcS_CompQ_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompS_FColumn() As DataColumn
            Get
                ' S_CompS_F is 13th in this run, while S_CompS is 32nd in S_Comp. That is a gap of
                ' 19 places for the same ending.
                Return dcS_CompS_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompJ_FColumn() As DataColumn
            Get
                ' S_CompJ_F has no S_CompJ. It is the only name in the table with a bare J ending,
                ' and S_CompRJ is a separate ending without an _F form.
                Return dcS_CompJ_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompU_FColumn() As DataColumn
            Get
                Return dcS_CompU_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompV_FColumn() As DataColumn
            Get
                Return dcS_CompV_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompX_FColumn() As DataColumn
            Get
                Return dcS_CompX_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompZ_FColumn() As DataColumn
            Get
                Return dcS_CompZ_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompCE_FColumn() As DataColumn
            Get
                Return dcS_CompCE_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompFC_FColumn() As DataColumn
            Get
                Return dcS_CompFC_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompDI_FColumn() As DataColumn
            Get
                Return dcS_CompDI_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompVO_FColumn() As DataColumn
            Get
                Return dcS_CompVO_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompTR_FColumn() As DataColumn
            Get
                ' S_CompTR_F is 23rd here, but S_CompTR is 8th in S_Comp. TN, GN and GC follow at
                ' 24 to 26.
                Return dcS_CompTR_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompTN_FColumn() As DataColumn
            Get
                Return dcS_CompTN_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompGN_FColumn() As DataColumn
            Get
                Return dcS_CompGN_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompGC_FColumn() As DataColumn
            Get
                Return dcS_CompGC_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompOP_FColumn() As DataColumn
            Get
                Return dcS_CompOP_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompPN_FColumn() As DataColumn
            Get
                Return dcS_CompPN_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompNI_FColumn() As DataColumn
            Get
                Return dcS_CompNI_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompIC_FColumn() As DataColumn
            Get
                ' S_CompIC_F is 30th of 32. S_CompIC, by contrast, is the first S_Comp column, so
                ' the first base column's _F form is near the end of this run.
                Return dcS_CompIC_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompIR_FColumn() As DataColumn
            Get
                ' S_CompIR_F and S_CompIS_F close the run with endings absent from S_Comp.
                ' E_CompIR_F and E_CompIS_F repeat the same two endings in the E_Comp…_F run.
                Return dcS_CompIR_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property S_CompIS_FColumn() As DataColumn
            Get
                Return dcS_CompIS_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompA_FColumn() As DataColumn
            Get
                ' E_CompA_F opens the E_Comp…_F run of 35 columns. Of these, 28 match an E_Comp
                ' ending, and the last seven, from E_CompIK_F on, have no base with the exact same
                ' name.
                Return dcE_CompA_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompB_FColumn() As DataColumn
            Get
                Return dcE_CompB_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompC_FColumn() As DataColumn
            Get
                Return dcE_CompC_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompD_FColumn() As DataColumn
            Get
                Return dcE_CompD_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompE_FColumn() As DataColumn
            Get
                Return dcE_CompE_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompF_FColumn() As DataColumn
            Get
                Return dcE_CompF_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompG_FColumn() As DataColumn
            Get
                Return dcE_CompG_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompH_FColumn() As DataColumn
            Get
                Return dcE_CompH_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompI_FColumn() As DataColumn
            Get
                Return dcE_CompI_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompK_FColumn() As DataColumn
            Get
                Return dcE_CompK_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompL_FColumn() As DataColumn
            Get
                Return dcE_CompL_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompM_FColumn() As DataColumn
            Get
                Return dcE_CompM_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompN_FColumn() As DataColumn
            Get
                Return dcE_CompN_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompO_FColumn() As DataColumn
            Get
                Return dcE_CompO_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompQ_FColumn() As DataColumn
            Get
                Return dcE_CompQ_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompS_FColumn() As DataColumn
            Get
                ' E_CompS_F is 16th here, while E_CompS is 30th in E_Comp. As in the S runs, the
                ' _F order differs from the base order.
                Return dcE_CompS_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompT_FColumn() As DataColumn
            Get
                Return dcE_CompT_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompU_FColumn() As DataColumn
            Get
                Return dcE_CompU_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompX_FColumn() As DataColumn
            Get
                Return dcE_CompX_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompZ_FColumn() As DataColumn
            Get
                Return dcE_CompZ_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompFC_FColumn() As DataColumn
            Get
                ' From E_CompFC_F on, the order jumps: FC, DI, VO, TR, OP, CE, PN, IE fill
                ' positions 21 to 28. In E_Comp, TR, OP and IE come much earlier.
                Return dcE_CompFC_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompDI_FColumn() As DataColumn
            Get
                Return dcE_CompDI_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompVO_FColumn() As DataColumn
            Get
                Return dcE_CompVO_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompTR_FColumn() As DataColumn
            Get
                Return dcE_CompTR_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompOP_FColumn() As DataColumn
            Get
                Return dcE_CompOP_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompCE_FColumn() As DataColumn
            Get
                Return dcE_CompCE_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompPN_FColumn() As DataColumn
            Get
                Return dcE_CompPN_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompIE_FColumn() As DataColumn
            Get
                ' E_CompIE_F is 28th. It is the last _F column here whose name is its E_Comp base
                ' plus _F.
                Return dcE_CompIE_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompIK_FColumn() As DataColumn
            Get
                ' E_CompIK_F, E_CompIR_F and E_CompIS_F are 29th to 31st. None has an E_Comp
                ' column of the same ending, so code that strips _F to find a base gets no match
                ' for them.
                Return dcE_CompIK_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompIR_FColumn() As DataColumn
            Get
                Return dcE_CompIR_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompIS_FColumn() As DataColumn
            Get
                Return dcE_CompIS_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompIK_Funz_FColumn() As DataColumn
            Get
                ' E_CompIK_Funz_F is separate from E_CompIK_F. By name it is closest to
                ' E_CompIKFunz, but the underscores differ, so only an explicit mapping links the
                ' two.
                Return dcE_CompIK_Funz_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompIR_Amm_FColumn() As DataColumn
            Get
                Return dcE_CompIR_Amm_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompIS_Amm_FColumn() As DataColumn
            Get
                ' E_CompIS_Amm_F has no Funz sibling. IS appears as E_CompIS_F and E_CompIS_Amm_F
                ' only, while IR appears in three forms.
                Return dcE_CompIS_Amm_F
            End Get
        End Property

        'property accessor 
        Public ReadOnly Property E_CompIR_Funz_FColumn() As DataColumn
            Get
                ' E_CompIR_Funz_F closes the region as the 280th property. IR has three forms
                ' here, E_CompIR_F, E_CompIR_Amm_F and E_CompIR_Funz_F, and each returns its own
                ' column.
                Return dcE_CompIR_Funz_F
            End Get
        End Property

#End Region 'Proprieta'

	End Class

End Class
