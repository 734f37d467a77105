' Extends the partial typed data set dsTmpTraSC with two nested classes: part of the strongly
' typed row for X807REEnti, and the start of the table class for X808IQEnti. The row properties
' read and write cells through column objects reached from dtX807REEnti. On read they turn a
' database null into 0, False or an empty string, and on write they turn those same values back
' into a null, so zero and null cannot be told apart once stored. The X808IQEnti table keeps one
' cached DataColumn field per column name. Its constructors set the table name and two base-class
' settings. InitVars fills the cached fields by name lookup, so it only finds columns that already
' exist in the Columns collection when it runs.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraSC
    Inherits DataSetBase
    Partial Public Class X807REEntiRow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' Decimal cell accessor: the getter casts the stored object to Decimal, and the setter
        ''' never writes a literal 0 into the cell. A value of 0 therefore reads back as 0 whether
        ''' it came from this setter or from a row that never had a value.
        ''' </summary>
        Public Property X807_S44 As Decimal
            Get
                Try
                    ' CType on System.DBNull raises InvalidCastException, which is how an empty
                    ' cell becomes 0 here. A cell holding text that cannot be converted also fails
                    ' with InvalidCastException, so it is reported as 0 rather than as an error.
                    Return CType(Me(Me.dtX807REEnti.X807_S44Column),Decimal)
                Catch e As InvalidCastException
                    ' Only InvalidCastException is caught here. Anything else the row indexer
                    ' raises, such as reading a row that has been deleted, propagates to the
                    ' caller.
                    Return 0
                End Try
            End Get
            Set
                ' Zero acts as the empty marker. For example, setting 12.50 stores 12.50, while
                ' setting 0 or 0.00 leaves the cell null; negative amounts are stored as given.
                If value = 0 Then
                    ' Writing DBNull through the indexer needs the column to allow nulls; if the
                    ' column disallows them, the DataRow rejects this assignment with an
                    ' exception.
                    Me(Me.dtX807REEnti.X807_S44Column) = System.Convert.DBNull
                Else
                    ' The Decimal is stored unchanged, so any limits on precision or range come
                    ' from the column definition and not from this setter.
                    Me(Me.dtX807REEnti.X807_S44Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same null-as-zero pattern as X807_S44, bound to its own column. Each setter carries its
        ''' own copy of the zero check, so changing the empty marker for one property leaves the
        ''' others as they are.
        ''' </summary>
        Public Property X807_S45 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_S45Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_S45Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_S45Column) = value
                End If
            End Set
        End Property
        Public Property X807_S46 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_S46Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_S46Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_S46Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Filler columns use the same read and write rules as the named amounts, so a filler set
        ''' to 0 is also stored as null.
        ''' </summary>
        Public Property X807_Filler10 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_Filler10Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_Filler10Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_Filler10Column) = value
                End If
            End Set
        End Property
        Public Property X807_Filler11 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_Filler11Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_Filler11Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_Filler11Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Boolean version of the same pattern: an empty cell reads as False and False is written
        ''' as DBNull, so this setter stores only True as a real value.
        ''' </summary>
        Public Property X807_EsenteIva As Boolean
            Get
                Try
                    ' Casting DBNull to Boolean raises InvalidCastException, which lands in the
                    ' catch below and yields False.
                    Return CType(Me(Me.dtX807REEnti.X807_EsenteIvaColumn),Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set
                ' Example: setting True stores True, while setting False clears the cell. A later
                ' read then returns False through the catch rather than from a stored value.
                If value = False Then
                    Me(Me.dtX807REEnti.X807_EsenteIvaColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_EsenteIvaColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Like every Decimal property here, a caller cannot distinguish an amount that was
        ''' explicitly zeroed from one never filled in. Code that needs that difference must test
        ''' the cell for DBNull directly.
        ''' </summary>
        Public Property X807_VolAff As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_VolAffColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_VolAffColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_VolAffColumn) = value
                End If
            End Set
        End Property
        Public Property X807_AltreOp As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_AltreOpColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_AltreOpColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_AltreOpColumn) = value
                End If
            End Set
        End Property
        Public Property X807_G17_StudiB As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_G17_StudiBColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_G17_StudiBColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_G17_StudiBColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The getter returns 0 both for a null cell and for one that fails conversion. Totals
        ''' built from these properties therefore count such cells as zero without raising an error.
        ''' </summary>
        Public Property X807_Iva As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_IvaColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_IvaColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_IvaColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same conversion and null rules as the other Decimal accessors, bound to the split
        ''' payment column of the X807 table.
        ''' </summary>
        Public Property X807_SplitPayment As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_SplitPaymentColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_SplitPaymentColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_SplitPaymentColumn) = value
                End If
            End Set
        End Property
        Public Property X807_IvaDiCuiAnniPrec As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_IvaDiCuiAnniPrecColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_IvaDiCuiAnniPrecColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_IvaDiCuiAnniPrecColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Each getter reads through the row's current indexer, so after an edit it returns the
        ''' edited value, not the original one.
        ''' </summary>
        Public Property X807_IvaDiCuiAnnoCorr As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_IvaDiCuiAnnoCorrColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_IvaDiCuiAnnoCorrColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_IvaDiCuiAnnoCorrColumn) = value
                End If
            End Set
        End Property
        Public Property X807_G19_StudiC As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_G19_StudiCColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_G19_StudiCColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_G19_StudiCColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' As with the other Decimal setters, assigning 0 to a cell that held an amount clears it
        ''' to DBNull rather than storing a zero value.
        ''' </summary>
        Public Property X807_AltraIva As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_AltraIvaColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_AltraIvaColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_AltraIvaColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Text accessor that stores at most seven characters. The setter trims longer input, and
        ''' it writes both the empty string and Nothing as DBNull.
        ''' </summary>
        Public Property X807_Filler03 As String
            Get
                Try
                    ' A null cell fails the String cast with InvalidCastException, so it reads
                    ' back as an empty string.
                    Return CType(Me(Me.dtX807REEnti.X807_Filler03Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' Visual Basic's = comparison treats Nothing as equal to an empty string, so
                ' passing Nothing also takes this branch and never reaches Left.
                If value = "" Then
                    Me(Me.dtX807REEnti.X807_Filler03Column) = System.Convert.DBNull
                Else
                    ' Left keeps the first seven characters: "ABCDEFGHIJ" is stored as "ABCDEFG",
                    ' while "ABC" is stored whole. A value read back can therefore be shorter than
                    ' the one assigned, and a string of spaces is stored as given because only ""
                    ' is treated as empty.
                    Me(Me.dtX807REEnti.X807_Filler03Column) = Left(value,7)
                End If
            End Set
        End Property
        Public Property X807_Filler06 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_Filler06Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_Filler06Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_Filler06Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same Decimal pattern as the properties above: zero in, null stored; null read, zero out.
        ''' </summary>
        Public Property X807_H_ValBeniStr As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_H_ValBeniStrColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_H_ValBeniStrColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_H_ValBeniStrColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Last Decimal accessor of this row class; 0 and null are folded together in the same way
        ''' as the others.
        ''' </summary>
        Public Property X807_Filler12 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_Filler12Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_Filler12Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_Filler12Column) = value
                End If
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class X808IQEntiDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' Cached column references, one per X808 column name looked up in InitVars. Each field
        ''' stays Nothing until InitVars runs and finds a column with that exact name.
        ''' </summary>
        Private dcX808_DB7602023TCO As DataColumn
        Private dcX808_FLAG As DataColumn
        Private dcX808_Chiave As DataColumn
        Private dcX808_CodFis As DataColumn
        Private dcX808_SubIns As DataColumn
        Private dcX808_IniPer As DataColumn
        Private dcX808_FinPer As DataColumn
        Private dcX808_Simulazione As DataColumn
        Private dcX808_TipoDich As DataColumn
        Private dcX808_Retrperdip As DataColumn
        Private dcX808_ReddAssLavDip As DataColumn
        Private dcX808_ReddLavAutExArt67 As DataColumn
        Private dcX808_BarrSempl As DataColumn
        Private dcX808_RicvprestIRAP As DataColumn
        Private dcX808_VarRimLavIRAP As DataColumn
        Private dcX808_VarCorsoLavIRAP As DataColumn
        Private dcX808_IncrImmLavintIRAP As DataColumn
        Private dcX808_CostMatPrimeIndIRAP As DataColumn
        Private dcX808_CosBeniTerziIndIRAP As DataColumn
        Private dcX808_AmmImmImmIndIRAP As DataColumn
        Private dcX808_AmmImmMatIndIRAP As DataColumn
        Private dcX808_VarMatPriIndIRAP As DataColumn
        Private dcX808_OneriDivGestIRAP As DataColumn
        Private dcX808_AltriceProvCont As DataColumn
        Private dcX808_AlRicContAum As DataColumn
        Private dcX808_AlRicContDim As DataColumn
        Private dcX808_CosServCont As DataColumn
        Private dcX808_CosServAum As DataColumn
        Private dcX808_CosServDim As DataColumn
        Private dcX808_Costiart11c1lB As DataColumn
        Private dcX808_QuotaIntLeas As DataColumn
        Private dcX808_SvalPerdCrediti As DataColumn
        Private dcX808_ICI As DataColumn
        Private dcX808_AmmIndMarAvv As DataColumn
        Private dcX808_Imp1AltVarAum As DataColumn
        Private dcX808_Imp4AltVarAum As DataColumn
        Private dcX808_Imp5AltVarAum As DataColumn
        Private dcX808_Imp6AltVarAum As DataColumn
        Private dcX808_Imp11AltVarAum As DataColumn
        Private dcX808_AltVarAumDivSucc As DataColumn
        Private dcX808_UtilFndRiscOnDed As DataColumn
        ''' <summary>
        ''' Filler columns are cached in the same way as every other column, so the field list
        ''' follows the table's full column layout.
        ''' </summary>
        Private dcX808_Filler01 As DataColumn
        Private dcX808_Imp2AltVarDim As DataColumn
        Private dcX808_Imp3AltVarDim As DataColumn
        Private dcX808_Imp4AltVarDim As DataColumn
        Private dcX808_Imp5AltVarDim As DataColumn
        Private dcX808_Imp6AltVarDim As DataColumn
        Private dcX808_Imp7AltVarDim As DataColumn
        Private dcX808_Imp8AltVarDim As DataColumn
        Private dcX808_Imp9AltVarDim As DataColumn
        Private dcX808_Imp10AltVarDim As DataColumn
        Private dcX808_Imp11AltVarDim As DataColumn
        Private dcX808_VarDivSucc As DataColumn
        Private dcX808_IE34DaCont As DataColumn
        Private dcX808_RetCompAltSomme As DataColumn
        Private dcX808_IntPassivi As DataColumn
        Private dcX808_CorrAgrM1 As DataColumn
        Private dcX808_AcqxProdM1 As DataColumn
        Private dcX808_RettCompensi As DataColumn
        Private dcX808_CostiAttEsRettc1 As DataColumn
        Private dcX808_DeduzRicercatori As DataColumn
        Private dcX808_RipAnnoPrec1 As DataColumn
        Private dcX808_CostiPrecBis As DataColumn
        Private dcX808_CostiLavAssPrec As DataColumn
        Private dcX808_RipAnnoPrec2 As DataColumn
        Private dcX808_OneriFinPrecBis As DataColumn
        Private dcX808_OneriFinPrec As DataColumn
        Private dcX808_IS1c2 As DataColumn
        Private dcX808_IS11c1 As DataColumn
        Private dcX808_RipIS11c2 As DataColumn
        Private dcX808_IS11c2 As DataColumn
        Private dcX808_IS17DaContab As DataColumn
        Private dcX808_IS18DaContab As DataColumn
        Private dcX808_ValProdEsclPat As DataColumn
        Private dcX808_PlusvEsclPat As DataColumn
        Private dcX808_PatentAgevPrec As DataColumn
        Private dcX808_AltVarAumAdStudi As DataColumn
        Private dcX808_Imp12AltVarAum As DataColumn
        Private dcX808_Imp13AltVarAum As DataColumn
        Private dcX808_Imp14AltVarDim As DataColumn
        Private dcX808_ValProdEsclDoc As DataColumn
        Private dcX808_PlusvEsclDoc As DataColumn
        Private dcX808_Imp15AltVarDim As DataColumn
        Private dcX808_Imp16AltVarDim As DataColumn
        Private dcX808_Filler02 As DataColumn
        Private dcX808_Imp17AltVarDim As DataColumn
        Private dcX808_Imp14AltVarAum As DataColumn
        Private dcX808_Imp18AltVarDim As DataColumn
        Private dcX808_Imp19AltVarDim As DataColumn
        ''' <summary>
        ''' This builds a new, empty table named "X808IQEnti" and defines bridator columns through
        ''' InitClass.
        ''' </summary>
        Friend Sub New()
            ' The table name is passed to DataTableBase before InitClass runs, so the name is
            ' already set when the columns are defined.
            MyBase.New("X808IQEnti")
            Me.InitClass
            ' NomeDatabase and OrdineAggiornamento are DataTableBase settings: the table starts
            ' with an empty database name and update order 0. Both are assigned after InitClass,
            ' so they would overwrite any value InitClass gave them.
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Builds a table that takes only the name of the given DataTable. Neither InitClass nor
        ''' InitVars is called here, and the passed table's columns and rows are not read, so every
        ''' cached column field starts as Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' table must not be Nothing, since its TableName is read before anything else happens.
            MyBase.New(table.TableName)
            ' Same base-class defaults as the parameterless constructor, so both ways of building
            ' the table start with identical settings.
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' This refreshes the cached column fields from the current Columns collection. Looking
        ''' up a column by a name the collection does not contain gives Nothing rather than an
        ''' error, so a missing column leaves bridator field Nothing. The failure then shows up
        ''' later, when that field is used.
        ''' </summary>
        Friend Sub InitVars()
            ' Each lookup uses the field's name without the dc prefix. DataColumnCollection name
            ' lookups ignore case unless two columns differ only by case.
            Me.dcX808_DB7602023TCO = MyBase.Columns("X808_DB7602023TCO")
            Me.dcX808_FLAG = MyBase.Columns("X808_FLAG")
            Me.dcX808_Chiave = MyBase.Columns("X808_Chiave")
            Me.dcX808_CodFis = MyBase.Columns("X808_CodFis")
            Me.dcX808_SubIns = MyBase.Columns("X808_SubIns")
            Me.dcX808_IniPer = MyBase.Columns("X808_IniPer")
            Me.dcX808_FinPer = MyBase.Columns("X808_FinPer")
            Me.dcX808_Simulazione = MyBase.Columns("X808_Simulazione")
            Me.dcX808_TipoDich = MyBase.Columns("X808_TipoDich")
            Me.dcX808_Retrperdip = MyBase.Columns("X808_Retrperdip")
            Me.dcX808_ReddAssLavDip = MyBase.Columns("X808_ReddAssLavDip")
            Me.dcX808_ReddLavAutExArt67 = MyBase.Columns("X808_ReddLavAutExArt67")
            Me.dcX808_BarrSempl = MyBase.Columns("X808_BarrSempl")
            Me.dcX808_RicvprestIRAP = MyBase.Columns("X808_RicvprestIRAP")
            Me.dcX808_VarRimLavIRAP = MyBase.Columns("X808_VarRimLavIRAP")
            Me.dcX808_VarCorsoLavIRAP = MyBase.Columns("X808_VarCorsoLavIRAP")
            Me.dcX808_IncrImmLavintIRAP = MyBase.Columns("X808_IncrImmLavintIRAP")
            Me.dcX808_CostMatPrimeIndIRAP = MyBase.Columns("X808_CostMatPrimeIndIRAP")
            Me.dcX808_CosBeniTerziIndIRAP = MyBase.Columns("X808_CosBeniTerziIndIRAP")
            Me.dcX808_AmmImmImmIndIRAP = MyBase.Columns("X808_AmmImmImmIndIRAP")
            Me.dcX808_AmmImmMatIndIRAP = MyBase.Columns("X808_AmmImmMatIndIRAP")
            Me.dcX808_VarMatPriIndIRAP = MyBase.Columns("X808_VarMatPriIndIRAP")
            Me.dcX808_OneriDivGestIRAP = MyBase.Columns("X808_OneriDivGestIRAP")
            Me.dcX808_AltriceProvCont = MyBase.Columns("X808_AltriceProvCont")
            Me.dcX808_AlRicContAum = MyBase.Columns("X808_AlRicContAum")
            Me.dcX808_AlRicContDim = MyBase.Columns("X808_AlRicContDim")
            Me.dcX808_CosServCont = MyBase.Columns("X808_CosServCont")
            Me.dcX808_CosServAum = MyBase.Columns("X808_CosServAum")
            Me.dcX808_CosServDim = MyBase.Columns("X808_CosServDim")
            Me.dcX808_Costiart11c1lB = MyBase.Columns("X808_Costiart11c1lB")
            Me.dcX808_QuotaIntLeas = MyBase.Columns("X808_QuotaIntLeas")
            Me.dcX808_SvalPerdCrediti = MyBase.Columns("X808_SvalPerdCrediti")
            Me.dcX808_ICI = MyBase.Columns("X808_ICI")
            Me.dcX808_AmmIndMarAvv = MyBase.Columns("X808_AmmIndMarAvv")
            ' The numbered Imp fields are looked up one by one by name, so a gap in the numbering
            ' does not matter. A name that matches no column simply leaves that field Nothing.
            Me.dcX808_Imp1AltVarAum = MyBase.Columns("X808_Imp1AltVarAum")
            Me.dcX808_Imp4AltVarAum = MyBase.Columns("X808_Imp4AltVarAum")
            Me.dcX808_Imp5AltVarAum = MyBase.Columns("X808_Imp5AltVarAum")
            Me.dcX808_Imp6AltVarAum = MyBase.Columns("X808_Imp6AltVarAum")
            Me.dcX808_Imp11AltVarAum = MyBase.Columns("X808_Imp11AltVarAum")
            Me.dcX808_AltVarAumDivSucc = MyBase.Columns("X808_AltVarAumDivSucc")
            Me.dcX808_UtilFndRiscOnDed = MyBase.Columns("X808_UtilFndRiscOnDed")
            Me.dcX808_Filler01 = MyBase.Columns("X808_Filler01")
            Me.dcX808_Imp2AltVarDim = MyBase.Columns("X808_Imp2AltVarDim")
            Me.dcX808_Imp3AltVarDim = MyBase.Columns("X808_Imp3AltVarDim")
            Me.dcX808_Imp4AltVarDim = MyBase.Columns("X808_Imp4AltVarDim")
            Me.dcX808_Imp5AltVarDim = MyBase.Columns("X808_Imp5AltVarDim")
            Me.dcX808_Imp6AltVarDim = MyBase.Columns("X808_Imp6AltVarDim")
            Me.dcX808_Imp7AltVarDim = MyBase.Columns("X808_Imp7AltVarDim")
            Me.dcX808_Imp8AltVarDim = MyBase.Columns("X808_Imp8AltVarDim")
            Me.dcX808_Imp9AltVarDim = MyBase.Columns("X808_Imp9AltVarDim")
            Me.dcX808_Imp10AltVarDim = MyBase.Columns("X808_Imp10AltVarDim")
            Me.dcX808_Imp11AltVarDim = MyBase.Columns("X808_Imp11AltVarDim")
            Me.dcX808_VarDivSucc = MyBase.Columns("X808_VarDivSucc")
            Me.dcX808_IE34DaCont = MyBase.Columns("X808_IE34DaCont")
            Me.dcX808_RetCompAltSomme = MyBase.Columns("X808_RetCompAltSomme")
            Me.dcX808_IntPassivi = MyBase.Columns("X808_IntPassivi")
            Me.dcX808_CorrAgrM1 = MyBase.Columns("X808_CorrAgrM1")
            Me.dcX808_AcqxProdM1 = MyBase.Columns("X808_AcqxProdM1")
            Me.dcX808_RettCompensi = MyBase.Columns("X808_RettCompensi")
            Me.dcX808_CostiAttEsRettc1 = MyBase.Columns("X808_CostiAttEsRettc1")
            Me.dcX808_DeduzRicercatori = MyBase.Columns("X808_DeduzRicercatori")
            Me.dcX808_RipAnnoPrec1 = MyBase.Columns("X808_RipAnnoPrec1")
            Me.dcX808_CostiPrecBis = MyBase.Columns("X808_CostiPrecBis")
            Me.dcX808_CostiLavAssPrec = MyBase.Columns("X808_CostiLavAssPrec")
            Me.dcX808_RipAnnoPrec2 = MyBase.Columns("X808_RipAnnoPrec2")
            Me.dcX808_OneriFinPrecBis = MyBase.Columns("X808_OneriFinPrecBis")
            Me.dcX808_OneriFinPrec = MyBase.Columns("X808_OneriFinPrec")
            ' InitVars can be run again. Each run overwrites every field with the current lookup
            ' result, so a column removed from the collection turns its field back into Nothing.
            Me.dcX808_IS1c2 = MyBase.Columns("X808_IS1c2")
            Me.dcX808_IS11c1 = MyBase.Columns("X808_IS11c1")
            Me.dcX808_RipIS11c2 = MyBase.Columns("X808_RipIS11c2")
            Me.dcX808_IS11c2 = MyBase.Columns("X808_IS11c2")
            Me.dcX808_IS17DaContab = MyBase.Columns("X808_IS17DaContab")
            Me.dcX808_IS18DaContab = MyBase.Columns("X808_IS18DaContab")
            Me.dcX808_ValProdEsclPat = MyBase.Columns("X808_ValProdEsclPat")
            Me.dcX808_PlusvEsclPat = MyBase.Columns("X808_PlusvEsclPat")
            Me.dcX808_PatentAgevPrec = MyBase.Columns("X808_PatentAgevPrec")
            Me.dcX808_AltVarAumAdStudi = MyBase.Columns("X808_AltVarAumAdStudi")
            Me.dcX808_Imp12AltVarAum = MyBase.Columns("X808_Imp12AltVarAum")
            Me.dcX808_Imp13AltVarAum = MyBase.Columns("X808_Imp13AltVarAum")
            Me.dcX808_Imp14AltVarDim = MyBase.Columns("X808_Imp14AltVarDim")
            Me.dcX808_ValProdEsclDoc = MyBase.Columns("X808_ValProdEsclDoc")
            Me.dcX808_PlusvEsclDoc = MyBase.Columns("X808_PlusvEsclDoc")
            Me.dcX808_Imp15AltVarDim = MyBase.Columns("X808_Imp15AltVarDim")
            Me.dcX808_Imp16AltVarDim = MyBase.Columns("X808_Imp16AltVarDim")
            ' Assignment order has no effect, because each field is set independently from bridator
            ' own name. The order here follows the field declarations.
            Me.dcX808_Filler02 = MyBase.Columns("X808_Filler02")
            ' These lookups follow the declaration order of the fields near the end of the list.
            ' Keeping the two lists aligned makes it easy to see that every field has its
            ' assignment.
            Me.dcX808_Imp17AltVarDim = MyBase.Columns("X808_Imp17AltVarDim")
            Me.dcX808_Imp14AltVarAum = MyBase.Columns("X808_Imp14AltVarAum")
            Me.dcX808_Imp18AltVarDim = MyBase.Columns("X808_Imp18AltVarDim")
            ' This is the last column cached. A column added to the table also needs a field
            ' above and an assignment here, or bridator accessor will use Nothing.
            Me.dcX808_Imp19AltVarDim = MyBase.Columns("X808_Imp19AltVarDim")
        End Sub

    End Class

End Class
