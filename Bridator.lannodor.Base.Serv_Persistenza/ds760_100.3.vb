' Exposes each column of the nested _760_100DataTable, inside dataset class ds760_100, as a
' read-only DataColumn property that returns the dc-prefixed member of the same stem. No getter
' creates, looks up, checks or caches anything, so each property yields whatever its member holds
' at the moment of the call. The accessors fall into families by prefix: flags and keys, Calc,
' NumS_, S_Num, the Var, Ctrl, Sta and Forn groups repeated with _Studi, _Red, _Irap and _CNM
' suffixes, then NumM_ and NumE_. Within a family, a letter code may be followed by a Sez, Rigo or
' number suffix. The getters are independent of one another and need no order of calls.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_100
    Inherits DataSetBase

    Partial Public Class _760_100DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' FLAG is spelled in capitals and FlagEdit in mixed case. Visual Basic identifiers are
        ''' case-insensitive, so a new property spelled FlagColumn or flagColumn would be a
        ''' duplicate declaration of FLAGColumn, not a separate accessor. The same rule applies to
        ''' every name in this class.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' Returns the member directly, with no fallback. If dcFLAG is Nothing, the result
                ' is Nothing, and a caller that uses it to index a DataRow gets an exception
                ' rather than a default value. All the getters below behave this way.
                Return Me.dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' DatVar and OraVar are a Dat/Ora pair that is separate from the Var_Data and Var_Ora pair
        ''' further down. The two name patterns return different members, so swapping one pattern
        ''' for the other compiles but reads a different column.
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

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' ChiavePadre and ChiaveCustom are two separate accessors. Exposing a column here sets no
        ''' constraint on it. Keys, uniqueness and relations belong to the DataTable and DataSet
        ''' themselves, through PrimaryKey, Constraints and Relations, not to these getters.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' The Calc group spells IRAP in capitals, while later accessors use Irap. Because
        ''' identifiers ignore case, this difference is only cosmetic to the compiler. A new
        ''' NumS_IRAPColumn, for example, would clash with the existing NumS_IrapColumn.
        ''' </summary>
        Public ReadOnly Property CalcReddColumn() As DataColumn
            Get
                Return Me.dcCalcRedd
            End Get
        End Property

        Public ReadOnly Property CalcCNMColumn() As DataColumn
            Get
                Return Me.dcCalcCNM
            End Get
        End Property

        Public ReadOnly Property CalcIRAPColumn() As DataColumn
            Get
                Return Me.dcCalcIRAP
            End Get
        End Property

        ''' <summary>
        ''' NumS_Base opens the NumS_ family, just as NumM_Base and NumE_Base open theirs. Some
        ''' letter codes recur across families as different members, for example NumS_F and NumE_F,
        ''' NumS_H and NumE_H, and NumS_L1 and NumE_L1. Choosing the wrong prefix compiles silently
        ''' and returns another column.
        ''' </summary>
        Public ReadOnly Property NumS_BaseColumn() As DataColumn
            Get
                Return Me.dcNumS_Base
            End Get
        End Property

        ''' <summary>
        ''' NumS_O is a single-letter code and is distinct from NumS_OP and its OP sections further
        ''' down. The names differ by one letter, so a typo between them is not caught by the
        ''' compiler.
        ''' </summary>
        Public ReadOnly Property NumS_OColumn() As DataColumn
            Get
                Return Me.dcNumS_O
            End Get
        End Property

        Public ReadOnly Property NumS_FColumn() As DataColumn
            Get
                Return Me.dcNumS_F
            End Get
        End Property

        Public ReadOnly Property NumS_AColumn() As DataColumn
            Get
                Return Me.dcNumS_A
            End Get
        End Property

        Public ReadOnly Property NumS_BColumn() As DataColumn
            Get
                Return Me.dcNumS_B
            End Get
        End Property

        ''' <summary>
        ''' The bare letter and its numbered variants are separate DataColumn objects. For example,
        ''' NumS_H, NumS_H1 and NumS_H2 each return their own member, and nothing here derives one
        ''' value from another.
        ''' </summary>
        Public ReadOnly Property NumS_HColumn() As DataColumn
            Get
                Return Me.dcNumS_H
            End Get
        End Property

        Public ReadOnly Property NumS_H1Column() As DataColumn
            Get
                Return Me.dcNumS_H1
            End Get
        End Property

        Public ReadOnly Property NumS_H2Column() As DataColumn
            Get
                Return Me.dcNumS_H2
            End Get
        End Property

        Public ReadOnly Property NumS_LColumn() As DataColumn
            Get
                Return Me.dcNumS_L
            End Get
        End Property

        Public ReadOnly Property NumS_L1Column() As DataColumn
            Get
                Return Me.dcNumS_L1
            End Get
        End Property

        Public ReadOnly Property NumS_L2Column() As DataColumn
            Get
                Return Me.dcNumS_L2
            End Get
        End Property

        ''' <summary>
        ''' The L variants are numbered 1, 2 and 4, and the T variants below are numbered 3, 7 and
        ''' 8. The numbers are just name parts. Each numbered accessor is an independent property,
        ''' and where its declaration sits in the file has no effect at run time.
        ''' </summary>
        Public ReadOnly Property NumS_L4Column() As DataColumn
            Get
                Return Me.dcNumS_L4
            End Get
        End Property

        Public ReadOnly Property NumS_TColumn() As DataColumn
            Get
                Return Me.dcNumS_T
            End Get
        End Property

        Public ReadOnly Property NumS_T3Column() As DataColumn
            Get
                Return Me.dcNumS_T3
            End Get
        End Property

        Public ReadOnly Property NumS_T7Column() As DataColumn
            Get
                Return Me.dcNumS_T7
            End Get
        End Property

        Public ReadOnly Property NumS_T8Column() As DataColumn
            Get
                Return Me.dcNumS_T8
            End Get
        End Property

        ''' <summary>
        ''' The plain NumS_S accessor is its own column and is separate from the S-numbered ones. A
        ''' text search for "NumS_S" matches it together with every S-numbered accessor and every
        ''' S113 variant.
        ''' </summary>
        Public ReadOnly Property NumS_SColumn() As DataColumn
            Get
                Return Me.dcNumS_S
            End Get
        End Property

        ''' <summary>
        ''' NumS_CFC is unrelated to NumS_FC further down, even though one name contains the other.
        ''' Each name maps only to its own dc member.
        ''' </summary>
        Public ReadOnly Property NumS_CFCColumn() As DataColumn
            Get
                Return Me.dcNumS_CFC
            End Get
        End Property

        ''' <summary>
        ''' Energia, SocAgr, Coll and Abruzzo use word suffixes instead of letter codes. At run time
        ''' they behave exactly like the other NumS_ getters.
        ''' </summary>
        Public ReadOnly Property NumS_EnergiaColumn() As DataColumn
            Get
                Return Me.dcNumS_Energia
            End Get
        End Property

        Public ReadOnly Property NumS_SocAgrColumn() As DataColumn
            Get
                Return Me.dcNumS_SocAgr
            End Get
        End Property

        Public ReadOnly Property NumS_CollColumn() As DataColumn
            Get
                Return Me.dcNumS_Coll
            End Get
        End Property

        Public ReadOnly Property NumS_AbruzzoColumn() As DataColumn
            Get
                Return Me.dcNumS_Abruzzo
            End Get
        End Property

        ''' <summary>
        ''' The S-numbered accessors are named NumS_S plus the number. NumS_S113 is followed by
        ''' three variants, S113F, S113FAgg and S113CN, each bridator own column.
        ''' </summary>
        Public ReadOnly Property NumS_S108Column() As DataColumn
            Get
                ' Like every other accessor, this getter only returns its member. For a getter of
                ' this shape to compile, the class must have a member with the same dc-prefixed
                ' stem whose type is compatible with DataColumn.
                Return Me.dcNumS_S108
            End Get
        End Property

        Public ReadOnly Property NumS_S109Column() As DataColumn
            Get
                Return Me.dcNumS_S109
            End Get
        End Property

        Public ReadOnly Property NumS_S110Column() As DataColumn
            Get
                Return Me.dcNumS_S110
            End Get
        End Property

        Public ReadOnly Property NumS_S111Column() As DataColumn
            Get
                Return Me.dcNumS_S111
            End Get
        End Property

        Public ReadOnly Property NumS_S113Column() As DataColumn
            Get
                ' NumS_S113 is the base of its variants, but it shares nothing with them at run
                ' time. Renaming or removing it leaves NumS_S113F, NumS_S113FAgg and NumS_S113CN
                ' unchanged.
                Return Me.dcNumS_S113
            End Get
        End Property

        Public ReadOnly Property NumS_S113FColumn() As DataColumn
            Get
                Return Me.dcNumS_S113F
            End Get
        End Property

        Public ReadOnly Property NumS_S113FAggColumn() As DataColumn
            Get
                Return Me.dcNumS_S113FAgg
            End Get
        End Property

        Public ReadOnly Property NumS_S113CNColumn() As DataColumn
            Get
                Return Me.dcNumS_S113CN
            End Get
        End Property

        Public ReadOnly Property NumS_S150Column() As DataColumn
            Get
                Return Me.dcNumS_S150
            End Get
        End Property

        ''' <summary>
        ''' The S numbers run 108, 109, 110, 111, 113, 150, 153, 156, 160, 163, 171 and 177, in
        ''' ascending order with gaps. Nothing in the class depends on that sequence.
        ''' </summary>
        Public ReadOnly Property NumS_S153Column() As DataColumn
            Get
                Return Me.dcNumS_S153
            End Get
        End Property

        Public ReadOnly Property NumS_S156Column() As DataColumn
            Get
                Return Me.dcNumS_S156
            End Get
        End Property

        Public ReadOnly Property NumS_S160Column() As DataColumn
            Get
                Return Me.dcNumS_S160
            End Get
        End Property

        Public ReadOnly Property NumS_S163Column() As DataColumn
            Get
                Return Me.dcNumS_S163
            End Get
        End Property

        Public ReadOnly Property NumS_S171Column() As DataColumn
            Get
                Return Me.dcNumS_S171
            End Get
        End Property

        Public ReadOnly Property NumS_S177Column() As DataColumn
            Get
                Return Me.dcNumS_S177
            End Get
        End Property

        ''' <summary>
        ''' The bare I, I1 and I2 here belong to the NumS_ family. NumE_I further down is a separate
        ''' member with the same letter.
        ''' </summary>
        Public ReadOnly Property NumS_IColumn() As DataColumn
            Get
                Return Me.dcNumS_I
            End Get
        End Property

        Public ReadOnly Property NumS_I1Column() As DataColumn
            Get
                Return Me.dcNumS_I1
            End Get
        End Property

        Public ReadOnly Property NumS_I2Column() As DataColumn
            Get
                Return Me.dcNumS_I2
            End Get
        End Property

        Public ReadOnly Property NumS_MColumn() As DataColumn
            Get
                Return Me.dcNumS_M
            End Get
        End Property

        Public ReadOnly Property NumS_MSezIIIColumn() As DataColumn
            Get
                Return Me.dcNumS_MSezIII
            End Get
        End Property

        ''' <summary>
        ''' The Q family mixes Sez suffixes (III, VIB, XXV) with Rigo suffixes (36, 38, 58, 60, 67)
        ''' and AltE. The Rigo numbers ascend, but AltE sits between Rigo38 and Rigo58, and SezXXV
        ''' comes after all of them.
        ''' </summary>
        Public ReadOnly Property NumS_QColumn() As DataColumn
            Get
                Return Me.dcNumS_Q
            End Get
        End Property

        Public ReadOnly Property NumS_QSezIIIColumn() As DataColumn
            Get
                Return Me.dcNumS_QSezIII
            End Get
        End Property

        Public ReadOnly Property NumS_QSezVIBColumn() As DataColumn
            Get
                Return Me.dcNumS_QSezVIB
            End Get
        End Property

        ''' <summary>
        ''' The Rigo suffix is followed directly by digits, with no separator: QRigo36 rather than
        ''' Q_Rigo_36. References must match that spelling exactly.
        ''' </summary>
        Public ReadOnly Property NumS_QRigo36Column() As DataColumn
            Get
                Return Me.dcNumS_QRigo36
            End Get
        End Property

        Public ReadOnly Property NumS_QRigo38Column() As DataColumn
            Get
                Return Me.dcNumS_QRigo38
            End Get
        End Property

        Public ReadOnly Property NumS_QAltEColumn() As DataColumn
            Get
                Return Me.dcNumS_QAltE
            End Get
        End Property

        Public ReadOnly Property NumS_QRigo58Column() As DataColumn
            Get
                Return Me.dcNumS_QRigo58
            End Get
        End Property

        Public ReadOnly Property NumS_QRigo60Column() As DataColumn
            Get
                Return Me.dcNumS_QRigo60
            End Get
        End Property

        Public ReadOnly Property NumS_QRigo67Column() As DataColumn
            Get
                Return Me.dcNumS_QRigo67
            End Get
        End Property

        Public ReadOnly Property NumS_QSezXXVColumn() As DataColumn
            Get
                Return Me.dcNumS_QSezXXV
            End Get
        End Property

        Public ReadOnly Property NumS_VColumn() As DataColumn
            Get
                Return Me.dcNumS_V
            End Get
        End Property

        Public ReadOnly Property NumS_VSezIColumn() As DataColumn
            Get
                Return Me.dcNumS_VSezI
            End Get
        End Property

        Public ReadOnly Property NumS_VSezIIColumn() As DataColumn
            Get
                Return Me.dcNumS_VSezII
            End Get
        End Property

        Public ReadOnly Property NumS_JColumn() As DataColumn
            Get
                Return Me.dcNumS_J
            End Get
        End Property

        ''' <summary>
        ''' The J and OP accessors are interleaved: NumS_J, NumS_OP, NumS_JSezI, then the OP
        ''' sections. A new section does not have to go right after bridator parent.
        ''' </summary>
        Public ReadOnly Property NumS_OPColumn() As DataColumn
            Get
                ' This getter returns NumS_OP, a two-letter code. It shares no member with NumS_O
                ' above, nor with NumS_J, which it follows in declaration order.
                Return Me.dcNumS_OP
            End Get
        End Property

        Public ReadOnly Property NumS_JSezIColumn() As DataColumn
            Get
                Return Me.dcNumS_JSezI
            End Get
        End Property

        Public ReadOnly Property NumS_OPSezIColumn() As DataColumn
            Get
                Return Me.dcNumS_OPSezI
            End Get
        End Property

        Public ReadOnly Property NumS_OPSezIIColumn() As DataColumn
            Get
                Return Me.dcNumS_OPSezII
            End Get
        End Property

        Public ReadOnly Property NumS_OPSezIIIColumn() As DataColumn
            Get
                Return Me.dcNumS_OPSezIII
            End Get
        End Property

        ''' <summary>
        ''' Within the U family, underscores separate subparts inside a section. Section IV splits
        ''' into TitEff and Cumulo, and section VIC splits into _3, _4 and _5, while VIA and VIB
        ''' have no such split.
        ''' </summary>
        Public ReadOnly Property NumS_UColumn() As DataColumn
            Get
                Return Me.dcNumS_U
            End Get
        End Property

        Public ReadOnly Property NumS_USezIColumn() As DataColumn
            Get
                Return Me.dcNumS_USezI
            End Get
        End Property

        Public ReadOnly Property NumS_USezIV_TitEffColumn() As DataColumn
            Get
                Return Me.dcNumS_USezIV_TitEff
            End Get
        End Property

        ''' <summary>
        ''' NumS_USezIV_Cumulo and NumS_USezIV_TitEff share the SezIV stem but return different
        ''' members. A search for USezIV returns both.
        ''' </summary>
        Public ReadOnly Property NumS_USezIV_CumuloColumn() As DataColumn
            Get
                Return Me.dcNumS_USezIV_Cumulo
            End Get
        End Property

        Public ReadOnly Property NumS_USezVIAColumn() As DataColumn
            Get
                Return Me.dcNumS_USezVIA
            End Get
        End Property

        Public ReadOnly Property NumS_USezVIBColumn() As DataColumn
            Get
                Return Me.dcNumS_USezVIB
            End Get
        End Property

        Public ReadOnly Property NumS_USezVIC_3Column() As DataColumn
            Get
                Return Me.dcNumS_USezVIC_3
            End Get
        End Property

        Public ReadOnly Property NumS_USezVIC_4Column() As DataColumn
            Get
                Return Me.dcNumS_USezVIC_4
            End Get
        End Property

        Public ReadOnly Property NumS_USezVIC_5Column() As DataColumn
            Get
                Return Me.dcNumS_USezVIC_5
            End Get
        End Property

        ''' <summary>
        ''' The K codes are numbered 1, 2, 3 and 5 after the bare K. As with the L and T codes, each
        ''' number is simply part of a separate property name.
        ''' </summary>
        Public ReadOnly Property NumS_KColumn() As DataColumn
            Get
                Return Me.dcNumS_K
            End Get
        End Property

        Public ReadOnly Property NumS_K1Column() As DataColumn
            Get
                Return Me.dcNumS_K1
            End Get
        End Property

        Public ReadOnly Property NumS_K2Column() As DataColumn
            Get
                Return Me.dcNumS_K2
            End Get
        End Property

        Public ReadOnly Property NumS_K3Column() As DataColumn
            Get
                Return Me.dcNumS_K3
            End Get
        End Property

        Public ReadOnly Property NumS_K5Column() As DataColumn
            Get
                Return Me.dcNumS_K5
            End Get
        End Property

        Public ReadOnly Property NumS_ZColumn() As DataColumn
            Get
                Return Me.dcNumS_Z
            End Get
        End Property

        ''' <summary>
        ''' The Irap family writes its section with an underscore (Irap_SezV), but attaches IR and
        ''' IS without one (IrapIR, IrapIS). Callers must match each spelling exactly. Case,
        ''' however, does not matter to the compiler.
        ''' </summary>
        Public ReadOnly Property NumS_IrapColumn() As DataColumn
            Get
                Return Me.dcNumS_Irap
            End Get
        End Property

        Public ReadOnly Property NumS_Irap_SezVColumn() As DataColumn
            Get
                Return Me.dcNumS_Irap_SezV
            End Get
        End Property

        Public ReadOnly Property NumS_IrapIRColumn() As DataColumn
            Get
                Return Me.dcNumS_IrapIR
            End Get
        End Property

        Public ReadOnly Property NumS_IrapISColumn() As DataColumn
            Get
                Return Me.dcNumS_IrapIS
            End Get
        End Property

        ''' <summary>
        ''' AC, FC, DI and TR are two-letter codes. NumS_FC differs from NumS_F and from NumS_CFC,
        ''' and each returns only its own member.
        ''' </summary>
        Public ReadOnly Property NumS_ACColumn() As DataColumn
            Get
                Return Me.dcNumS_AC
            End Get
        End Property

        Public ReadOnly Property NumS_FCColumn() As DataColumn
            Get
                Return Me.dcNumS_FC
            End Get
        End Property

        Public ReadOnly Property NumS_DIColumn() As DataColumn
            Get
                Return Me.dcNumS_DI
            End Get
        End Property

        Public ReadOnly Property NumS_TRColumn() As DataColumn
            Get
                Return Me.dcNumS_TR
            End Get
        End Property

        ''' <summary>
        ''' CE has the bare code, SezI and SezII. Lettered subparts B and C follow an underscore
        ''' after the section, giving SezI_B, SezII_B and SezII_C.
        ''' </summary>
        Public ReadOnly Property NumS_CEColumn() As DataColumn
            Get
                Return Me.dcNumS_CE
            End Get
        End Property

        Public ReadOnly Property NumS_CESezIColumn() As DataColumn
            Get
                Return Me.dcNumS_CESezI
            End Get
        End Property

        Public ReadOnly Property NumS_CESezI_BColumn() As DataColumn
            Get
                Return Me.dcNumS_CESezI_B
            End Get
        End Property

        Public ReadOnly Property NumS_CESezIIColumn() As DataColumn
            Get
                Return Me.dcNumS_CESezII
            End Get
        End Property

        Public ReadOnly Property NumS_CESezII_BColumn() As DataColumn
            Get
                Return Me.dcNumS_CESezII_B
            End Get
        End Property

        Public ReadOnly Property NumS_CESezII_CColumn() As DataColumn
            Get
                Return Me.dcNumS_CESezII_C
            End Get
        End Property

        ''' <summary>
        ''' The TN, GN and GC blocks repeat the same section suffixes, III through VII. GC also has
        ''' SezIX. A search-and-replace over section names therefore touches all three families, so
        ''' the TN, GN and GC prefixes must stay distinct.
        ''' </summary>
        Public ReadOnly Property NumS_TNColumn() As DataColumn
            Get
                Return Me.dcNumS_TN
            End Get
        End Property

        Public ReadOnly Property NumS_TNSezIIIColumn() As DataColumn
            Get
                Return Me.dcNumS_TNSezIII
            End Get
        End Property

        Public ReadOnly Property NumS_TNSezIVColumn() As DataColumn
            Get
                Return Me.dcNumS_TNSezIV
            End Get
        End Property

        Public ReadOnly Property NumS_TNSezVColumn() As DataColumn
            Get
                Return Me.dcNumS_TNSezV
            End Get
        End Property

        Public ReadOnly Property NumS_TNSezVIColumn() As DataColumn
            Get
                Return Me.dcNumS_TNSezVI
            End Get
        End Property

        Public ReadOnly Property NumS_TNSezVIIColumn() As DataColumn
            Get
                Return Me.dcNumS_TNSezVII
            End Get
        End Property

        ''' <summary>
        ''' The GN getters mirror the TN getters one for one, but they return GN members. Copying a
        ''' TN accessor to make a GN one requires changing both the property name and the member it
        ''' returns.
        ''' </summary>
        Public ReadOnly Property NumS_GNColumn() As DataColumn
            Get
                Return Me.dcNumS_GN
            End Get
        End Property

        Public ReadOnly Property NumS_GNSezIIIColumn() As DataColumn
            Get
                Return Me.dcNumS_GNSezIII
            End Get
        End Property

        Public ReadOnly Property NumS_GNSezIVColumn() As DataColumn
            Get
                Return Me.dcNumS_GNSezIV
            End Get
        End Property

        Public ReadOnly Property NumS_GNSezVColumn() As DataColumn
            Get
                Return Me.dcNumS_GNSezV
            End Get
        End Property

        Public ReadOnly Property NumS_GNSezVIColumn() As DataColumn
            Get
                Return Me.dcNumS_GNSezVI
            End Get
        End Property

        Public ReadOnly Property NumS_GNSezVIIColumn() As DataColumn
            Get
                Return Me.dcNumS_GNSezVII
            End Get
        End Property

        Public ReadOnly Property NumS_GCColumn() As DataColumn
            Get
                Return Me.dcNumS_GC
            End Get
        End Property

        Public ReadOnly Property NumS_GCSezIIIColumn() As DataColumn
            Get
                Return Me.dcNumS_GCSezIII
            End Get
        End Property

        Public ReadOnly Property NumS_GCSezIVColumn() As DataColumn
            Get
                Return Me.dcNumS_GCSezIV
            End Get
        End Property

        Public ReadOnly Property NumS_GCSezVColumn() As DataColumn
            Get
                Return Me.dcNumS_GCSezV
            End Get
        End Property

        Public ReadOnly Property NumS_GCSezVIColumn() As DataColumn
            Get
                Return Me.dcNumS_GCSezVI
            End Get
        End Property

        Public ReadOnly Property NumS_GCSezVIIColumn() As DataColumn
            Get
                Return Me.dcNumS_GCSezVII
            End Get
        End Property

        Public ReadOnly Property NumS_GCSezIXColumn() As DataColumn
            Get
                Return Me.dcNumS_GCSezIX
            End Get
        End Property

        ''' <summary>
        ''' NI puts an underscore before Sez (NI_SezI), unlike TN, GN, GC and PN, which attach Sez
        ''' directly. Names have to be matched exactly as they are written.
        ''' </summary>
        Public ReadOnly Property NumS_NIColumn() As DataColumn
            Get
                Return Me.dcNumS_NI
            End Get
        End Property

        Public ReadOnly Property NumS_NI_SezIColumn() As DataColumn
            Get
                Return Me.dcNumS_NI_SezI
            End Get
        End Property

        Public ReadOnly Property NumS_NI_SezIIColumn() As DataColumn
            Get
                Return Me.dcNumS_NI_SezII
            End Get
        End Property

        Public ReadOnly Property NumS_NI_SezIIIColumn() As DataColumn
            Get
                Return Me.dcNumS_NI_SezIII
            End Get
        End Property

        ''' <summary>
        ''' The PN sections start at IV and run through VII, written without an underscore, in the
        ''' same style as TN and GN.
        ''' </summary>
        Public ReadOnly Property NumS_PNColumn() As DataColumn
            Get
                Return Me.dcNumS_PN
            End Get
        End Property

        Public ReadOnly Property NumS_PNSezIVColumn() As DataColumn
            Get
                Return Me.dcNumS_PNSezIV
            End Get
        End Property

        Public ReadOnly Property NumS_PNSezVColumn() As DataColumn
            Get
                Return Me.dcNumS_PNSezV
            End Get
        End Property

        Public ReadOnly Property NumS_PNSezVIColumn() As DataColumn
            Get
                Return Me.dcNumS_PNSezVI
            End Get
        End Property

        Public ReadOnly Property NumS_PNSezVIIColumn() As DataColumn
            Get
                Return Me.dcNumS_PNSezVII
            End Get
        End Property

        ''' <summary>
        ''' S_NumTer and S_NumFab put S_ before Num. They are different members from NumS_ accessors
        ''' and from NumE_Ter and NumE_Fab further down, even though the stems look alike.
        ''' </summary>
        Public ReadOnly Property S_NumTerColumn() As DataColumn
            Get
                Return Me.dcS_NumTer
            End Get
        End Property

        Public ReadOnly Property S_NumFabColumn() As DataColumn
            Get
                Return Me.dcS_NumFab
            End Get
        End Property

        ''' <summary>
        ''' Var_Data, Var_Ora and Var_SiglaOp form a triplet. The same triplet is repeated with
        ''' _Studi and _Red suffixes, and later with _Irap and _CNM. Each repetition is a separate
        ''' set of members, so changing one set does not affect the others.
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

        Public ReadOnly Property Var_Data_StudiColumn() As DataColumn
            Get
                Return Me.dcVar_Data_Studi
            End Get
        End Property

        Public ReadOnly Property Var_Ora_StudiColumn() As DataColumn
            Get
                Return Me.dcVar_Ora_Studi
            End Get
        End Property

        Public ReadOnly Property Var_SiglaOp_StudiColumn() As DataColumn
            Get
                Return Me.dcVar_SiglaOp_Studi
            End Get
        End Property

        Public ReadOnly Property Var_Data_RedColumn() As DataColumn
            Get
                Return Me.dcVar_Data_Red
            End Get
        End Property

        Public ReadOnly Property Var_Ora_RedColumn() As DataColumn
            Get
                Return Me.dcVar_Ora_Red
            End Get
        End Property

        Public ReadOnly Property Var_SiglaOp_RedColumn() As DataColumn
            Get
                Return Me.dcVar_SiglaOp_Red
            End Get
        End Property

        ''' <summary>
        ''' DatCtrl, OraCtrl and SiglaOpCtrl are the unsuffixed Ctrl triplet. The Irap and CNM
        ''' copies append their suffix at the end of the name, as in DatCtrl_Irap.
        ''' </summary>
        Public ReadOnly Property DatCtrlColumn() As DataColumn
            Get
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

        ''' <summary>
        ''' Data_Sta, Ora_Sta and SiglaOp_Sta use an underscore before Sta, while the Ctrl triplet
        ''' above attaches Ctrl directly. Both patterns recur in the suffixed groups.
        ''' </summary>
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
                Return Me.dcSiglaOp_Sta
            End Get
        End Property

        ''' <summary>
        ''' DatVarForn and OraVarForn are paired with SiglaOp_Sca, not with a Forn-named third
        ''' member. The same three-way grouping appears with _Irap and with _CNM.
        ''' </summary>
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

        Public ReadOnly Property SiglaOp_ScaColumn() As DataColumn
            Get
                Return Me.dcSiglaOp_Sca
            End Get
        End Property

        ''' <summary>
        ''' The Irap group repeats four triplets from the unsuffixed group, in the same order: Var,
        ''' Ctrl, Sta, then Forn with Sca. It has no counterparts of the _Studi and _Red triplets.
        ''' </summary>
        Public ReadOnly Property Var_Data_IrapColumn() As DataColumn
            Get
                Return Me.dcVar_Data_Irap
            End Get
        End Property

        Public ReadOnly Property Var_Ora_IrapColumn() As DataColumn
            Get
                Return Me.dcVar_Ora_Irap
            End Get
        End Property

        Public ReadOnly Property Var_SiglaOp_IrapColumn() As DataColumn
            Get
                Return Me.dcVar_SiglaOp_Irap
            End Get
        End Property

        ''' <summary>
        ''' The Ctrl triplet for Irap returns members named with _Irap at the end. They are distinct
        ''' from the unsuffixed DatCtrl, OraCtrl and SiglaOpCtrl.
        ''' </summary>
        Public ReadOnly Property DatCtrl_IrapColumn() As DataColumn
            Get
                Return Me.dcDatCtrl_Irap
            End Get
        End Property

        Public ReadOnly Property OraCtrl_IrapColumn() As DataColumn
            Get
                Return Me.dcOraCtrl_Irap
            End Get
        End Property

        Public ReadOnly Property SiglaOpCtrl_IrapColumn() As DataColumn
            Get
                Return Me.dcSiglaOpCtrl_Irap
            End Get
        End Property

        Public ReadOnly Property Data_Sta_IrapColumn() As DataColumn
            Get
                Return Me.dcData_Sta_Irap
            End Get
        End Property

        Public ReadOnly Property Ora_Sta_IrapColumn() As DataColumn
            Get
                Return Me.dcOra_Sta_Irap
            End Get
        End Property

        Public ReadOnly Property SiglaOp_Sta_IrapColumn() As DataColumn
            Get
                Return Me.dcSiglaOp_Sta_Irap
            End Get
        End Property

        Public ReadOnly Property DatVarForn_IrapColumn() As DataColumn
            Get
                Return Me.dcDatVarForn_Irap
            End Get
        End Property

        Public ReadOnly Property OraVarForn_IrapColumn() As DataColumn
            Get
                Return Me.dcOraVarForn_Irap
            End Get
        End Property

        Public ReadOnly Property SiglaOp_Sca_IrapColumn() As DataColumn
            Get
                Return Me.dcSiglaOp_Sca_Irap
            End Get
        End Property

        ''' <summary>
        ''' The CNM group follows the same four-triplet layout and order as the Irap group. Adding a
        ''' triplet to one suffix group does not create it in any other group.
        ''' </summary>
        Public ReadOnly Property Var_Data_CNMColumn() As DataColumn
            Get
                Return Me.dcVar_Data_CNM
            End Get
        End Property

        Public ReadOnly Property Var_Ora_CNMColumn() As DataColumn
            Get
                Return Me.dcVar_Ora_CNM
            End Get
        End Property

        Public ReadOnly Property Var_SiglaOp_CNMColumn() As DataColumn
            Get
                Return Me.dcVar_SiglaOp_CNM
            End Get
        End Property

        Public ReadOnly Property DatCtrl_CNMColumn() As DataColumn
            Get
                Return Me.dcDatCtrl_CNM
            End Get
        End Property

        Public ReadOnly Property OraCtrl_CNMColumn() As DataColumn
            Get
                Return Me.dcOraCtrl_CNM
            End Get
        End Property

        Public ReadOnly Property SiglaOpCtrl_CNMColumn() As DataColumn
            Get
                Return Me.dcSiglaOpCtrl_CNM
            End Get
        End Property

        ''' <summary>
        ''' Data_Sta_CNM, Ora_Sta_CNM and SiglaOp_Sta_CNM mirror the Sta triplets of the unsuffixed
        ''' and Irap groups, and each returns a member of its own.
        ''' </summary>
        Public ReadOnly Property Data_Sta_CNMColumn() As DataColumn
            Get
                Return Me.dcData_Sta_CNM
            End Get
        End Property

        Public ReadOnly Property Ora_Sta_CNMColumn() As DataColumn
            Get
                Return Me.dcOra_Sta_CNM
            End Get
        End Property

        Public ReadOnly Property SiglaOp_Sta_CNMColumn() As DataColumn
            Get
                Return Me.dcSiglaOp_Sta_CNM
            End Get
        End Property

        Public ReadOnly Property DatVarForn_CNMColumn() As DataColumn
            Get
                Return Me.dcDatVarForn_CNM
            End Get
        End Property

        Public ReadOnly Property OraVarForn_CNMColumn() As DataColumn
            Get
                Return Me.dcOraVarForn_CNM
            End Get
        End Property

        Public ReadOnly Property SiglaOp_Sca_CNMColumn() As DataColumn
            Get
                Return Me.dcSiglaOp_Sca_CNM
            End Get
        End Property

        ''' <summary>
        ''' RERFRG, Ger and F24 each have only a DatVar/OraVar pair. Unlike the Forn groups above,
        ''' they have no SiglaOp member.
        ''' </summary>
        Public ReadOnly Property DatVarRERFRGColumn() As DataColumn
            Get
                Return Me.dcDatVarRERFRG
            End Get
        End Property

        Public ReadOnly Property OraVarRERFRGColumn() As DataColumn
            Get
                Return Me.dcOraVarRERFRG
            End Get
        End Property

        Public ReadOnly Property DatVarGerColumn() As DataColumn
            Get
                Return Me.dcDatVarGer
            End Get
        End Property

        Public ReadOnly Property OraVarGerColumn() As DataColumn
            Get
                Return Me.dcOraVarGer
            End Get
        End Property

        Public ReadOnly Property DatVarF24Column() As DataColumn
            Get
                Return Me.dcDatVarF24
            End Get
        End Property

        Public ReadOnly Property OraVarF24Column() As DataColumn
            Get
                Return Me.dcOraVarF24
            End Get
        End Property

        ''' <summary>
        ''' ImpTelem stands alone, with no Dat/Ora or SiglaOp companions.
        ''' </summary>
        Public ReadOnly Property ImpTelemColumn() As DataColumn
            Get
                Return Me.dcImpTelem
            End Get
        End Property

        ''' <summary>
        ''' The DichStudi accessors are Chiusa, Anamalia and Stampata. The middle one must be
        ''' referenced with the exact spelling DichStudiAnamaliaColumn, because any other spelling
        ''' is a different identifier.
        ''' </summary>
        Public ReadOnly Property DichStudiChiusaColumn() As DataColumn
            Get
                Return Me.dcDichStudiChiusa
            End Get
        End Property

        Public ReadOnly Property DichStudiAnamaliaColumn() As DataColumn
            Get
                Return Me.dcDichStudiAnamalia
            End Get
        End Property

        Public ReadOnly Property DichStudiStampataColumn() As DataColumn
            Get
                Return Me.dcDichStudiStampata
            End Get
        End Property

        ''' <summary>
        ''' NumM_Base opens the NumM_ family. Its base codes NF, NR, MF, MR and MX come first, and
        ''' MX_SezI follows MX directly, while MX_SezII through MX_SezIV sit much further down.
        ''' Declaration position has no effect at run time.
        ''' </summary>
        Public ReadOnly Property NumM_BaseColumn() As DataColumn
            Get
                Return Me.dcNumM_Base
            End Get
        End Property

        Public ReadOnly Property NumM_NFColumn() As DataColumn
            Get
                Return Me.dcNumM_NF
            End Get
        End Property

        Public ReadOnly Property NumM_NRColumn() As DataColumn
            Get
                Return Me.dcNumM_NR
            End Get
        End Property

        Public ReadOnly Property NumM_MFColumn() As DataColumn
            Get
                Return Me.dcNumM_MF
            End Get
        End Property

        Public ReadOnly Property NumM_MRColumn() As DataColumn
            Get
                Return Me.dcNumM_MR
            End Get
        End Property

        Public ReadOnly Property NumM_MXColumn() As DataColumn
            Get
                Return Me.dcNumM_MX
            End Get
        End Property

        Public ReadOnly Property NumM_MX_SezIColumn() As DataColumn
            Get
                Return Me.dcNumM_MX_SezI
            End Get
        End Property

        ''' <summary>
        ''' CN and CS are separate two-letter codes. CS is followed by its sections III and IV and
        ''' by numbered variants, and each is an independent property.
        ''' </summary>
        Public ReadOnly Property NumM_CNColumn() As DataColumn
            Get
                Return Me.dcNumM_CN
            End Get
        End Property

        Public ReadOnly Property NumM_CSColumn() As DataColumn
            Get
                Return Me.dcNumM_CS
            End Get
        End Property

        Public ReadOnly Property NumM_CS_SezIIIColumn() As DataColumn
            Get
                Return Me.dcNumM_CS_SezIII
            End Get
        End Property

        Public ReadOnly Property NumM_CS_SezIVColumn() As DataColumn
            Get
                Return Me.dcNumM_CS_SezIV
            End Get
        End Property

        ''' <summary>
        ''' The CS numbers here are 19, 23 and 25. CS65 belongs to the same naming pattern but is
        ''' declared near the end of the NumM_ block.
        ''' </summary>
        Public ReadOnly Property NumM_CS19Column() As DataColumn
            Get
                Return Me.dcNumM_CS19
            End Get
        End Property

        Public ReadOnly Property NumM_CS23Column() As DataColumn
            Get
                Return Me.dcNumM_CS23
            End Get
        End Property

        Public ReadOnly Property NumM_CS25Column() As DataColumn
            Get
                Return Me.dcNumM_CS25
            End Get
        End Property

        ''' <summary>
        ''' NumM_CSNumDichInt has no underscore before bridator suffix, unlike NumM_CS_SezIII and
        ''' NumM_CS_SezIV.
        ''' </summary>
        Public ReadOnly Property NumM_CSNumDichIntColumn() As DataColumn
            Get
                Return Me.dcNumM_CSNumDichInt
            End Get
        End Property

        ''' <summary>
        ''' NE, ME, CC, CK, NC and MC are bare codes. Their section accessors, where any exist, come
        ''' later in the class and are not next to them.
        ''' </summary>
        Public ReadOnly Property NumM_NEColumn() As DataColumn
            Get
                Return Me.dcNumM_NE
            End Get
        End Property

        Public ReadOnly Property NumM_MEColumn() As DataColumn
            Get
                Return Me.dcNumM_ME
            End Get
        End Property

        Public ReadOnly Property NumM_CCColumn() As DataColumn
            Get
                Return Me.dcNumM_CC
            End Get
        End Property

        Public ReadOnly Property NumM_CKColumn() As DataColumn
            Get
                Return Me.dcNumM_CK
            End Get
        End Property

        Public ReadOnly Property NumM_NCColumn() As DataColumn
            Get
                Return Me.dcNumM_NC
            End Get
        End Property

        Public ReadOnly Property NumM_MCColumn() As DataColumn
            Get
                Return Me.dcNumM_MC
            End Get
        End Property

        ''' <summary>
        ''' The NE sections here are IA, IB and IC. The ME sections further down also include a
        ''' plain SezI beside IA, IB and IC, so the two families do not share the same section set.
        ''' </summary>
        Public ReadOnly Property NumM_NE_SezIAColumn() As DataColumn
            Get
                Return Me.dcNumM_NE_SezIA
            End Get
        End Property

        Public ReadOnly Property NumM_NE_SezIBColumn() As DataColumn
            Get
                Return Me.dcNumM_NE_SezIB
            End Get
        End Property

        Public ReadOnly Property NumM_NE_SezICColumn() As DataColumn
            Get
                Return Me.dcNumM_NE_SezIC
            End Get
        End Property

        ''' <summary>
        ''' The NF sections are I, III, IV and V_Naz. The underscore inside SezV_Naz adds a subpart
        ''' to section V, following the same pattern as the U family's SezVIC_3.
        ''' </summary>
        Public ReadOnly Property NumM_NF_SezIColumn() As DataColumn
            Get
                Return Me.dcNumM_NF_SezI
            End Get
        End Property

        Public ReadOnly Property NumM_NF_SezIIIColumn() As DataColumn
            Get
                Return Me.dcNumM_NF_SezIII
            End Get
        End Property

        Public ReadOnly Property NumM_NF_SezIVColumn() As DataColumn
            Get
                Return Me.dcNumM_NF_SezIV
            End Get
        End Property

        Public ReadOnly Property NumM_NF_SezV_NazColumn() As DataColumn
            Get
                Return Me.dcNumM_NF_SezV_Naz
            End Get
        End Property

        Public ReadOnly Property NumM_NR_SezIColumn() As DataColumn
            Get
                Return Me.dcNumM_NR_SezI
            End Get
        End Property

        Public ReadOnly Property NumM_NR_SezIIColumn() As DataColumn
            Get
                Return Me.dcNumM_NR_SezII
            End Get
        End Property

        Public ReadOnly Property NumM_NXColumn() As DataColumn
            Get
                Return Me.dcNumM_NX
            End Get
        End Property

        Public ReadOnly Property NumM_NX_SezIColumn() As DataColumn
            Get
                Return Me.dcNumM_NX_SezI
            End Get
        End Property

        Public ReadOnly Property NumM_NX_SezIIColumn() As DataColumn
            Get
                Return Me.dcNumM_NX_SezII
            End Get
        End Property

        Public ReadOnly Property NumM_NX_SezIIIColumn() As DataColumn
            Get
                Return Me.dcNumM_NX_SezIII
            End Get
        End Property

        Public ReadOnly Property NumM_NX_SezIVColumn() As DataColumn
            Get
                Return Me.dcNumM_NX_SezIV
            End Get
        End Property

        Public ReadOnly Property NumM_NX_SezVColumn() As DataColumn
            Get
                Return Me.dcNumM_NX_SezV
            End Get
        End Property

        Public ReadOnly Property NumM_NX_SezVIColumn() As DataColumn
            Get
                Return Me.dcNumM_NX_SezVI
            End Get
        End Property

        Public ReadOnly Property NumM_NX_SezVIIColumn() As DataColumn
            Get
                Return Me.dcNumM_NX_SezVII
            End Get
        End Property

        Public ReadOnly Property NumM_NX_SezVIIIColumn() As DataColumn
            Get
                Return Me.dcNumM_NX_SezVIII
            End Get
        End Property

        Public ReadOnly Property NumM_NX_SezIXColumn() As DataColumn
            Get
                Return Me.dcNumM_NX_SezIX
            End Get
        End Property

        ''' <summary>
        ''' XA and XB are two separate accessors. There is no shared parent accessor from which they
        ''' derive a value.
        ''' </summary>
        Public ReadOnly Property NumM_NX_SezXAColumn() As DataColumn
            Get
                Return Me.dcNumM_NX_SezXA
            End Get
        End Property

        Public ReadOnly Property NumM_NX_SezXBColumn() As DataColumn
            Get
                Return Me.dcNumM_NX_SezXB
            End Get
        End Property

        Public ReadOnly Property NumM_NX_SezXIColumn() As DataColumn
            Get
                Return Me.dcNumM_NX_SezXI
            End Get
        End Property

        Public ReadOnly Property NumM_NX_SezXIIColumn() As DataColumn
            Get
                Return Me.dcNumM_NX_SezXII
            End Get
        End Property

        Public ReadOnly Property NumM_NX_SezXIIIColumn() As DataColumn
            Get
                Return Me.dcNumM_NX_SezXIII
            End Get
        End Property

        Public ReadOnly Property NumM_NX_SezXIVColumn() As DataColumn
            Get
                Return Me.dcNumM_NX_SezXIV
            End Get
        End Property

        ''' <summary>
        ''' ME_SezI and ME_SezIA through ME_SezIC are four different members. A prefix search for
        ''' ME_SezI matches all four, so references need the full name.
        ''' </summary>
        Public ReadOnly Property NumM_ME_SezIColumn() As DataColumn
            Get
                Return Me.dcNumM_ME_SezI
            End Get
        End Property

        Public ReadOnly Property NumM_ME_SezIAColumn() As DataColumn
            Get
                Return Me.dcNumM_ME_SezIA
            End Get
        End Property

        Public ReadOnly Property NumM_ME_SezIBColumn() As DataColumn
            Get
                Return Me.dcNumM_ME_SezIB
            End Get
        End Property

        Public ReadOnly Property NumM_ME_SezICColumn() As DataColumn
            Get
                Return Me.dcNumM_ME_SezIC
            End Get
        End Property

        Public ReadOnly Property NumM_ME_SezIIColumn() As DataColumn
            Get
                Return Me.dcNumM_ME_SezII
            End Get
        End Property

        Public ReadOnly Property NumM_MF_SezIColumn() As DataColumn
            Get
                Return Me.dcNumM_MF_SezI
            End Get
        End Property

        ''' <summary>
        ''' MR adds a lettered subpart after an underscore (SezI_A, SezI_B), whereas ME attaches the
        ''' letter directly (SezIA). Within NumM_, the separators differ from one family to another.
        ''' </summary>
        Public ReadOnly Property NumM_MR_SezI_AColumn() As DataColumn
            Get
                Return Me.dcNumM_MR_SezI_A
            End Get
        End Property

        Public ReadOnly Property NumM_MR_SezI_BColumn() As DataColumn
            Get
                Return Me.dcNumM_MR_SezI_B
            End Get
        End Property

        Public ReadOnly Property NumM_MR_SezIIColumn() As DataColumn
            Get
                Return Me.dcNumM_MR_SezII
            End Get
        End Property

        ''' <summary>
        ''' These MX sections continue MX_SezI from the top of the NumM_ block. They are still
        ''' independent properties, and grouping them together in the source changes nothing at run
        ''' time.
        ''' </summary>
        Public ReadOnly Property NumM_MX_SezIIColumn() As DataColumn
            Get
                Return Me.dcNumM_MX_SezII
            End Get
        End Property

        Public ReadOnly Property NumM_MX_SezIIIColumn() As DataColumn
            Get
                Return Me.dcNumM_MX_SezIII
            End Get
        End Property

        Public ReadOnly Property NumM_MX_SezIVColumn() As DataColumn
            Get
                Return Me.dcNumM_MX_SezIV
            End Get
        End Property

        Public ReadOnly Property NumM_CC_SezIColumn() As DataColumn
            Get
                Return Me.dcNumM_CC_SezI
            End Get
        End Property

        Public ReadOnly Property NumM_CC_SezIIColumn() As DataColumn
            Get
                Return Me.dcNumM_CC_SezII
            End Get
        End Property

        Public ReadOnly Property NumM_CK_SezIColumn() As DataColumn
            Get
                Return Me.dcNumM_CK_SezI
            End Get
        End Property

        Public ReadOnly Property NumM_CK_SezIIColumn() As DataColumn
            Get
                Return Me.dcNumM_CK_SezII
            End Get
        End Property

        ''' <summary>
        ''' CS65 completes the CS numbered variants, although it is declared apart from CS19, CS23
        ''' and CS25.
        ''' </summary>
        Public ReadOnly Property NumM_CS65Column() As DataColumn
            Get
                Return Me.dcNumM_CS65
            End Get
        End Property

        ''' <summary>
        ''' NumE_Base opens the NumE_ family. NumE_Ter and NumE_Fab are different members from
        ''' S_NumTer and S_NumFab.
        ''' </summary>
        Public ReadOnly Property NumE_BaseColumn() As DataColumn
            Get
                Return Me.dcNumE_Base
            End Get
        End Property

        Public ReadOnly Property NumE_TerColumn() As DataColumn
            Get
                Return Me.dcNumE_Ter
            End Get
        End Property

        Public ReadOnly Property NumE_FabColumn() As DataColumn
            Get
                Return Me.dcNumE_Fab
            End Get
        End Property

        Public ReadOnly Property NumE_CColumn() As DataColumn
            Get
                Return Me.dcNumE_C
            End Get
        End Property

        Public ReadOnly Property NumE_DColumn() As DataColumn
            Get
                Return Me.dcNumE_D
            End Get
        End Property

        Public ReadOnly Property NumE_EColumn() As DataColumn
            Get
                Return Me.dcNumE_E
            End Get
        End Property

        Public ReadOnly Property NumE_FColumn() As DataColumn
            Get
                Return Me.dcNumE_F
            End Get
        End Property

        Public ReadOnly Property NumE_GColumn() As DataColumn
            Get
                Return Me.dcNumE_G
            End Get
        End Property

        Public ReadOnly Property NumE_HColumn() As DataColumn
            Get
                Return Me.dcNumE_H
            End Get
        End Property

        ''' <summary>
        ''' The NumE_H sections attach Sez without an underscore (HSezI), unlike most NumM_
        ''' sections.
        ''' </summary>
        Public ReadOnly Property NumE_HSezIColumn() As DataColumn
            Get
                Return Me.dcNumE_HSezI
            End Get
        End Property

        Public ReadOnly Property NumE_HSezIIColumn() As DataColumn
            Get
                Return Me.dcNumE_HSezII
            End Get
        End Property

        Public ReadOnly Property NumE_IColumn() As DataColumn
            Get
                Return Me.dcNumE_I
            End Get
        End Property

        ''' <summary>
        ''' NumE_L, L1 and L2 mirror the first three NumS_L names but return NumE_ members. This is
        ''' the last family in the class.
        ''' </summary>
        Public ReadOnly Property NumE_LColumn() As DataColumn
            Get
                Return Me.dcNumE_L
            End Get
        End Property

        Public ReadOnly Property NumE_L1Column() As DataColumn
            Get
                Return Me.dcNumE_L1
            End Get
        End Property

        Public ReadOnly Property NumE_L2Column() As DataColumn
            Get
                Return Me.dcNumE_L2
            End Get
        End Property

    End Class

End Class
