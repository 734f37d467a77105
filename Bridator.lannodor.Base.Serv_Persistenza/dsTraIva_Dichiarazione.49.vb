' Gives typed access to the columns of the _IVA_088 table in the dsTraIva_Dichiarazione dataset,
' together with a row count, a typed row indexer and a schema clone. Each column property hands
' back a DataColumn object held in a field. Callers pass that object to a row's indexer to read or
' write the value. A column object works only with rows of the table it belongs to, so the fields
' must be bound to this instance's own columns before any property is read. Clone keeps that
' binding right for a copy by running InitVars on it before returning it.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _IVA_088DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Every column property in this class returns a stored DataColumn field rather than
        ''' looking the column up by name. Each property is therefore only as good as the binding of
        ''' bridator field to this table's columns, and that binding is redone for a clone in Clone.
        ''' </summary>
        Public ReadOnly Property ChkLst_Altro02DexColumn() As DataColumn
            Get
                ' Passing the returned object to a row, as in row(table.ChkLst_Altro02DexColumn),
                ' reaches the value without the name search that row("...") does in the Columns
                ' collection. If the field was never assigned, the result is Nothing, and the row
                ' indexer then throws ArgumentNullException.
                Return Me.dcChkLst_Altro02Dex
            End Get
        End Property
        
        ''' <summary>
        ''' The object returned belongs to one DataTable. Using it on a row of a different table,
        ''' even one with an identical schema, makes the row indexer throw ArgumentException. Clone
        ''' avoids that failure by rebinding the copy's own fields.
        ''' </summary>
        Public ReadOnly Property ChkLst_Altro02YesColumn() As DataColumn
            Get
                ' The returned column carries DataType, DefaultValue and AllowDBNull, which can be
                ' checked before a write. A value that cannot be converted to the column's
                ' DataType makes the row indexer throw ArgumentException, for example the text
                ' "abc" written to an Int32 column.
                Return Me.dcChkLst_Altro02Yes
            End Get
        End Property
        
        ''' <summary>
        ''' Yes and No are two separate columns, so a row can hold a value in either, in both or in
        ''' neither. Reading only the Yes column cannot tell a stored No apart from an empty pair,
        ''' and the getter does nothing to keep the two consistent.
        ''' </summary>
        Public ReadOnly Property ChkLst_Altro02NoColumn() As DataColumn
            Get
                ' A cleared value reads back as DBNull.Value, and a direct CBool or CType on that
                ' result throws InvalidCastException. Calling row.IsNull with this column first
                ' separates the empty case from a stored value.
                Return Me.dcChkLst_Altro02No
            End Get
        End Property
        
        ''' <summary>
        ''' Each Altro item from 03 to 10 spans four adjacent columns in the same order: Cod, Dex,
        ''' Yes and No. Code that handles one item by bridator number has to touch all four properties
        ''' for that number.
        ''' </summary>
        Public ReadOnly Property ChkLst_Altro03CodColumn() As DataColumn
            Get
                ' Item 02 appears earlier with Dex, Yes and No and no Cod beside them, so the
                ' four-column run Cod, Dex, Yes, No starts at 03. A loop over item numbers 02 to
                ' 10 that asks for a Cod column on every pass has to handle 02 on its own.
                Return Me.dcChkLst_Altro03Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro03DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro03Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro03YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro03Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro03NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro03No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro04CodColumn() As DataColumn
            Get
                ' The item number is written with two digits in the member name, so item 4 is
                ' ChkLst_Altro04CodColumn and item 10 is ChkLst_Altro10CodColumn. Code that builds
                ' member names from a number needs the padding, as in n.ToString("00"), or it will
                ' look for Altro4 and find nothing.
                Return Me.dcChkLst_Altro04Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro04DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro04Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro04YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro04Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro04NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro04No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro05CodColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro05Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro05DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro05Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro05YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro05Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro05NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro05No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro06CodColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro06Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro06DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro06Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro06YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro06Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro06NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro06No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro07CodColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro07Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro07DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro07Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro07YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro07Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro07NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro07No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro08CodColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro08Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro08DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro08Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro08YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro08Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro08NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro08No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro09CodColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro09Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro09DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro09Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro09YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro09Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro09NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro09No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro10CodColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro10Cod
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro10DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro10Dex
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro10YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro10Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Altro10NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro10No
            End Get
        End Property
        
        ''' <summary>
        ''' DatVarF24 and OraVarF24 are a date column and a time column paired by name. The same
        ''' Dat/Ora pairing repeats for Forn, RicTrasfYes, Ric26PR, Perd, VXdaF24, ImpCaFi, ISA,
        ''' CompVP, Arch and Arch26PR. When a stamp is written, both columns of bridator pair should be
        ''' updated together.
        ''' </summary>
        Public ReadOnly Property DatVarF24Column() As DataColumn
            Get
                ' The getter returns the column itself, not a stamp value. To read the stamp, the
                ' caller indexes the row with this column and with OraVarF24Column and combines
                ' the two results. Ordering rows by the date column alone leaves two stamps of the
                ' same day, say 10:00 and 09:00, tied with each other.
                Return Me.dcDatVarF24
            End Get
        End Property
        
        Public ReadOnly Property OraVarF24Column() As DataColumn
            Get
                Return Me.dcOraVarF24
            End Get
        End Property
        
        Public ReadOnly Property IvaMiniColumn() As DataColumn
            Get
                Return Me.dcIvaMini
            End Get
        End Property
        
        Public ReadOnly Property AnnotazioniColumn() As DataColumn
            Get
                ' If this column has a MaxLength set, writing a longer string through it throws
                ' ArgumentException. A MaxLength of -1 means no limit, so the returned column's
                ' MaxLength tells how much text a row can take here.
                Return Me.dcAnnotazioni
            End Get
        End Property
        
        Public ReadOnly Property Var_DataF24Column() As DataColumn
            Get
                ' Var_DataF24 and Var_OraF24 form a second date and time pair whose names differ
                ' from DatVarF24 and OraVarF24 only in word order and the Var_ prefix. They are
                ' different DataColumn objects, so a stamp written through one pair is written to
                ' other columns than the first pair's.
                Return Me.dcVar_DataF24
            End Get
        End Property
        
        Public ReadOnly Property Var_OraF24Column() As DataColumn
            Get
                Return Me.dcVar_OraF24
            End Get
        End Property
        
        Public ReadOnly Property ChkLstA_CodAttYesColumn() As DataColumn
            Get
                ' The ChkLstA_ group keeps the Yes/No shape: CodAtt, AliMedia, OpNoImp, OpAcq,
                ' OpNoSogg, ProdAgric and CredIva each have a Yes getter and a No getter. The
                ' ChkLstA_, ChkLstB_ and plain ChkLst_ prefixes name separate columns, so a stem
                ' that appears under two prefixes means two columns.
                Return Me.dcChkLstA_CodAttYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstA_CodAttNoColumn() As DataColumn
            Get
                Return Me.dcChkLstA_CodAttNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstA_AliMediaYesColumn() As DataColumn
            Get
                Return Me.dcChkLstA_AliMediaYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstA_AliMediaNoColumn() As DataColumn
            Get
                Return Me.dcChkLstA_AliMediaNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstA_OpNoImpYesColumn() As DataColumn
            Get
                Return Me.dcChkLstA_OpNoImpYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstA_OpNoImpNoColumn() As DataColumn
            Get
                Return Me.dcChkLstA_OpNoImpNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstA_OpAcqYesColumn() As DataColumn
            Get
                Return Me.dcChkLstA_OpAcqYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstA_OpAcqNoColumn() As DataColumn
            Get
                Return Me.dcChkLstA_OpAcqNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstA_OpNoSoggYesColumn() As DataColumn
            Get
                Return Me.dcChkLstA_OpNoSoggYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstA_OpNoSoggNoColumn() As DataColumn
            Get
                Return Me.dcChkLstA_OpNoSoggNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstA_ProdAgricYesColumn() As DataColumn
            Get
                Return Me.dcChkLstA_ProdAgricYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstA_ProdAgricNoColumn() As DataColumn
            Get
                Return Me.dcChkLstA_ProdAgricNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstA_CredIvaYesColumn() As DataColumn
            Get
                Return Me.dcChkLstA_CredIvaYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstA_CredIvaNoColumn() As DataColumn
            Get
                Return Me.dcChkLstA_CredIvaNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_SoleFattureYeColumn() As DataColumn
            Get
                ' This Yes getter ends in "Ye" rather than "Yes", while its partner ends in "No".
                ' Code that builds a member name by appending "Yes" to a stem will not find it.
                ' The same holds for ChkLstB_IvaCorrispYe, and ChkLstB_ImpCorrettiY and
                ' ChkLstB_ImpCorrettiN shorten both ends to one letter.
                Return Me.dcChkLst_SoleFattureYe
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_SoleFattureNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_SoleFattureNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_EsportYesColumn() As DataColumn
            Get
                Return Me.dcChkLstB_EsportYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_EsportNoColumn() As DataColumn
            Get
                Return Me.dcChkLstB_EsportNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_SocOpYesColumn() As DataColumn
            Get
                Return Me.dcChkLstB_SocOpYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_SocOpNoColumn() As DataColumn
            Get
                Return Me.dcChkLstB_SocOpNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_IvaDovColumn() As DataColumn
            Get
                ' ChkLstB_IvaDov stands alone in the middle of the ChkLstB_ Yes/No pairs, with no
                ' Yes or No variant beside it. Code that walks this group two getters at a time
                ' must step over it, or every pair after it is shifted by one.
                Return Me.dcChkLstB_IvaDov
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_ContabYesColumn() As DataColumn
            Get
                Return Me.dcChkLstB_ContabYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_ContabNoColumn() As DataColumn
            Get
                Return Me.dcChkLstB_ContabNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_RegistriYesColumn() As DataColumn
            Get
                Return Me.dcChkLstB_RegistriYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_RegistriNoColumn() As DataColumn
            Get
                Return Me.dcChkLstB_RegistriNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_DefinitYesColumn() As DataColumn
            Get
                Return Me.dcChkLstB_DefinitYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_DefinitNoColumn() As DataColumn
            Get
                Return Me.dcChkLstB_DefinitNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_LiquidYesColumn() As DataColumn
            Get
                Return Me.dcChkLstB_LiquidYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_LiquidNoColumn() As DataColumn
            Get
                Return Me.dcChkLstB_LiquidNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_LiqDebYesColumn() As DataColumn
            Get
                Return Me.dcChkLstB_LiqDebYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_LiqDebNoColumn() As DataColumn
            Get
                Return Me.dcChkLstB_LiqDebNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_OrizzYesColumn() As DataColumn
            Get
                Return Me.dcChkLstB_OrizzYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_OrizzNoColumn() As DataColumn
            Get
                Return Me.dcChkLstB_OrizzNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_ImponVEYesColumn() As DataColumn
            Get
                Return Me.dcChkLstB_ImponVEYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_ImponVENoColumn() As DataColumn
            Get
                Return Me.dcChkLstB_ImponVENo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_ImpCorrettiYColumn() As DataColumn
            Get
                Return Me.dcChkLstB_ImpCorrettiY
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_ImpCorrettiNColumn() As DataColumn
            Get
                Return Me.dcChkLstB_ImpCorrettiN
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_ImponVFYesColumn() As DataColumn
            Get
                Return Me.dcChkLstB_ImponVFYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_ImponVFNoColumn() As DataColumn
            Get
                Return Me.dcChkLstB_ImponVFNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_IvaCorrispYeColumn() As DataColumn
            Get
                Return Me.dcChkLstB_IvaCorrispYe
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_IvaCorrispNoColumn() As DataColumn
            Get
                Return Me.dcChkLstB_IvaCorrispNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_RegimiYesColumn() As DataColumn
            Get
                Return Me.dcChkLstB_RegimiYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_RegimiNoColumn() As DataColumn
            Get
                Return Me.dcChkLstB_RegimiNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_ImponVHYesColumn() As DataColumn
            Get
                Return Me.dcChkLstB_ImponVHYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_ImponVHNoColumn() As DataColumn
            Get
                Return Me.dcChkLstB_ImponVHNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_ImponVLYesColumn() As DataColumn
            Get
                Return Me.dcChkLstB_ImponVLYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_ImponVLNoColumn() As DataColumn
            Get
                Return Me.dcChkLstB_ImponVLNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_VistoConfYesColumn() As DataColumn
            Get
                Return Me.dcChkLstB_VistoConfYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstB_VistoConfNoColumn() As DataColumn
            Get
                Return Me.dcChkLstB_VistoConfNo
            End Get
        End Property
        
        Public ReadOnly Property DatChkListColumn() As DataColumn
            Get
                ' DatChkList is a date column with no OraChkList getter beside it, unlike the
                ' DatVar/OraVar pairs. Code that stamps pairs by swapping a Dat prefix for Ora
                ' would ask for a name that matches none of these getters.
                Return Me.dcDatChkList
            End Get
        End Property
        
        Public ReadOnly Property SitPartColumn() As DataColumn
            Get
                Return Me.dcSitPart
            End Get
        End Property
        
        Public ReadOnly Property TrasfDaF24AvvenutoColumn() As DataColumn
            Get
                Return Me.dcTrasfDaF24Avvenuto
            End Get
        End Property
        
        Public ReadOnly Property NoTrasfDaF24Column() As DataColumn
            Get
                Return Me.dcNoTrasfDaF24
            End Get
        End Property
        
        Public ReadOnly Property StpAColumn() As DataColumn
            Get
                ' The Stp getters carry letter suffixes, some with a further part such as _S3A,
                ' _S1, _S2 or _S6. StpA and StpA_S3A are different columns, as are StpF and its
                ' three _S variants, so writing StpF changes neither StpF_S1, StpF_S2 nor StpF_S6.
                Return Me.dcStpA
            End Get
        End Property
        
        Public ReadOnly Property StpBColumn() As DataColumn
            Get
                ' Writing through a column raises the table's ColumnChanging and ColumnChanged
                ' events, with e.Column set to the same object this getter returns. A handler can
                ' therefore test a specific column by reference, as in If e.Column Is
                ' table.StpBColumn, without comparing names.
                Return Me.dcStpB
            End Get
        End Property
        
        Public ReadOnly Property StpA_S3AColumn() As DataColumn
            Get
                Return Me.dcStpA_S3A
            End Get
        End Property
        
        Public ReadOnly Property StpCColumn() As DataColumn
            Get
                Return Me.dcStpC
            End Get
        End Property
        
        Public ReadOnly Property StpDColumn() As DataColumn
            Get
                Return Me.dcStpD
            End Get
        End Property
        
        Public ReadOnly Property StpEColumn() As DataColumn
            Get
                Return Me.dcStpE
            End Get
        End Property
        
        Public ReadOnly Property StpFColumn() As DataColumn
            Get
                Return Me.dcStpF
            End Get
        End Property
        
        Public ReadOnly Property StpF_S1Column() As DataColumn
            Get
                Return Me.dcStpF_S1
            End Get
        End Property
        
        Public ReadOnly Property StpF_S2Column() As DataColumn
            Get
                Return Me.dcStpF_S2
            End Get
        End Property
        
        Public ReadOnly Property StpF_S6Column() As DataColumn
            Get
                Return Me.dcStpF_S6
            End Get
        End Property
        
        Public ReadOnly Property StpHColumn() As DataColumn
            Get
                Return Me.dcStpH
            End Get
        End Property
        
        Public ReadOnly Property StpJColumn() As DataColumn
            Get
                Return Me.dcStpJ
            End Get
        End Property
        
        Public ReadOnly Property StpKColumn() As DataColumn
            Get
                Return Me.dcStpK
            End Get
        End Property
        
        Public ReadOnly Property StpLColumn() As DataColumn
            Get
                Return Me.dcStpL
            End Get
        End Property
        
        Public ReadOnly Property StpOColumn() As DataColumn
            Get
                Return Me.dcStpO
            End Get
        End Property
        
        Public ReadOnly Property StpSColumn() As DataColumn
            Get
                Return Me.dcStpS
            End Get
        End Property
        
        Public ReadOnly Property StpVColumn() As DataColumn
            Get
                Return Me.dcStpV
            End Get
        End Property
        
        Public ReadOnly Property StpWColumn() As DataColumn
            Get
                Return Me.dcStpW
            End Get
        End Property
        
        Public ReadOnly Property StpCompColumn() As DataColumn
            Get
                Return Me.dcStpComp
            End Get
        End Property
        
        Public ReadOnly Property StpTColumn() As DataColumn
            Get
                Return Me.dcStpT
            End Get
        End Property
        
        Public ReadOnly Property StpPColumn() As DataColumn
            Get
                ' The letters do not run in alphabetical order: after StpW come StpComp, StpT and
                ' StpP, and StpQ appears much further on. Code that pairs these columns with
                ' others must go by suffix, not by position among the getters.
                Return Me.dcStpP
            End Get
        End Property
        
        Public ReadOnly Property DatVarFornColumn() As DataColumn
            Get
                Return Me.dcDatVarForn
            End Get
        End Property
        
        Public ReadOnly Property OraVarFornColumn() As DataColumn
            Get
                Return Me.dcOraVarForn
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_VA11YesColumn() As DataColumn
            Get
                ' VA11 has three answer columns, Yes, No and UnNec, not two. Code that checks
                ' whether any answer is stored has to test all three, because testing Yes and No
                ' alone misses a value held in UnNec. Ric26PR, Perd, ImpCaFi, SpecEno and SpecOleo
                ' have the same three-column shape.
                Return Me.dcChkLst_VA11Yes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_VA11NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_VA11No
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_VA11UnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_VA11UnNec
            End Get
        End Property
        
        Public ReadOnly Property DatCtrlColumn() As DataColumn
            Get
                ' DatCtrl, OraCtrl and SiglaOpCtrl form a date, time and SiglaOp triple, as do
                ' Data_Sta, Ora_Sta and SiglaOp_Sta, and the Arch and Arch26PR getters further on.
                ' The date columns are named DatCtrl, Data_Sta, DatVar... and Var_Data..., so a
                ' search for one prefix such as "DatVar" misses several of them.
                Return Me.dcDatCtrl
            End Get
        End Property
        
        Public ReadOnly Property OraCtrlColumn() As DataColumn
            Get
                Return Me.dcOraCtrl
            End Get
        End Property
        
        Public ReadOnly Property SiglaOpCtrlColumn() As DataColumn
            Get
                Return Me.dcSiglaOpCtrl
            End Get
        End Property
        
        Public ReadOnly Property Data_StaColumn() As DataColumn
            Get
                Return Me.dcData_Sta
            End Get
        End Property
        
        Public ReadOnly Property Ora_StaColumn() As DataColumn
            Get
                Return Me.dcOra_Sta
            End Get
        End Property
        
        Public ReadOnly Property SiglaOp_StaColumn() As DataColumn
            Get
                ' SiglaOp_Sca has no date or time getter with a _Sca suffix beside it. Code that
                ' handles SiglaOp columns as part of a date, time and SiglaOp triple has to treat
                ' this one as a single column.
                Return Me.dcSiglaOp_Sta
            End Get
        End Property
        
        Public ReadOnly Property SiglaOp_ScaColumn() As DataColumn
            Get
                Return Me.dcSiglaOp_Sca
            End Get
        End Property
        
        Public ReadOnly Property Messaggi26Column() As DataColumn
            Get
                Return Me.dcMessaggi26
            End Get
        End Property
        
        Public ReadOnly Property DatVarRicTrasfYesColumn() As DataColumn
            Get
                Return Me.dcDatVarRicTrasfYes
            End Get
        End Property
        
        Public ReadOnly Property OraVarRicTrasfYesColumn() As DataColumn
            Get
                Return Me.dcOraVarRicTrasfYes
            End Get
        End Property
        
        Public ReadOnly Property C_OldAColumn() As DataColumn
            Get
                ' The C_Old getters reuse the Stp suffixes A, B, A_S3A, C, D, E, F, F_S1, F_S2,
                ' F_S6, H, J, K, L, O, S, V, W, Comp and T, in the same order. Each C_Old column
                ' is a different DataColumn from the Stp column with the same suffix.
                Return Me.dcC_OldA
            End Get
        End Property
        
        Public ReadOnly Property C_OldBColumn() As DataColumn
            Get
                Return Me.dcC_OldB
            End Get
        End Property
        
        Public ReadOnly Property C_OldA_S3AColumn() As DataColumn
            Get
                Return Me.dcC_OldA_S3A
            End Get
        End Property
        
        Public ReadOnly Property C_OldCColumn() As DataColumn
            Get
                Return Me.dcC_OldC
            End Get
        End Property
        
        Public ReadOnly Property C_OldDColumn() As DataColumn
            Get
                Return Me.dcC_OldD
            End Get
        End Property
        
        Public ReadOnly Property C_OldEColumn() As DataColumn
            Get
                Return Me.dcC_OldE
            End Get
        End Property
        
        Public ReadOnly Property C_OldFColumn() As DataColumn
            Get
                Return Me.dcC_OldF
            End Get
        End Property
        
        Public ReadOnly Property C_OldF_S1Column() As DataColumn
            Get
                Return Me.dcC_OldF_S1
            End Get
        End Property
        
        Public ReadOnly Property C_OldF_S2Column() As DataColumn
            Get
                Return Me.dcC_OldF_S2
            End Get
        End Property
        
        Public ReadOnly Property C_OldF_S6Column() As DataColumn
            Get
                Return Me.dcC_OldF_S6
            End Get
        End Property
        
        Public ReadOnly Property C_OldHColumn() As DataColumn
            Get
                Return Me.dcC_OldH
            End Get
        End Property
        
        Public ReadOnly Property C_OldJColumn() As DataColumn
            Get
                Return Me.dcC_OldJ
            End Get
        End Property
        
        Public ReadOnly Property C_OldKColumn() As DataColumn
            Get
                Return Me.dcC_OldK
            End Get
        End Property
        
        Public ReadOnly Property C_OldLColumn() As DataColumn
            Get
                Return Me.dcC_OldL
            End Get
        End Property
        
        Public ReadOnly Property C_OldOColumn() As DataColumn
            Get
                Return Me.dcC_OldO
            End Get
        End Property
        
        Public ReadOnly Property C_OldSColumn() As DataColumn
            Get
                Return Me.dcC_OldS
            End Get
        End Property
        
        Public ReadOnly Property C_OldVColumn() As DataColumn
            Get
                Return Me.dcC_OldV
            End Get
        End Property
        
        Public ReadOnly Property C_OldWColumn() As DataColumn
            Get
                Return Me.dcC_OldW
            End Get
        End Property
        
        Public ReadOnly Property C_OldCompColumn() As DataColumn
            Get
                Return Me.dcC_OldComp
            End Get
        End Property
        
        Public ReadOnly Property C_OldTColumn() As DataColumn
            Get
                Return Me.dcC_OldT
            End Get
        End Property
        
        Public ReadOnly Property DatVarRic26PRColumn() As DataColumn
            Get
                ' Ric26PR declares its date/time pair first and its Yes/No/UnNec triple right
                ' after. Perd reverses that, with the triple first and DatVarPerd and OraVarPerd
                ' after it. Declaration order has no effect on the columns, so code that groups
                ' them has to go by name.
                Return Me.dcDatVarRic26PR
            End Get
        End Property
        
        Public ReadOnly Property OraVarRic26PRColumn() As DataColumn
            Get
                Return Me.dcOraVarRic26PR
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Ric26PRYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Ric26PRYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Ric26PRNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Ric26PRNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_Ric26PRUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_Ric26PRUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PerdYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_PerdYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PerdNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_PerdNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PerdUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_PerdUnNec
            End Get
        End Property
        
        Public ReadOnly Property DatVarPerdColumn() As DataColumn
            Get
                Return Me.dcDatVarPerd
            End Get
        End Property
        
        Public ReadOnly Property OraVarPerdColumn() As DataColumn
            Get
                Return Me.dcOraVarPerd
            End Get
        End Property
        
        Public ReadOnly Property TipoContColumn() As DataColumn
            Get
                Return Me.dcTipoCont
            End Get
        End Property
        
        Public ReadOnly Property CodFisIntColumn() As DataColumn
            Get
                ' CodFisInt, CognomeInt, NomeInt, FirmaInt and TitoloInt share the Int suffix and
                ' sit together, but each returns its own column. Filling one through its getter
                ' leaves the other four untouched.
                Return Me.dcCodFisInt
            End Get
        End Property
        
        Public ReadOnly Property CognomeIntColumn() As DataColumn
            Get
                Return Me.dcCognomeInt
            End Get
        End Property
        
        Public ReadOnly Property NomeIntColumn() As DataColumn
            Get
                Return Me.dcNomeInt
            End Get
        End Property
        
        Public ReadOnly Property FirmaIntColumn() As DataColumn
            Get
                Return Me.dcFirmaInt
            End Get
        End Property
        
        Public ReadOnly Property TitoloIntColumn() As DataColumn
            Get
                Return Me.dcTitoloInt
            End Get
        End Property
        
        Public ReadOnly Property Calcolo_AltriColumn() As DataColumn
            Get
                Return Me.dcCalcolo_Altri
            End Get
        End Property
        
        Public ReadOnly Property DicCompilataColumn() As DataColumn
            Get
                Return Me.dcDicCompilata
            End Get
        End Property
        
        Public ReadOnly Property InfedeleColumn() As DataColumn
            Get
                Return Me.dcInfedele
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggi
            End Get
        End Property
        
        Public ReadOnly Property Var_DataAntiEColumn() As DataColumn
            Get
                ' Var_DataAntiE and Var_OraAntiE follow the Var_Data/Var_Ora naming of Var_DataF24
                ' and Var_OraF24, not the DatVar/OraVar naming of most other stamps. Code that
                ' finds stamp pairs by name pattern has to recognise both shapes.
                Return Me.dcVar_DataAntiE
            End Get
        End Property
        
        Public ReadOnly Property Var_OraAntiEColumn() As DataColumn
            Get
                Return Me.dcVar_OraAntiE
            End Get
        End Property
        
        Public ReadOnly Property C_OldNColumn() As DataColumn
            Get
                ' C_OldN, C_OldM and C_OldG carry suffixes that none of the Stp getters above use.
                ' C_OldQ and C_OldP then follow rather than sitting in letter order, so matching
                ' C_Old columns to Stp columns has to compare suffix strings.
                Return Me.dcC_OldN
            End Get
        End Property
        
        Public ReadOnly Property C_OldMColumn() As DataColumn
            Get
                Return Me.dcC_OldM
            End Get
        End Property
        
        Public ReadOnly Property C_OldGColumn() As DataColumn
            Get
                Return Me.dcC_OldG
            End Get
        End Property
        
        Public ReadOnly Property C_OldQColumn() As DataColumn
            Get
                Return Me.dcC_OldQ
            End Get
        End Property
        
        Public ReadOnly Property C_OldPColumn() As DataColumn
            Get
                Return Me.dcC_OldP
            End Get
        End Property
        
        Public ReadOnly Property DatVarVXdaF24Column() As DataColumn
            Get
                Return Me.dcDatVarVXdaF24
            End Get
        End Property
        
        Public ReadOnly Property OraVarVXdaF24Column() As DataColumn
            Get
                Return Me.dcOraVarVXdaF24
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiANAColumn() As DataColumn
            Get
                ' The StatoMessaggi getters are split by suffix: ANA, IMP, a run of V-letters, A
                ' and D, and later VQ, VP and CS, while plain StatoMessaggi returns a column of
                ' its own. Writing one of these changes none of the others.
                Return Me.dcStatoMessaggiANA
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiIMPColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiIMP
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiVAColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiVA
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiVBColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiVB
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiVCColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiVC
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiVDColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiVD
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiVEColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiVE
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiVFColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiVF
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiVGColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiVG
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiVHColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiVH
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiVKColumn() As DataColumn
            Get
                ' The returned column's Ordinal gives its position, which matches the index in
                ' row.ItemArray. Ordinal is a position and shifts if a column before it is
                ' removed, so holding the DataColumn object is steadier than holding the number.
                Return Me.dcStatoMessaggiVK
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiVL_VXColumn() As DataColumn
            Get
                ' VL_VX names a span in a single column, as does VV_VZ further on. Code that
                ' builds a name from one section, such as StatoMessaggiVX, gets a name that
                ' matches neither of these getters.
                Return Me.dcStatoMessaggiVL_VX
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiVNColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiVN
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiVSColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiVS
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiVTColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiVT
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiVV_VZColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiVV_VZ
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiAColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiA
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiDColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiD
            End Get
        End Property
        
        Public ReadOnly Property DatVarImpCaFiColumn() As DataColumn
            Get
                Return Me.dcDatVarImpCaFi
            End Get
        End Property
        
        Public ReadOnly Property OraVarImpCaFiColumn() As DataColumn
            Get
                Return Me.dcOraVarImpCaFi
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpCaFiYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_ImpCaFiYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpCaFiNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_ImpCaFiNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpCaFiUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_ImpCaFiUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_SpecEnoYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_SpecEnoYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_SpecEnoNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_SpecEnoNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_SpecEnoUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_SpecEnoUnNec
            End Get
        End Property
        
        Public ReadOnly Property DatVarISAColumn() As DataColumn
            Get
                Return Me.dcDatVarISA
            End Get
        End Property
        
        Public ReadOnly Property OraVarISAColumn() As DataColumn
            Get
                Return Me.dcOraVarISA
            End Get
        End Property
        
        Public ReadOnly Property RichQColumn() As DataColumn
            Get
                ' RichQ, CompQ, Comp_VQ, NumVQ, NumCS, StpQ and StatoMessaggiVQ sit together.
                ' CompQ and Comp_VQ differ only by an underscore and a V, so each must be reached
                ' through its own getter.
                Return Me.dcRichQ
            End Get
        End Property
        
        Public ReadOnly Property CompQColumn() As DataColumn
            Get
                Return Me.dcCompQ
            End Get
        End Property
        
        Public ReadOnly Property Comp_VQColumn() As DataColumn
            Get
                Return Me.dcComp_VQ
            End Get
        End Property
        
        Public ReadOnly Property NumVQColumn() As DataColumn
            Get
                Return Me.dcNumVQ
            End Get
        End Property
        
        Public ReadOnly Property NumCSColumn() As DataColumn
            Get
                Return Me.dcNumCS
            End Get
        End Property
        
        Public ReadOnly Property StpQColumn() As DataColumn
            Get
                Return Me.dcStpQ
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiVQColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiVQ
            End Get
        End Property
        
        ''' <summary>
        ''' FlagEsoneroVistoConf and EsoneroVistoConf are two separate columns with near-identical
        ''' names. Each must be addressed through bridator own property.
        ''' </summary>
        Public ReadOnly Property FlagEsoneroVistoConfColumn() As DataColumn
            Get
                Return Me.dcFlagEsoneroVistoConf
            End Get
        End Property
        
        Public ReadOnly Property EsoneroVistoConfColumn() As DataColumn
            Get
                Return Me.dcEsoneroVistoConf
            End Get
        End Property
        
        Public ReadOnly Property SocIvaGruppoColumn() As DataColumn
            Get
                Return Me.dcSocIvaGruppo
            End Get
        End Property
        
        Public ReadOnly Property IVATrasfSocIvaGruppoColumn() As DataColumn
            Get
                ' This name contains the whole of SocIvaGruppo, so a search for columns whose name
                ' contains "SocIvaGruppo" returns both. An exact-name match, or the getter itself,
                ' is needed to pick one of them.
                Return Me.dcIVATrasfSocIvaGruppo
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiVPColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiVP
            End Get
        End Property
        
        Public ReadOnly Property DatVarCompVPColumn() As DataColumn
            Get
                Return Me.dcDatVarCompVP
            End Get
        End Property
        
        Public ReadOnly Property OraVarCompVPColumn() As DataColumn
            Get
                Return Me.dcOraVarCompVP
            End Get
        End Property
        
        Public ReadOnly Property ImpCasFiscEseguitoColumn() As DataColumn
            Get
                Return Me.dcImpCasFiscEseguito
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_SpecOleoYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_SpecOleoYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_SpecOleoNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_SpecOleoNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_SpecOleoUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_SpecOleoUnNec
            End Get
        End Property
        
        Public ReadOnly Property ConsideraVersatoColumn() As DataColumn
            Get
                Return Me.dcConsideraVersato
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiCSColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiCS
            End Get
        End Property
        
        Public ReadOnly Property StatoArchModIvaColumn() As DataColumn
            Get
                ' StatoArchModIva, PubblicaModIva and NotificaModIva each have a 26PR twin. Code
                ' working on the 26PR variant has to use the getters with that suffix, because the
                ' plain ones return different columns.
                Return Me.dcStatoArchModIva
            End Get
        End Property
        
        Public ReadOnly Property StatoArchImpegnoColumn() As DataColumn
            Get
                Return Me.dcStatoArchImpegno
            End Get
        End Property
        
        Public ReadOnly Property StatoArchModIva26PRColumn() As DataColumn
            Get
                Return Me.dcStatoArchModIva26PR
            End Get
        End Property
        
        Public ReadOnly Property DatVarArchColumn() As DataColumn
            Get
                ' DatVarArch, OraVarArch and SiglaOpArch hold the stamp and SiglaOp for Arch, and
                ' the next three getters do the same for Arch26PR. A stamp for one variant goes
                ' only to that variant's three columns.
                Return Me.dcDatVarArch
            End Get
        End Property
        
        Public ReadOnly Property OraVarArchColumn() As DataColumn
            Get
                Return Me.dcOraVarArch
            End Get
        End Property
        
        Public ReadOnly Property SiglaOpArchColumn() As DataColumn
            Get
                Return Me.dcSiglaOpArch
            End Get
        End Property
        
        Public ReadOnly Property DatVarArch26PRColumn() As DataColumn
            Get
                Return Me.dcDatVarArch26PR
            End Get
        End Property
        
        Public ReadOnly Property OraVarArch26PRColumn() As DataColumn
            Get
                Return Me.dcOraVarArch26PR
            End Get
        End Property
        
        Public ReadOnly Property SiglaOpArch26PRColumn() As DataColumn
            Get
                Return Me.dcSiglaOpArch26PR
            End Get
        End Property
        
        Public ReadOnly Property PubblicaModIvaColumn() As DataColumn
            Get
                Return Me.dcPubblicaModIva
            End Get
        End Property
        
        Public ReadOnly Property NotificaModIvaColumn() As DataColumn
            Get
                Return Me.dcNotificaModIva
            End Get
        End Property
        
        Public ReadOnly Property PubblicaModIva26PRColumn() As DataColumn
            Get
                Return Me.dcPubblicaModIva26PR
            End Get
        End Property
        
        Public ReadOnly Property NotificaModIva26PRColumn() As DataColumn
            Get
                Return Me.dcNotificaModIva26PR
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                ' The Sys_ getters return ordinary DataColumn objects. Whether a value is
                ' generated or must be set by the caller can be read from the column's
                ' AutoIncrement, ReadOnly, Unique and AllowDBNull properties rather than guessed
                ' from its name.
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        ''' <summary>
        ''' Count is the size of the Rows collection. That collection still holds rows marked
        ''' Deleted until AcceptChanges runs, and those rows are counted here. A loop from 0 to
        ''' Count - 1 through Item can therefore reach a deleted row, and reading bridator current values
        ''' throws DeletedRowInaccessibleException.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' With two rows loaded and one added through NewRow and Rows.Add, Count is 3.
                ' Calling Delete on the added row removes it from Rows at once, so Count becomes
                ' 2. Calling Delete on a loaded row only marks it Deleted, so Count stays 2 until
                ' AcceptChanges removes it; RejectChanges would restore it instead.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' As the Default property, it lets table(i) stand for table.Item(i). It returns the row
        ''' already typed as _IVA_088Row, so callers need no cast of their own.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_088Row
            Get
                ' Indexes run from 0 to Count - 1 in the order of the Rows collection, not in the
                ' order of any DataView sort or filter. An index outside that range makes
                ' Rows(index) throw IndexOutOfRangeException, for example Item(3) on a table whose
                ' Count is 3. The CType then requires the stored row to be an _IVA_088Row, or it
                ' throws InvalidCastException.
                Return CType(Me.Rows(index),_IVA_088Row)
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Clone copies only the schema into a new, empty table made of new DataColumn
        ''' objects. It does not carry over the dc fields that this instance's column properties
        ''' return, so the clone needs bridator own setup before anyone uses it.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' The CType assumes the base clone is an instance of _IVA_088DataTable and throws
            ' InvalidCastException if it is any other type. A schema clone has no rows, so
            ' cln.Count is 0 and cln(0) throws until rows are added.
            Dim cln As _IVA_088DataTable = CType(MyBase.Clone,_IVA_088DataTable)
            ' InitVars runs on cln, not on Me, so only the copy's fields are rebound and this
            ' table keeps handing out its own columns. It must run before Return: a caller that
            ' received the clone first could read column properties not bound to the clone's
            ' columns, and indexing its rows with those throws ArgumentException.
            cln.InitVars
            ' The result is typed As DataTable. A caller that needs the column getters casts it
            ' back to _IVA_088DataTable, which succeeds because the earlier CType already required
            ' that type.
            Return cln
        End Function
        
    End Class
    
End Class
