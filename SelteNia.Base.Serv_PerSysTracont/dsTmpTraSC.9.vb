Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X802RFSocDataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase

        ''' <summary>
        ''' Each accessor in this table hands back the DataColumn object itself, not a cell value.
        ''' Read or write a cell through a row, as in row(table.X802_VarAumVal33Column), which
        ''' returns DBNull.Value when the cell is empty. The property has no setter, so a caller
        ''' cannot swap the column, but the object is shared by reference: changing bridator ColumnName,
        ''' DataType or DefaultValue changes it for the whole table and for every later caller.
        ''' </summary>
        Public ReadOnly Property X802_VarAumVal33Column() As Global.System.Data.DataColumn
            Get
                ' Every call returns the same field, so two results compared with Is are True. If
                ' the field has not been assigned, the property returns Nothing, and passing that
                ' to a row indexer fails at that call, not here.
                Return Me.dcX802_VarAumVal33
            End Get
        End Property

        ''' <summary>
        ''' VarAumVal33, 34 and 35 are three separate columns. Writing a cell through one of these
        ''' accessors never touches the cells that its neighbours reach in the same row.
        ''' </summary>
        Public ReadOnly Property X802_VarAumVal34Column() As Global.System.Data.DataColumn
            Get
                ' The getter reads the field directly and does not look the column up by name. A
                ' later change to ColumnName on the returned object still leaves this accessor on
                ' the same column. Code that looks it up as Columns("old name") would get Nothing
                ' after such a rename.
                Return Me.dcX802_VarAumVal34
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal35Column() As Global.System.Data.DataColumn
            Get
                ' Test the cell with row.IsNull(X802_VarAumVal35Column) before converting it.
                ' Converting DBNull.Value with CDec or CType throws InvalidCastException instead
                ' of giving zero.
                Return Me.dcX802_VarAumVal35
            End Get
        End Property

        ''' <summary>
        ''' The suffix numbers do not run in sequence. VarAumVal35 is followed by TraVal39 and then
        ''' VarAumVal39, so a column cannot be reached by building the next name from the previous
        ''' number; always go through the named accessor.
        ''' </summary>
        Public ReadOnly Property X802_TraVal39Column() As Global.System.Data.DataColumn
            Get
                ' TraVal39 is the only TraVal accessor in this table. It sits between VarAumVal35
                ' and VarAumVal39 in declaration order but belongs to neither run.
                Return Me.dcX802_TraVal39
            End Get
        End Property

        ''' <summary>
        ''' VarAumVal39 and TraVal39 share the number 39 but are two columns. A row holds a separate
        ''' cell for each, and filling one leaves the other as it was.
        ''' </summary>
        Public ReadOnly Property X802_VarAumVal39Column() As Global.System.Data.DataColumn
            Get
                ' The returned column belongs to this table instance only. Passing it to the
                ' indexer of a row from another DataTable throws ArgumentException, even when that
                ' table has a column with the same ColumnName.
                Return Me.dcX802_VarAumVal39
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal40Column() As Global.System.Data.DataColumn
            Get
                ' Assigning through row(X802_VarAumVal40Column) converts the value to the column's
                ' DataType. A value that cannot be converted makes the assignment throw rather
                ' than storing something partial.
                Return Me.dcX802_VarAumVal40
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal42Column() As Global.System.Data.DataColumn
            Get
                ' Every column field is read through Me, so each instance of X802RFSocDataTable
                ' hands out its own column objects. A column taken from one instance cannot index
                ' the rows of a second instance.
                Return Me.dcX802_VarAumVal42
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal43Column() As Global.System.Data.DataColumn
            Get
                ' The getter takes no lock and changes no state. Calling it inside a loop costs
                ' one field read, and holding the result in a local variable selects exactly the
                ' same column.
                Return Me.dcX802_VarAumVal43
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal44Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal44
            End Get
        End Property

        ''' <summary>
        ''' VarAumVal47 to VarAumVal50 are four consecutive numbers, and each has its own accessor
        ''' and its own cell.
        ''' </summary>
        Public ReadOnly Property X802_VarAumVal47Column() As Global.System.Data.DataColumn
            Get
                ' Whether this cell accepts DBNull.Value depends on the AllowDBNull flag of the
                ' returned column. When that flag is False, assigning DBNull.Value throws
                ' NoNullAllowedException.
                Return Me.dcX802_VarAumVal47
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal48Column() As Global.System.Data.DataColumn
            Get
                ' Setting ReadOnly on the returned column applies to the column as a whole.
                ' Changing this cell in any existing row of the table then throws
                ' ReadOnlyException.
                Return Me.dcX802_VarAumVal48
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal49Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal49
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal50Column() As Global.System.Data.DataColumn
            Get
                ' VarAumVal50 is the last of its run before Filler20. The VarAumVal run resumes at
                ' 56.
                Return Me.dcX802_VarAumVal50
            End Get
        End Property

        ''' <summary>
        ''' A Filler column is exposed like any other column. Deleting this property breaks, at
        ''' compile time, every caller that names it, even if the column carries no figure that
        ''' callers read.
        ''' </summary>
        Public ReadOnly Property X802_Filler20Column() As Global.System.Data.DataColumn
            Get
                ' Filler20 sits between VarAumVal50 and VarAumVal56 in declaration order. Its cell
                ' holds whatever was written to it, like any other column.
                Return Me.dcX802_Filler20
            End Get
        End Property

        ''' <summary>
        ''' VarAumVal56 and VarDimVal56 carry the same number in two families, and so do 57 to 60.
        ''' Each of these pairs is two different columns, so a reference must use the full family
        ''' name.
        ''' </summary>
        Public ReadOnly Property X802_VarAumVal56Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal56
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal57Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal57
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal58Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal58
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal59Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal59
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal60Column() As Global.System.Data.DataColumn
            Get
                ' VarAumVal60 is the highest-numbered accessor of the VarAumVal family. The
                ' VarDimVal family further down reaches 76.
                Return Me.dcX802_VarAumVal60
            End Get
        End Property

        ''' <summary>
        ''' UtiPar starts a run of accessors whose names carry no running number. Each of these
        ''' columns is reached only through its own accessor.
        ''' </summary>
        Public ReadOnly Property X802_UtiParColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_UtiPar
            End Get
        End Property

        Public ReadOnly Property X802_UtiTraspUnicoColumn() As Global.System.Data.DataColumn
            Get
                ' UtiTraspUnico and ProvNoCompUnico both end in Unico, but nothing in these
                ' getters links their values. Each returns its own column.
                Return Me.dcX802_UtiTraspUnico
            End Get
        End Property

        Public ReadOnly Property X802_ProvImmNoStrumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_ProvImmNoStrum
            End Get
        End Property

        Public ReadOnly Property X802_Util95c6Column() As Global.System.Data.DataColumn
            Get
                ' Util95c6 contains digits and a c-part but belongs to no numbered series in this
                ' table. Copy the name exactly when referencing it.
                Return Me.dcX802_Util95c6
            End Get
        End Property

        Public ReadOnly Property X802_RisSinistriAltroColumn() As Global.System.Data.DataColumn
            Get
                ' RisSinistriAltro, RisSinistriC3 and RisSinistriPerPrec are three independent
                ' columns. None of them is filled from the others by these getters.
                Return Me.dcX802_RisSinistriAltro
            End Get
        End Property

        Public ReadOnly Property X802_RisSinistriC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_RisSinistriC3
            End Get
        End Property

        Public ReadOnly Property X802_RisSinistriPerPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_RisSinistriPerPrec
            End Get
        End Property

        Public ReadOnly Property X802_RisTecniche_c3Column() As Global.System.Data.DataColumn
            Get
                ' RisTecniche_c3 writes its suffix as _c3, while RisSinistriC3 writes C3. The
                ' suffix spelling varies between accessors, so copy each accessor name instead of
                ' building it from a pattern.
                Return Me.dcX802_RisTecniche_c3
            End Get
        End Property

        Public ReadOnly Property X802_AltreSpeseDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_AltreSpeseDim
            End Get
        End Property

        Public ReadOnly Property X802_ProvNoCompUnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_ProvNoCompUnico
            End Get
        End Property

        Public ReadOnly Property X802_DiffCambiDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_DiffCambiDim
            End Get
        End Property

        Public ReadOnly Property X802_PlusvPartEs_DivSuccColumn() As Global.System.Data.DataColumn
            Get
                ' PlusvPartEs_DivSucc shares its _DivSucc ending with DivEsclusi_DivSucc, and
                ' VarDivSucc99 further down also contains DivSucc. All three are distinct columns.
                Return Me.dcX802_PlusvPartEs_DivSucc
            End Get
        End Property

        Public ReadOnly Property X802_PlusvPartEs_BlackLisColumn() As Global.System.Data.DataColumn
            Get
                ' This accessor ends in BlackLis, while DivInc_BlackList and DivEscl_BlackList end
                ' in BlackList. A text search for one spelling will not find the other.
                Return Me.dcX802_PlusvPartEs_BlackLis
            End Get
        End Property

        Public ReadOnly Property X802_DivIncassatiColumn() As Global.System.Data.DataColumn
            Get
                ' DivIncassati, DivEsclusi_DivSucc, DivInc_BlackList and DivEscl_BlackList are
                ' four separate columns. A value written to one is never copied into another by
                ' these accessors.
                Return Me.dcX802_DivIncassati
            End Get
        End Property

        Public ReadOnly Property X802_DivEsclusi_DivSuccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_DivEsclusi_DivSucc
            End Get
        End Property

        Public ReadOnly Property X802_DivInc_BlackListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_DivInc_BlackList
            End Get
        End Property

        Public ReadOnly Property X802_DivEscl_BlackListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_DivEscl_BlackList
            End Get
        End Property

        Public ReadOnly Property X802_ReddEsenteAltroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_ReddEsenteAltro
            End Get
        End Property

        Public ReadOnly Property X802_BonusCapEsenteColumn() As Global.System.Data.DataColumn
            Get
                ' BonusCapEsente and ReddEsenteAltro both contain Esente but share nothing beyond
                ' the name.
                Return Me.dcX802_BonusCapEsente
            End Get
        End Property

        Public ReadOnly Property X802_PatentBox_c2Column() As Global.System.Data.DataColumn
            Get
                ' PatentBox_c2 is the only PatentBox accessor in this table. Its _c2 suffix does
                ' not pair it with any _c1 column here.
                Return Me.dcX802_PatentBox_c2
            End Get
        End Property

        Public ReadOnly Property X802_EsenteImpSocC3Column() As Global.System.Data.DataColumn
            Get
                ' EsenteImpSocC3, EsenteImpSocC4 and EsNaviPescaC5 carry C3, C4 and C5 across two
                ' prefixes. Each is a separate column.
                Return Me.dcX802_EsenteImpSocC3
            End Get
        End Property

        Public ReadOnly Property X802_EsenteImpSocC4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_EsenteImpSocC4
            End Get
        End Property

        Public ReadOnly Property X802_EsNaviPescaC5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_EsNaviPescaC5
            End Get
        End Property

        Public ReadOnly Property X802_RimanenzaSC_SPColumn() As Global.System.Data.DataColumn
            Get
                ' RimanenzaSC_SP and CompNegSC_SP share the SC_SP ending. RimanOp_SP_ENC and
                ' C9AttAgri_ENC share _ENC. Those shared endings do not make any of these the same
                ' column.
                Return Me.dcX802_RimanenzaSC_SP
            End Get
        End Property

        Public ReadOnly Property X802_CompNegSC_SPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_CompNegSC_SP
            End Get
        End Property

        Public ReadOnly Property X802_RimanOp_SP_ENCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_RimanOp_SP_ENC
            End Get
        End Property

        Public ReadOnly Property X802_C08C1093Column() As Global.System.Data.DataColumn
            Get
                ' C08C1093 and C08C1094 differ only in their last digit. Picking the wrong one
                ' still compiles and silently writes the other cell.
                Return Me.dcX802_C08C1093
            End Get
        End Property

        Public ReadOnly Property X802_C08C1094Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_C08C1094
            End Get
        End Property

        Public ReadOnly Property X802_C9AttAgri_ENCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_C9AttAgri_ENC
            End Get
        End Property

        Public ReadOnly Property X802_BILANCI_Ric85Column() As Global.System.Data.DataColumn
            Get
                ' BILANCI_Ric85 returns its own field like every other accessor. The capitalised
                ' part of the name must be matched when it is referenced from languages that are
                ' case-sensitive.
                Return Me.dcX802_BILANCI_Ric85
            End Get
        End Property

        Public ReadOnly Property X802_ImuVersataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_ImuVersata
            End Get
        End Property

        Public ReadOnly Property X802_DedForfAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_DedForfAut
            End Get
        End Property

        Public ReadOnly Property X802_DedAutoRegioneColumn() As Global.System.Data.DataColumn
            Get
                ' DedForfAut and DedAutoRegione are separate columns despite the similar start.
                ' Writing one leaves the other unchanged.
                Return Me.dcX802_DedAutoRegione
            End Get
        End Property

        Public ReadOnly Property X802_VarDivSucc99Column() As Global.System.Data.DataColumn
            Get
                ' VarDivSucc99 starts with Var but belongs to neither the VarAumVal nor the
                ' VarDimVal family. Its 99 sits outside both of their number ranges.
                Return Me.dcX802_VarDivSucc99
            End Get
        End Property

        Public ReadOnly Property X802_ImpIndirEsPrecColumn() As Global.System.Data.DataColumn
            Get
                ' ImpIndirEsPrec, CostiEsPrec and the later S101EsPrec all end in EsPrec. They are
                ' three independent columns.
                Return Me.dcX802_ImpIndirEsPrec
            End Get
        End Property

        Public ReadOnly Property X802_CostiEsPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_CostiEsPrec
            End Get
        End Property

        Public ReadOnly Property X802_QuoLeaseBk_04Column() As Global.System.Data.DataColumn
            Get
                ' QuoLeaseBk_04 has a numeric suffix but no sibling accessor, so the _04 is simply
                ' part of its name.
                Return Me.dcX802_QuoLeaseBk_04
            End Get
        End Property

        ''' <summary>
        ''' The VarDimVal numbers skip values too (02 is followed by 04, 05 by 11). Keep lookups by
        ''' name, not by an offset from a neighbouring column.
        ''' </summary>
        Public ReadOnly Property X802_VarDimVal01Column() As Global.System.Data.DataColumn
            Get
                ' VarDimVal01 opens the second numbered family, which runs from 01 up to 76. Its
                ' numbers overlap those of VarAumVal for 56 to 60.
                Return Me.dcX802_VarDimVal01
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal02
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal04
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal05Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal05
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal11
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal14Column() As Global.System.Data.DataColumn
            Get
                ' VarDimVal14 to VarDimVal22 form an unbroken run of nine consecutive numbers,
                ' each with its own column.
                Return Me.dcX802_VarDimVal14
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal15
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal16
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal17
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal18Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal18
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal19
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal20
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal21
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal22
            End Get
        End Property

        Public ReadOnly Property X802_Filler19Column() As Global.System.Data.DataColumn
            Get
                ' Filler19 sits between VarDimVal22 and VarDimVal24. In declaration order the
                ' filler numbers read 20, 19, 23, 40, 41, 02, 03, 04, 16, so their numbers say
                ' nothing about position.
                Return Me.dcX802_Filler19
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal24
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal25Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal25
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal26Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal26
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal30Column() As Global.System.Data.DataColumn
            Get
                ' After VarDimVal26 the next accessor in this family is 30. The family continues
                ' with 31, 32, 34 and 37.
                Return Me.dcX802_VarDimVal30
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal31Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal31
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal32Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal32
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal34Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal34
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal37Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal37
            End Get
        End Property

        Public ReadOnly Property X802_Filler23Column() As Global.System.Data.DataColumn
            Get
                ' Filler23 separates VarDimVal37 from VarDimVal40. Like every filler here, it is
                ' an ordinary column with its own cell.
                Return Me.dcX802_Filler23
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal40Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal40
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal42Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal42
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal46Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal46
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal47Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal47
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal48Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal48
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal49Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal49
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal50Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal50
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal51Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal51
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal52Column() As Global.System.Data.DataColumn
            Get
                ' VarDimVal46 to VarDimVal53 run without a gap, eight accessors in a row.
                Return Me.dcX802_VarDimVal52
            End Get
        End Property
        Public ReadOnly Property X802_VarDimVal53Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal53
            End Get
        End Property


        Public ReadOnly Property X802_Filler40Column() As Global.System.Data.DataColumn
            Get
                ' Filler40 sits between VarDimVal53 and VarDimVal55, followed by eleven
                ' consecutive accessors from 55 to 65.
                Return Me.dcX802_Filler40
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal55Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal55
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal56Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal56
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal57Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal57
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal58Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal58
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal59Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal59
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal60Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal60
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal61Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal61
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal62Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal62
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal63Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal63
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal64Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal64
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal65Column() As Global.System.Data.DataColumn
            Get
                ' VarDimVal65 ends the longest unbroken run of this family. The numbers after it
                ' jump to 67.
                Return Me.dcX802_VarDimVal65
            End Get
        End Property

        ''' <summary>
        ''' FILLER41 differs only in case from the style of Filler40. Visual Basic identifiers are
        ''' case-insensitive, so X802_Filler41Column written by a caller resolves to this property.
        ''' A second property that differed from it only in case would not compile.
        ''' </summary>
        Public ReadOnly Property X802_FILLER41Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_FILLER41
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal67Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal67
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal70Column() As Global.System.Data.DataColumn
            Get
                ' VarDimVal67, 70, 75 and 76 are the last four of the family, and 76 is the
                ' highest VarDimVal number in the table.
                Return Me.dcX802_VarDimVal70
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal75Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal75
            End Get
        End Property

        Public ReadOnly Property X802_VarDimVal76Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VarDimVal76
            End Get
        End Property

        ''' <summary>
        ''' This getter only returns the column. It does not add up PerdPart_c1 or any other column,
        ''' so whatever the cell holds is what was written to it.
        ''' </summary>
        Public ReadOnly Property X802_PerdPart_TOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_PerdPart_TOT
            End Get
        End Property

        Public ReadOnly Property X802_ReddPartAltroColumn() As Global.System.Data.DataColumn
            Get
                ' ReddPartAltro is spelled with Redd, while RedPartAltroMin uses Red. They are two
                ' columns, and a search for one spelling misses the other.
                Return Me.dcX802_ReddPartAltro
            End Get
        End Property

        Public ReadOnly Property X802_RedPartAltroMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_RedPartAltroMin
            End Get
        End Property

        Public ReadOnly Property X802_PerdPart_c1Column() As Global.System.Data.DataColumn
            Get
                ' PerdPart_c1 is a column in its own right. Writing to it does not change the
                ' PerdPart_TOT cell of the same row.
                Return Me.dcX802_PerdPart_c1
            End Get
        End Property

        Public ReadOnly Property X802_RitPrecC1Column() As Global.System.Data.DataColumn
            Get
                ' RitPrecC1, RitProvC1 and RitAttC1 end in C1, but RitBonifici has no suffix.
                ' AV_RitC1 further down is yet another separate column.
                Return Me.dcX802_RitPrecC1
            End Get
        End Property

        Public ReadOnly Property X802_RitProvC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_RitProvC1
            End Get
        End Property

        Public ReadOnly Property X802_RitBonificiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_RitBonifici
            End Get
        End Property

        Public ReadOnly Property X802_RitAttC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_RitAttC1
            End Get
        End Property

        Public ReadOnly Property X802_ReddTrust_c1Column() As Global.System.Data.DataColumn
            Get
                ' ReddTrust_c1 uses a lowercase _c1, while the AV_ accessors that follow use C1
                ' without an underscore.
                Return Me.dcX802_ReddTrust_c1
            End Get
        End Property

        Public ReadOnly Property X802_AV_CreFondC1Column() As Global.System.Data.DataColumn
            Get
                ' AV_CreFondC1 begins a run of seven AV_ accessors, all ending in C1. Each returns
                ' a distinct column, and no total is formed across them here.
                Return Me.dcX802_AV_CreFondC1
            End Get
        End Property

        Public ReadOnly Property X802_AV_CreEsteroC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_AV_CreEsteroC1
            End Get
        End Property

        Public ReadOnly Property X802_AV_CreAltriC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_AV_CreAltriC1
            End Get
        End Property

        Public ReadOnly Property X802_AV_RitC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_AV_RitC1
            End Get
        End Property

        Public ReadOnly Property X802_AV_EccTrasC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_AV_EccTrasC1
            End Get
        End Property

        Public ReadOnly Property X802_AV_AccTrasC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_AV_AccTrasC1
            End Get
        End Property

        Public ReadOnly Property X802_AV_ImpEstereC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_AV_ImpEstereC1
            End Get
        End Property

        Public ReadOnly Property X802_ProventiC1Column() As Global.System.Data.DataColumn
            Get
                ' ProventiC1 follows the AV_ run but has no AV_ prefix, so it is not part of that
                ' group.
                Return Me.dcX802_ProventiC1
            End Get
        End Property

        Public ReadOnly Property X802_PlusvPatrColumn() As Global.System.Data.DataColumn
            Get
                ' PlusvPatr and PlusvNoIrap are independent columns. PlusvPartEs_DivSucc and
                ' PlusvPartEs_BlackLis above also start with Plusv and are likewise separate.
                Return Me.dcX802_PlusvPatr
            End Get
        End Property

        Public ReadOnly Property X802_PlusvNoIrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_PlusvNoIrap
            End Get
        End Property

        Public ReadOnly Property X802_Perd_PNIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Perd_PNIres
            End Get
        End Property

        Public ReadOnly Property X802_F96Column() As Global.System.Data.DataColumn
            Get
                ' F96 and F97 stand alone. F98 is split into F98_c1, F98_c2 and F98_c3, three
                ' columns that these getters never sum.
                Return Me.dcX802_F96
            End Get
        End Property

        Public ReadOnly Property X802_F97Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F97
            End Get
        End Property

        Public ReadOnly Property X802_F98_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F98_c1
            End Get
        End Property

        Public ReadOnly Property X802_F98_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F98_c2
            End Get
        End Property

        Public ReadOnly Property X802_F98_c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F98_c3
            End Get
        End Property

        ''' <summary>
        ''' The F99, F100, F102 and F103 groups are laid out as Cod and Imp accessors lettered A to
        ''' D. Each one is a separate column, so a caller reading a pair has to use the same letter
        ''' on both (CodB with ImpB).
        ''' </summary>
        Public ReadOnly Property X802_F99CodAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F99CodA
            End Get
        End Property

        Public ReadOnly Property X802_F99ImpAColumn() As Global.System.Data.DataColumn
            Get
                ' F99ImpA is the partner of F99CodA, and each letter A to D yields such a pair.
                ' That makes eight accessors per group.
                Return Me.dcX802_F99ImpA
            End Get
        End Property

        Public ReadOnly Property X802_F99CodBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F99CodB
            End Get
        End Property

        Public ReadOnly Property X802_F99ImpBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F99ImpB
            End Get
        End Property

        Public ReadOnly Property X802_F99CodCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F99CodC
            End Get
        End Property

        Public ReadOnly Property X802_F99ImpCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F99ImpC
            End Get
        End Property

        Public ReadOnly Property X802_F99CodDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F99CodD
            End Get
        End Property

        Public ReadOnly Property X802_F99ImpDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F99ImpD
            End Get
        End Property

        Public ReadOnly Property X802_F100CodAColumn() As Global.System.Data.DataColumn
            Get
                ' F100 repeats the F99 structure exactly, with Cod and Imp for letters A to D. Its
                ' columns are separate from those of F99, even for the same letter.
                Return Me.dcX802_F100CodA
            End Get
        End Property

        Public ReadOnly Property X802_F100ImpAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F100ImpA
            End Get
        End Property

        Public ReadOnly Property X802_F100CodBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F100CodB
            End Get
        End Property

        Public ReadOnly Property X802_F100ImpBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F100ImpB
            End Get
        End Property

        Public ReadOnly Property X802_F100CodCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F100CodC
            End Get
        End Property

        Public ReadOnly Property X802_F100ImpCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F100ImpC
            End Get
        End Property

        Public ReadOnly Property X802_F100CodDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F100CodD
            End Get
        End Property

        Public ReadOnly Property X802_F100ImpDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F100ImpD
            End Get
        End Property

        Public ReadOnly Property X802_F102CodAColumn() As Global.System.Data.DataColumn
            Get
                ' F102 follows F100 directly. The lettered groups in this table are F99, F100,
                ' F102 and F103, with 32 accessors in total.
                Return Me.dcX802_F102CodA
            End Get
        End Property

        Public ReadOnly Property X802_F102ImpAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F102ImpA
            End Get
        End Property

        Public ReadOnly Property X802_F102CodBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F102CodB
            End Get
        End Property

        Public ReadOnly Property X802_F102ImpBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F102ImpB
            End Get
        End Property

        Public ReadOnly Property X802_F102CodCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F102CodC
            End Get
        End Property

        Public ReadOnly Property X802_F102ImpCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F102ImpC
            End Get
        End Property

        Public ReadOnly Property X802_F102CodDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F102CodD
            End Get
        End Property

        Public ReadOnly Property X802_F102ImpDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F102ImpD
            End Get
        End Property

        Public ReadOnly Property X802_F103CodAColumn() As Global.System.Data.DataColumn
            Get
                ' F103CodA opens the last lettered group. The same letter-matching between Cod and
                ' Imp holds here as in the other three groups.
                Return Me.dcX802_F103CodA
            End Get
        End Property

        Public ReadOnly Property X802_F103ImpAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F103ImpA
            End Get
        End Property

        Public ReadOnly Property X802_F103CodBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F103CodB
            End Get
        End Property

        Public ReadOnly Property X802_F103ImpBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F103ImpB
            End Get
        End Property

        Public ReadOnly Property X802_F103CodCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F103CodC
            End Get
        End Property

        Public ReadOnly Property X802_F103ImpCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F103ImpC
            End Get
        End Property

        Public ReadOnly Property X802_F103CodDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F103CodD
            End Get
        End Property

        Public ReadOnly Property X802_F103ImpDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F103ImpD
            End Get
        End Property

        Public ReadOnly Property X802_Filler02Column() As Global.System.Data.DataColumn
            Get
                ' Filler02, Filler03 and Filler04 come right after the F103 group, three
                ' consecutive filler columns.
                Return Me.dcX802_Filler02
            End Get
        End Property

        Public ReadOnly Property X802_Filler03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Filler03
            End Get
        End Property

        Public ReadOnly Property X802_Filler04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Filler04
            End Get
        End Property

        ''' <summary>
        ''' F119_c5 is a single column and not part of a lettered group, so nothing from the F99 to
        ''' F103 pattern applies to it.
        ''' </summary>
        Public ReadOnly Property X802_F119_c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F119_c5
            End Get
        End Property

        Public ReadOnly Property X802_Filler16Column() As Global.System.Data.DataColumn
            Get
                ' Filler16 sits between F119_c5 and the F121 pair. Its number does not follow on
                ' from Filler04.
                Return Me.dcX802_Filler16
            End Get
        End Property

        Public ReadOnly Property X802_F121_NoTrasColumn() As Global.System.Data.DataColumn
            Get
                ' F121_NoTras and F121_Tras are two independent columns. Setting one does not
                ' clear or fill the other.
                Return Me.dcX802_F121_NoTras
            End Get
        End Property

        Public ReadOnly Property X802_F121_TrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F121_Tras
            End Get
        End Property

        Public ReadOnly Property X802_RicProv_S24Column() As Global.System.Data.DataColumn
            Get
                ' RicProv_S24, RicProvAttIst_S25 and SpeseCompNeg_S26 put the S number at the end
                ' of the name. Most later accessors put it at the start.
                Return Me.dcX802_RicProv_S24
            End Get
        End Property

        Public ReadOnly Property X802_RicProvAttIst_S25Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_RicProvAttIst_S25
            End Get
        End Property

        Public ReadOnly Property X802_SpeseCompNeg_S26Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_SpeseCompNeg_S26
            End Get
        End Property

        Public ReadOnly Property X802_S51_c1Column() As Global.System.Data.DataColumn
            Get
                ' The c1 set holds S51 and S53, while the c2 set holds S51, S52 and S53. The two
                ' sets are therefore not parallel, and no c2 column can be reached by swapping c1
                ' for c2 in the S52 name.
                Return Me.dcX802_S51_c1
            End Get
        End Property

        Public ReadOnly Property X802_S53_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S53_c1
            End Get
        End Property

        Public ReadOnly Property X802_S51_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S51_c2
            End Get
        End Property

        Public ReadOnly Property X802_S52_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S52_c2
            End Get
        End Property

        Public ReadOnly Property X802_S53_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S53_c2
            End Get
        End Property

        Public ReadOnly Property X802_RipS64Column() As Global.System.Data.DataColumn
            Get
                ' RipS64 ends in an S number but belongs to no S series in this table.
                Return Me.dcX802_RipS64
            End Get
        End Property

        Public ReadOnly Property X802_CR_AmmCompC1Column() As Global.System.Data.DataColumn
            Get
                ' The CR_ accessors with C1 are AmmComp, Sval, RivCre, RisFin and Valore. The C2
                ' set has only AmmComp and Valore, so C1 and C2 do not line up one-for-one.
                Return Me.dcX802_CR_AmmCompC1
            End Get
        End Property

        Public ReadOnly Property X802_CR_SvalC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_CR_SvalC1
            End Get
        End Property

        Public ReadOnly Property X802_CR_RivCreC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_CR_RivCreC1
            End Get
        End Property

        Public ReadOnly Property X802_CR_RisFinC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_CR_RisFinC1
            End Get
        End Property

        Public ReadOnly Property X802_CR_ValoreC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_CR_ValoreC1
            End Get
        End Property

        Public ReadOnly Property X802_CR_AmmCompC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_CR_AmmCompC2
            End Get
        End Property

        Public ReadOnly Property X802_CR_ValoreC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_CR_ValoreC2
            End Get
        End Property

        Public ReadOnly Property X802_PerditaCrediti_BilColumn() As Global.System.Data.DataColumn
            Get
                ' PerditaCrediti and PerdNoRil each come in a _Bil and a _Fis form, four columns
                ' in all. UtilFondo appears only as _Bil.
                Return Me.dcX802_PerditaCrediti_Bil
            End Get
        End Property

        Public ReadOnly Property X802_UtilFondo_BilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_UtilFondo_Bil
            End Get
        End Property

        Public ReadOnly Property X802_PerdNoRil_BilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_PerdNoRil_Bil
            End Get
        End Property

        Public ReadOnly Property X802_PerditaCrediti_FisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_PerditaCrediti_Fis
            End Get
        End Property

        Public ReadOnly Property X802_PerdNoRil_FisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_PerdNoRil_Fis
            End Get
        End Property

        Public ReadOnly Property X802_S74CodEst1Column() As Global.System.Data.DataColumn
            Get
                ' S74CodEst1, 2 and 3 are consecutive and independent. Each code lives in its own
                ' cell.
                Return Me.dcX802_S74CodEst1
            End Get
        End Property

        Public ReadOnly Property X802_S74CodEst2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S74CodEst2
            End Get
        End Property

        Public ReadOnly Property X802_S74CodEst3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S74CodEst3
            End Get
        End Property

        ''' <summary>
        ''' S77 and S78 alternate Num and Imp accessors (c1, c3 and c2, c4). The c-number belongs to
        ''' the accessor name alone, and a caller must not treat c1 and c2 as the same column.
        ''' </summary>
        Public ReadOnly Property X802_S77Numc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S77Numc1
            End Get
        End Property

        Public ReadOnly Property X802_S77Impc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S77Impc2
            End Get
        End Property

        Public ReadOnly Property X802_S77Numc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S77Numc3
            End Get
        End Property

        Public ReadOnly Property X802_S77Impc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S77Impc4
            End Get
        End Property

        Public ReadOnly Property X802_S78Numc1Column() As Global.System.Data.DataColumn
            Get
                ' S78 repeats the S77 layout of Numc1, Impc2, Numc3 and Impc4. Its four columns
                ' are separate from the four of S77.
                Return Me.dcX802_S78Numc1
            End Get
        End Property

        Public ReadOnly Property X802_S78Impc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S78Impc2
            End Get
        End Property

        Public ReadOnly Property X802_S78Numc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S78Numc3
            End Get
        End Property

        Public ReadOnly Property X802_S78Impc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S78Impc4
            End Get
        End Property

        Public ReadOnly Property X802_S92ImmImmatColumn() As Global.System.Data.DataColumn
            Get
                ' S92ImmImmat starts an S-numbered run that goes 92 to 100, then PNDaContab, then
                ' 103 to 109, 111 and 112.
                Return Me.dcX802_S92ImmImmat
            End Get
        End Property

        Public ReadOnly Property X802_S93_c1FdoAmmortColumn() As Global.System.Data.DataColumn
            Get
                ' S93_c1FdoAmmort and S93_c2ImmMat share S93 and differ by their c-part. They are
                ' two columns.
                Return Me.dcX802_S93_c1FdoAmmort
            End Get
        End Property

        Public ReadOnly Property X802_S93_c2ImmMatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S93_c2ImmMat
            End Get
        End Property

        Public ReadOnly Property X802_S94ImmFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S94ImmFin
            End Get
        End Property

        Public ReadOnly Property X802_S95RimanenzeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S95Rimanenze
            End Get
        End Property

        Public ReadOnly Property X802_S96CrClientiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S96CrClienti
            End Get
        End Property

        Public ReadOnly Property X802_S97AltriCredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S97AltriCred
            End Get
        End Property

        Public ReadOnly Property X802_S98AttFinNoImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S98AttFinNoImm
            End Get
        End Property

        Public ReadOnly Property X802_S99DispLiqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S99DispLiq
            End Get
        End Property

        Public ReadOnly Property X802_S100RatRiscAttColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S100RatRiscAtt
            End Get
        End Property

        Public ReadOnly Property X802_PNDaContabColumn() As Global.System.Data.DataColumn
            Get
                ' PNDaContab carries no S number even though it sits between S100RatRiscAtt and
                ' S103FdoRisc.
                Return Me.dcX802_PNDaContab
            End Get
        End Property

        Public ReadOnly Property X802_S103FdoRiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S103FdoRisc
            End Get
        End Property

        Public ReadOnly Property X802_S104TFRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S104TFR
            End Get
        End Property

        Public ReadOnly Property X802_S105DebEntro12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S105DebEntro12
            End Get
        End Property

        ''' <summary>
        ''' S106DebOltre12 shares the S106 prefix with the S106BarA to S106c4 accessors further
        ''' down, but it is a distinct column. Writing one leaves the others unchanged.
        ''' </summary>
        Public ReadOnly Property X802_S106DebOltre12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S106DebOltre12
            End Get
        End Property

        Public ReadOnly Property X802_S107DebForColumn() As Global.System.Data.DataColumn
            Get
                ' S107DebFor is distinct from the plain S107 accessor further down.
                Return Me.dcX802_S107DebFor
            End Get
        End Property

        Public ReadOnly Property X802_S108AltriDebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S108AltriDeb
            End Get
        End Property

        Public ReadOnly Property X802_S109RatRiscPassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S109RatRiscPass
            End Get
        End Property

        Public ReadOnly Property X802_S111RicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S111Ric
            End Get
        End Property

        Public ReadOnly Property X802_S112_c1CostiDipColumn() As Global.System.Data.DataColumn
            Get
                ' S112_c1CostiDip and S112_c2Costi are two columns. Neither is derived from the
                ' other by these getters.
                Return Me.dcX802_S112_c1CostiDip
            End Get
        End Property

        Public ReadOnly Property X802_S112_c2CostiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S112_c2Costi
            End Get
        End Property

        ''' <summary>
        ''' S101EsPrec and S101EsCorr are declared after S112. The order of these properties has no
        ''' effect on a column's ordinal in the table, because the getter does not add or move
        ''' anything.
        ''' </summary>
        Public ReadOnly Property X802_S101EsPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S101EsPrec
            End Get
        End Property

        Public ReadOnly Property X802_S101EsCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S101EsCorr
            End Get
        End Property

        ''' <summary>
        ''' S106BarA, S106BarB and S106BarC are three separate columns. Code that sets one of them
        ''' does not clear the other two.
        ''' </summary>
        Public ReadOnly Property X802_S106BarAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S106BarA
            End Get
        End Property

        Public ReadOnly Property X802_S106BarBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S106BarB
            End Get
        End Property

        Public ReadOnly Property X802_S106BarCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S106BarC
            End Get
        End Property

        Public ReadOnly Property X802_S106c2Column() As Global.System.Data.DataColumn
            Get
                ' The c-numbered S106 accessors start at c2 and run to c4. They are separate from
                ' S106BarA to S106BarC and from S106DebOltre12.
                Return Me.dcX802_S106c2
            End Get
        End Property

        Public ReadOnly Property X802_S106c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S106c3
            End Get
        End Property

        Public ReadOnly Property X802_S106c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S106c4
            End Get
        End Property

        ''' <summary>
        ''' S107 and S107DebFor are separate columns despite the shared prefix, so a value written
        ''' through one accessor is not visible through the other.
        ''' </summary>
        Public ReadOnly Property X802_S107Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S107
            End Get
        End Property

        Public ReadOnly Property X802_BarACEColumn() As Global.System.Data.DataColumn
            Get
                ' BarACE has no S106 prefix and is unrelated to S106BarA, S106BarB and S106BarC.
                Return Me.dcX802_BarACE
            End Get
        End Property

        ''' <summary>
        ''' The four S113 accessors each return their own column. Any total among them is held as
        ''' stored data and never recomputed by these getters.
        ''' </summary>
        Public ReadOnly Property X802_S113_PatrNettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S113_PatrNetto
            End Get
        End Property

        Public ReadOnly Property X802_S113_UtilePerdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S113_UtilePerd
            End Get
        End Property

        Public ReadOnly Property X802_S113_EccPreUnicoColumn() As Global.System.Data.DataColumn
            Get
                ' S113_EccPreUnico and S113_EccNoAttr both begin with Ecc after S113. They are
                ' still two separate cells.
                Return Me.dcX802_S113_EccPreUnico
            End Get
        End Property

        Public ReadOnly Property X802_S113_EccNoAttrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S113_EccNoAttr
            End Get
        End Property

        ''' <summary>
        ''' S115c1 to S115c6 are six independent columns. Adding a seventh means adding another
        ''' property like these, since nothing here enumerates them by number.
        ''' </summary>
        Public ReadOnly Property X802_S115c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S115c1
            End Get
        End Property

        Public ReadOnly Property X802_S115c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S115c2
            End Get
        End Property

        Public ReadOnly Property X802_S115c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S115c3
            End Get
        End Property

        Public ReadOnly Property X802_S115c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S115c4
            End Get
        End Property

        Public ReadOnly Property X802_S115c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_S115c5
            End Get
        End Property

        Public ReadOnly Property X802_S115c6Column() As Global.System.Data.DataColumn
            Get
                ' S115c6 is the last accessor in this table.
                Return Me.dcX802_S115c6
            End Get
        End Property
    End Class

End Class
