' Exposes typed Decimal and Boolean properties on a row of a strongly typed DataSet table, each
' reading and writing one column through the column objects reached via dtX802RFSoc. Every
' property follows one pattern: the getter casts the stored object and, when that cast throws
' InvalidCastException (as it does for a DBNull cell), returns zero or False instead of raising.
' The setter writes DBNull for zero or False and the value itself otherwise. To callers an empty
' cell and a zero value are therefore the same, and a cell written through these setters never
' holds an explicit 0 or False. Code that must tell "not entered" apart from "zero" has to read
' the column directly rather than use these properties.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization
Imports System.Text

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraSC
    Inherits DataSetBase

    Partial Public Class X802RFSocRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Reads and writes its column through the row's indexer, using the DataColumn object taken
        ''' from dtX802RFSoc; indexing with a column that belongs to another table raises an
        ''' exception that the getter does not catch.
        ''' </summary>
        Public Property X802_IntPassFinControl() As Decimal
            Get
                ' Only InvalidCastException is caught. Any other exception from the indexer or the
                ' conversion reaches the caller, such as the one raised when reading a deleted
                ' row.
                Try
                    ' CType converts from Object at run time. A Decimal cell passes through
                    ' unchanged, while a DBNull cell cannot be converted and throws, which routes
                    ' control to the Catch below.
                    Return CType(Me(Me.dtX802RFSoc.X802_IntPassFinControlColumn), Decimal)
                Catch e As InvalidCastException
                    ' Example: after the setter stored DBNull for a written 0, this branch returns
                    ' 0, so the caller reads back the same 0 it wrote.
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Decimal equality ignores scale, so 0 and 0.00 both count as zero here and become
                ' DBNull, while -3.5 or 0.01 are stored as given.
                If value = 0 Then
                    ' DBNull stands for zero in this column. A column configured to disallow nulls
                    ' would reject this write with an exception from the DataTable instead of
                    ' storing anything.
                    Me(Me.dtX802RFSoc.X802_IntPassFinControlColumn) = System.Convert.DBNull
                Else
                    ' Nonzero values are stored as passed, with no rounding, sign or range check
                    ' applied in this property.
                    Me(Me.dtX802RFSoc.X802_IntPassFinControlColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same contract as the property above: setting 150.25 and reading back gives 150.25, while
        ''' setting 0 stores DBNull and reading back gives 0 through the caught cast failure.
        ''' </summary>
        Public Property X802_IntPassFinSott() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_IntPassFinSottColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_IntPassFinSottColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_IntPassFinSottColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Follows the zero/DBNull rule. A negative amount such as -20 is not zero, so it is
        ''' written to the cell as -20.
        ''' </summary>
        Public Property X802_IntPassFinAltri() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_IntPassFinAltriColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_IntPassFinAltriColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_IntPassFinAltriColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same read and write rule. Reading a row whose cell was never assigned, and so holds
        ''' DBNull, yields 0 rather than an exception.
        ''' </summary>
        Public Property X802_IntPassCanLeasing() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_IntPassCanLeasingColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_IntPassCanLeasingColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_IntPassCanLeasingColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Uses the same zero/DBNull mapping as the named amounts, so clearing it is done by
        ''' assigning 0.
        ''' </summary>
        Public Property X802_Filler17() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler17Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_Filler17Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Filler17Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same mapping: assigning 0 clears the cell to DBNull, and reading an empty cell gives 0.
        ''' </summary>
        Public Property X802_Filler18() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler18Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_Filler18Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Filler18Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same contract. Because 0 and DBNull read alike, a total built by summing these getters
        ''' treats empty cells as zero without further checks.
        ''' </summary>
        Public Property X802_IntPassImm() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_IntPassImmColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_IntPassImmColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_IntPassImmColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same zero/DBNull rule. Example: the value 1000 is stored and read back as 1000, and 0 is
        ''' stored as DBNull and read back as 0.
        ''' </summary>
        Public Property X802_RisUti2017_c1() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_RisUti2017_c1Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_RisUti2017_c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisUti2017_c1Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as its sibling above, with its own column; the two cells are read and
        ''' written independently.
        ''' </summary>
        Public Property X802_RisUti2017_c3() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_RisUti2017_c3Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_RisUti2017_c3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisUti2017_c3Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same zero/DBNull contract. Writing 0.000 counts as zero and clears the cell.
        ''' </summary>
        Public Property X802_DiCuiLeasing() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_DiCuiLeasingColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_DiCuiLeasingColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_DiCuiLeasingColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same mapping. A caller cannot learn from this getter whether the cell is empty or was
        ''' never set, only that it reads 0.
        ''' </summary>
        Public Property X802_DiCuiAreaFinanz() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_DiCuiAreaFinanzColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_DiCuiAreaFinanzColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_DiCuiAreaFinanzColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same zero/DBNull rule applied to its own column.
        ''' </summary>
        Public Property X802_NoROLFiscAum() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_NoROLFiscAumColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_NoROLFiscAumColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_NoROLFiscAumColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same pattern. Like the property above, a value of 0 is not kept as a number in the row.
        ''' </summary>
        Public Property X802_NoROLFiscDim() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_NoROLFiscDimColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_NoROLFiscDimColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_NoROLFiscDimColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same contract: DBNull reads as 0, and 0 writes as DBNull.
        ''' </summary>
        Public Property X802_AV_ImpSostC1() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_AV_ImpSostC1Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_AV_ImpSostC1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AV_ImpSostC1Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same mapping. Example: setting 7.5 stores 7.5, and setting it again to 0 replaces 7.5
        ''' with DBNull.
        ''' </summary>
        Public Property X802_VarAumVal67() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal67Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal67Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal67Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same zero/DBNull rule. Values of either sign are stored as given, and only exact zero is
        ''' turned into DBNull.
        ''' </summary>
        Public Property X802_VarDimVal81() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal81Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal81Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal81Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same mapping as the other Decimal properties, so 0 and an empty cell are equivalent.
        ''' </summary>
        Public Property X802_Filler21() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler21Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_Filler21Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Filler21Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same zero/DBNull rule applied to its own column.
        ''' </summary>
        Public Property X802_Filler22() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler22Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_Filler22Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Filler22Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Boolean variant of the pattern. A DBNull cell reads as CType(0, Boolean), which is
        ''' False, and writing False stores DBNull, so a cell written here holds either True or
        ''' DBNull.
        ''' </summary>
        Public Property X802_FlagCassa() As Boolean
            Get
                Try
                    ' A DBNull cell makes this conversion throw, and the Catch turns it into
                    ' False.
                    Return CType(Me(Me.dtX802RFSoc.X802_FlagCassaColumn), Boolean)
                Catch e As InvalidCastException
                    Return CType(0, Boolean)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' The comparison with False is true only for a False argument, so a True argument
                ' takes the Else branch and is stored as True.
                If value = False Then
                    Me(Me.dtX802RFSoc.X802_FlagCassaColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_FlagCassaColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same zero/DBNull contract. Example: 42 is stored and read back as 42, and 0 is read back
        ''' as 0 from the DBNull cell.
        ''' </summary>
        Public Property X802_CompPosZ901() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_CompPosZ901Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_CompPosZ901Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CompPosZ901Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as the property above, on its own column.
        ''' </summary>
        Public Property X802_CompPosZ902() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_CompPosZ902Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_CompPosZ902Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CompPosZ902Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same zero/DBNull mapping. Writing a nonzero amount replaces any earlier value or DBNull
        ''' in the cell.
        ''' </summary>
        Public Property X802_CompPosZ903() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_CompPosZ903Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_CompPosZ903Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CompPosZ903Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same rule. Like its siblings, the getter never raises for an empty cell.
        ''' </summary>
        Public Property X802_CompPosZ904() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_CompPosZ904Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_CompPosZ904Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CompPosZ904Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same zero/DBNull mapping as the other Decimal properties.
        ''' </summary>
        Public Property X802_Filler24() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler24Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_Filler24Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Filler24Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same mapping: assigning 0 clears the cell to DBNull.
        ''' </summary>
        Public Property X802_Filler25() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler25Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_Filler25Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Filler25Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same rule; an empty cell reads as 0.
        ''' </summary>
        Public Property X802_Filler26() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler26Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_Filler26Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Filler26Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same zero/DBNull contract applied to its own column.
        ''' </summary>
        Public Property X802_Filler27() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler27Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_Filler27Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Filler27Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same contract. Example: setting 250 stores 250, and the getter returns 250 through the
        ''' successful cast.
        ''' </summary>
        Public Property X802_DedAceSpettante() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_DedAceSpettanteColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_DedAceSpettanteColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_DedAceSpettanteColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same zero/DBNull mapping, so 0 written here reads back as 0 but sits in the row as
        ''' DBNull.
        ''' </summary>
        Public Property X802_DedAceRicevuto() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_DedAceRicevutoColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_DedAceRicevutoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_DedAceRicevutoColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same rule. Any nonzero value, including fractions such as 0.5, is stored as passed.
        ''' </summary>
        Public Property X802_DedAceAttribuito() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_DedAceAttribuitoColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_DedAceAttribuitoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_DedAceAttribuitoColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same pattern: a cell holding DBNull makes the cast fail and the getter return 0.
        ''' </summary>
        Public Property X802_DedAceCeduto() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_DedAceCedutoColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_DedAceCedutoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_DedAceCedutoColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same zero/DBNull mapping applied to its own column.
        ''' </summary>
        Public Property X802_DedAceRimborso() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_DedAceRimborsoColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_DedAceRimborsoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_DedAceRimborsoColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same contract. Setting -10 stores -10, since only exact zero becomes DBNull.
        ''' </summary>
        Public Property X802_DedAceTraspCons() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_DedAceTraspConsColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_DedAceTraspConsColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_DedAceTraspConsColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same zero/DBNull rule as every Decimal property in this class: an empty cell reads as 0,
        ''' and writing 0 empties the cell.
        ''' </summary>
        Public Property X802_DedAceRiversato() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_DedAceRiversatoColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_DedAceRiversatoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_DedAceRiversatoColumn) = value
                End If
            End Set
        End Property

    End Class

End Class
