' Gives typed access to one table of the dsTraBIL_Dichiarazione data set and to its rows. The
' table class hands out its DataColumn objects through read-only properties and creates, adds,
' removes, enumerates and finds rows. Through NewRowFromBuilder, every row it builds is a
' _BIL_008Row. Each row caches its typed table when it is built, then sends every property read
' and write through that table's column objects and the base helpers GetFieldString, GetFieldlong
' and SetField, passing the column's name with each call. Rows must come from the table's own
' NewRow path, so that the table's column properties and the row accessors point at the same
' columns.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase 'System.Data.DataSet

    Partial Public Class _BIL_008DataTable
        Inherits DataTableBase 'System.Data.DataTable
        Implements IEnumerable

        ''' <summary>
        ''' Each column property below returns the DataColumn held in its dc field, with no
        ''' conversion. Rows use these objects as keys for the DataRow indexer, so a lookup goes by
        ''' column object rather than by a name string.
        ''' </summary>
        Public ReadOnly Property DiffAntIRES_CColumn() As DataColumn
            Get
                ' The field is returned as it stands, with no null check, so the property is only
                ' meaningful once the fields have been assigned, as Clone ensures for a copy by
                ' calling InitVars.
                Return dcDiffAntIRES_C
            End Get
        End Property

        ''' <summary>
        ''' The object returned is the live column of this table, not a copy. Changing its
        ''' Expression, DefaultValue or ReadOnly changes the schema for every row at once.
        ''' </summary>
        Public ReadOnly Property AccDiffIRES_PColumn() As DataColumn
            Get
                Return dcAccDiffIRES_P
            End Get
        End Property

        ''' <summary>
        ''' Setting ColumnName on the returned column renames it for the whole table. The row
        ''' accessors keep working because they index by the column object and read its current
        ''' ColumnName on each call.
        ''' </summary>
        Public ReadOnly Property AccDiffIRES_CColumn() As DataColumn
            Get
                Return dcAccDiffIRES_C
            End Get
        End Property

        Public ReadOnly Property RivDiffIRES_PColumn() As DataColumn
            Get
                Return dcRivDiffIRES_P
            End Get
        End Property

        Public ReadOnly Property RivDiffIRES_CColumn() As DataColumn
            Get
                Return dcRivDiffIRES_C
            End Get
        End Property

        Public ReadOnly Property EccDiffIRES_PColumn() As DataColumn
            Get
                Return dcEccDiffIRES_P
            End Get
        End Property

        Public ReadOnly Property EccDiffIRES_CColumn() As DataColumn
            Get
                Return dcEccDiffIRES_C
            End Get
        End Property

        Public ReadOnly Property EccRivDiffIRES_PColumn() As DataColumn
            Get
                Return dcEccRivDiffIRES_P
            End Get
        End Property

        Public ReadOnly Property EccRivDiffIRES_CColumn() As DataColumn
            Get
                Return dcEccRivDiffIRES_C
            End Get
        End Property

        ''' <summary>
        ''' DiffIRESPrec closes the run of Diff stems. Like each stem in this group, it has a _P
        ''' accessor and a _C accessor, and each returns its own distinct field.
        ''' </summary>
        Public ReadOnly Property DiffIRESPrec_PColumn() As DataColumn
            Get
                Return dcDiffIRESPrec_P
            End Get
        End Property

        Public ReadOnly Property DiffIRESPrec_CColumn() As DataColumn
            Get
                Return dcDiffIRESPrec_C
            End Get
        End Property

        Public ReadOnly Property AccAntIRES_PColumn() As DataColumn
            Get
                Return dcAccAntIRES_P
            End Get
        End Property

        Public ReadOnly Property AccAntIRES_CColumn() As DataColumn
            Get
                Return dcAccAntIRES_C
            End Get
        End Property

        Public ReadOnly Property RivAntIRES_PColumn() As DataColumn
            Get
                Return dcRivAntIRES_P
            End Get
        End Property

        Public ReadOnly Property RivAntIRES_CColumn() As DataColumn
            Get
                Return dcRivAntIRES_C
            End Get
        End Property

        Public ReadOnly Property EccAntIRES_PColumn() As DataColumn
            Get
                Return dcEccAntIRES_P
            End Get
        End Property

        Public ReadOnly Property EccAntIRES_CColumn() As DataColumn
            Get
                Return dcEccAntIRES_C
            End Get
        End Property

        Public ReadOnly Property EccRivAntIRES_PColumn() As DataColumn
            Get
                Return dcEccRivAntIRES_P
            End Get
        End Property

        Public ReadOnly Property EccRivAntIRES_CColumn() As DataColumn
            Get
                Return dcEccRivAntIRES_C
            End Get
        End Property

        ''' <summary>
        ''' AntIRESPrec is the last IRES stem. The IRAP accessors that follow repeat the same stems
        ''' in the same order, each again split into _P and _C.
        ''' </summary>
        Public ReadOnly Property AntIRESPrec_PColumn() As DataColumn
            Get
                Return dcAntIRESPrec_P
            End Get
        End Property

        Public ReadOnly Property AntIRESPrec_CColumn() As DataColumn
            Get
                Return dcAntIRESPrec_C
            End Get
        End Property

        ''' <summary>
        ''' The IRAP group mirrors the IRES group stem for stem, from DiffAnt through AntPrec, so
        ''' code that walks one group by name can walk the other by swapping the tax part of the
        ''' name.
        ''' </summary>
        Public ReadOnly Property DiffAntIRAP_PColumn() As DataColumn
            Get
                Return dcDiffAntIRAP_P
            End Get
        End Property

        Public ReadOnly Property DiffAntIRAP_CColumn() As DataColumn
            Get
                Return dcDiffAntIRAP_C
            End Get
        End Property

        Public ReadOnly Property AccDiffIRAP_PColumn() As DataColumn
            Get
                Return dcAccDiffIRAP_P
            End Get
        End Property

        Public ReadOnly Property AccDiffIRAP_CColumn() As DataColumn
            Get
                Return dcAccDiffIRAP_C
            End Get
        End Property

        Public ReadOnly Property RivDiffIRAP_PColumn() As DataColumn
            Get
                Return dcRivDiffIRAP_P
            End Get
        End Property

        Public ReadOnly Property RivDiffIRAP_CColumn() As DataColumn
            Get
                Return dcRivDiffIRAP_C
            End Get
        End Property

        Public ReadOnly Property EccDiffIRAP_PColumn() As DataColumn
            Get
                Return dcEccDiffIRAP_P
            End Get
        End Property

        Public ReadOnly Property EccDiffIRAP_CColumn() As DataColumn
            Get
                Return dcEccDiffIRAP_C
            End Get
        End Property

        Public ReadOnly Property EccRivDiffIRAP_PColumn() As DataColumn
            Get
                Return dcEccRivDiffIRAP_P
            End Get
        End Property

        Public ReadOnly Property EccRivDiffIRAP_CColumn() As DataColumn
            Get
                Return dcEccRivDiffIRAP_C
            End Get
        End Property

        ''' <summary>
        ''' DiffIRAPPrec is the IRAP counterpart of DiffIRESPrec above, with the same _P and _C
        ''' split.
        ''' </summary>
        Public ReadOnly Property DiffIRAPPrec_PColumn() As DataColumn
            Get
                Return dcDiffIRAPPrec_P
            End Get
        End Property

        Public ReadOnly Property DiffIRAPPrec_CColumn() As DataColumn
            Get
                Return dcDiffIRAPPrec_C
            End Get
        End Property

        Public ReadOnly Property AccAntIRAP_PColumn() As DataColumn
            Get
                Return dcAccAntIRAP_P
            End Get
        End Property

        Public ReadOnly Property AccAntIRAP_CColumn() As DataColumn
            Get
                Return dcAccAntIRAP_C
            End Get
        End Property

        Public ReadOnly Property RivAntIRAP_PColumn() As DataColumn
            Get
                Return dcRivAntIRAP_P
            End Get
        End Property

        Public ReadOnly Property RivAntIRAP_CColumn() As DataColumn
            Get
                Return dcRivAntIRAP_C
            End Get
        End Property

        Public ReadOnly Property EccAntIRAP_PColumn() As DataColumn
            Get
                Return dcEccAntIRAP_P
            End Get
        End Property

        Public ReadOnly Property EccAntIRAP_CColumn() As DataColumn
            Get
                Return dcEccAntIRAP_C
            End Get
        End Property

        Public ReadOnly Property EccRivAntIRAP_PColumn() As DataColumn
            Get
                Return dcEccRivAntIRAP_P
            End Get
        End Property

        Public ReadOnly Property EccRivAntIRAP_CColumn() As DataColumn
            Get
                Return dcEccRivAntIRAP_C
            End Get
        End Property

        ''' <summary>
        ''' AntIRAPPrec ends the IRAP group, just as AntIRESPrec ends the IRES group.
        ''' </summary>
        Public ReadOnly Property AntIRAPPrec_PColumn() As DataColumn
            Get
                Return dcAntIRAPPrec_P
            End Get
        End Property

        Public ReadOnly Property AntIRAPPrec_CColumn() As DataColumn
            Get
                Return dcAntIRAPPrec_C
            End Get
        End Property

        ''' <summary>
        ''' E203Diff and E203Ant stand alone. They have no _P and _C split like the two groups
        ''' above.
        ''' </summary>
        Public ReadOnly Property E203DiffColumn() As DataColumn
            Get
                Return dcE203Diff
            End Get
        End Property

        Public ReadOnly Property E203AntColumn() As DataColumn
            Get
                Return dcE203Ant
            End Get
        End Property

        Public ReadOnly Property IncTabCommValoreColumn() As DataColumn
            Get
                Return dcIncTabCommValore
            End Get
        End Property

        ''' <summary>
        ''' A1Var to A5Var and AVar are column accessors only. The row class in this file reads A2
        ''' to A5, A51 and A52 through other columns, not through these Var columns.
        ''' </summary>
        Public ReadOnly Property A1VarColumn() As DataColumn
            Get
                Return dcA1Var
            End Get
        End Property

        Public ReadOnly Property A2VarColumn() As DataColumn
            Get
                Return dcA2Var
            End Get
        End Property

        Public ReadOnly Property A3VarColumn() As DataColumn
            Get
                Return dcA3Var
            End Get
        End Property

        Public ReadOnly Property A4VarColumn() As DataColumn
            Get
                Return dcA4Var
            End Get
        End Property

        Public ReadOnly Property A5VarColumn() As DataColumn
            Get
                Return dcA5Var
            End Get
        End Property

        Public ReadOnly Property AVarColumn() As DataColumn
            Get
                Return dcAVar
            End Get
        End Property

        ''' <summary>
        ''' Each detail group from A1 to B14 has an IncludiDett, a TotDett and a Q_TotDett column.
        ''' For A1 and A5 the two IncludiDett accessors come first and their Tot pairs after; from
        ''' B6 on, each group's three accessors sit together.
        ''' </summary>
        Public ReadOnly Property IncludiDettA1Column() As DataColumn
            Get
                Return dcIncludiDettA1
            End Get
        End Property

        Public ReadOnly Property IncludiDettA5Column() As DataColumn
            Get
                Return dcIncludiDettA5
            End Get
        End Property

        ''' <summary>
        ''' TotDettA1 and Q_TotDettA1 are separate columns. Reading one never yields the other, so
        ''' code that needs both must fetch both columns.
        ''' </summary>
        Public ReadOnly Property TotDettA1Column() As DataColumn
            Get
                Return dcTotDettA1
            End Get
        End Property

        Public ReadOnly Property Q_TotDettA1Column() As DataColumn
            Get
                Return dcQ_TotDettA1
            End Get
        End Property

        Public ReadOnly Property TotDettA5Column() As DataColumn
            Get
                Return dcTotDettA5
            End Get
        End Property

        Public ReadOnly Property Q_TotDettA5Column() As DataColumn
            Get
                Return dcQ_TotDettA5
            End Get
        End Property

        ''' <summary>
        ''' B6 starts the run of groups whose IncludiDett, TotDett and Q_TotDett accessors sit side
        ''' by side. B7, B8, B9, B10 and B14 follow the same layout.
        ''' </summary>
        Public ReadOnly Property IncludiDettB6Column() As DataColumn
            Get
                Return dcIncludiDettB6
            End Get
        End Property

        Public ReadOnly Property TotDettB6Column() As DataColumn
            Get
                Return dcTotDettB6
            End Get
        End Property

        Public ReadOnly Property Q_TotDettB6Column() As DataColumn
            Get
                Return dcQ_TotDettB6
            End Get
        End Property

        Public ReadOnly Property IncludiDettB7Column() As DataColumn
            Get
                Return dcIncludiDettB7
            End Get
        End Property

        Public ReadOnly Property TotDettB7Column() As DataColumn
            Get
                Return dcTotDettB7
            End Get
        End Property

        Public ReadOnly Property Q_TotDettB7Column() As DataColumn
            Get
                Return dcQ_TotDettB7
            End Get
        End Property

        Public ReadOnly Property IncludiDettB8Column() As DataColumn
            Get
                Return dcIncludiDettB8
            End Get
        End Property

        Public ReadOnly Property TotDettB8Column() As DataColumn
            Get
                Return dcTotDettB8
            End Get
        End Property

        Public ReadOnly Property Q_TotDettB8Column() As DataColumn
            Get
                Return dcQ_TotDettB8
            End Get
        End Property

        Public ReadOnly Property IncludiDettB9Column() As DataColumn
            Get
                Return dcIncludiDettB9
            End Get
        End Property

        Public ReadOnly Property TotDettB9Column() As DataColumn
            Get
                Return dcTotDettB9
            End Get
        End Property

        Public ReadOnly Property Q_TotDettB9Column() As DataColumn
            Get
                Return dcQ_TotDettB9
            End Get
        End Property

        Public ReadOnly Property IncludiDettB10Column() As DataColumn
            Get
                Return dcIncludiDettB10
            End Get
        End Property

        Public ReadOnly Property TotDettB10Column() As DataColumn
            Get
                Return dcTotDettB10
            End Get
        End Property

        Public ReadOnly Property Q_TotDettB10Column() As DataColumn
            Get
                Return dcQ_TotDettB10
            End Get
        End Property

        ''' <summary>
        ''' B14 is the last detail group here. There are no accessors for B11 to B13.
        ''' </summary>
        Public ReadOnly Property IncludiDettB14Column() As DataColumn
            Get
                Return dcIncludiDettB14
            End Get
        End Property

        Public ReadOnly Property TotDettB14Column() As DataColumn
            Get
                Return dcTotDettB14
            End Get
        End Property

        Public ReadOnly Property Q_TotDettB14Column() As DataColumn
            Get
                Return dcQ_TotDettB14
            End Get
        End Property

        Public ReadOnly Property BloccaN54Column() As DataColumn
            Get
                Return dcBloccaN54
            End Get
        End Property

        Public ReadOnly Property BloccaN55Column() As DataColumn
            Get
                Return dcBloccaN55
            End Get
        End Property

        ''' <summary>
        ''' FindByKey takes a parameter named Sys_NumArc as its third key value. Rows.Find matches
        ''' that value against whichever column is third in the primary key, not against this column
        ''' by name.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' Sys_Identity, Sys_NumArc and Sys_NumDic share the Sys_ prefix, but only the name
        ''' Sys_NumArc appears in FindByKey's parameters.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property IncDebCredTribColumn() As DataColumn
            Get
                Return dcIncDebCredTrib
            End Get
        End Property

        ''' <summary>
        ''' AccIres through AltriCredImpIres and AccIrap through AltriCredImpIrap form parallel
        ''' sets, except that the IRAP side has no counterpart to RitenuteIresColumn.
        ''' </summary>
        Public ReadOnly Property AccIresColumn() As DataColumn
            Get
                Return dcAccIres
            End Get
        End Property

        Public ReadOnly Property EccPregIresColumn() As DataColumn
            Get
                Return dcEccPregIres
            End Get
        End Property

        Public ReadOnly Property RitenuteIresColumn() As DataColumn
            Get
                Return dcRitenuteIres
            End Get
        End Property

        Public ReadOnly Property AltriCredImpIresColumn() As DataColumn
            Get
                Return dcAltriCredImpIres
            End Get
        End Property

        Public ReadOnly Property AccIrapColumn() As DataColumn
            Get
                Return dcAccIrap
            End Get
        End Property

        Public ReadOnly Property EccPregIrapColumn() As DataColumn
            Get
                Return dcEccPregIrap
            End Get
        End Property

        Public ReadOnly Property AltriCredImpIrapColumn() As DataColumn
            Get
                Return dcAltriCredImpIrap
            End Get
        End Property

        ''' <summary>
        ''' IresCorrente and IrapCorrente pair the two taxes again as single columns, with no _P and
        ''' _C split.
        ''' </summary>
        Public ReadOnly Property IresCorrenteColumn() As DataColumn
            Get
                Return dcIresCorrente
            End Get
        End Property

        Public ReadOnly Property IrapCorrenteColumn() As DataColumn
            Get
                Return dcIrapCorrente
            End Get
        End Property

        Public ReadOnly Property ImpSostColumn() As DataColumn
            Get
                Return dcImpSost
            End Get
        End Property

        Public ReadOnly Property TotCanoniLeasingColumn() As DataColumn
            Get
                Return dcTotCanoniLeasing
            End Get
        End Property

        ''' <summary>
        ''' EditCampiTribComp, EditCampiImpDiff and EditCampiPerdFisc share a prefix. Like every
        ''' accessor here, they return the column rather than any row's value in it.
        ''' </summary>
        Public ReadOnly Property EditCampiTribCompColumn() As DataColumn
            Get
                Return dcEditCampiTribComp
            End Get
        End Property

        Public ReadOnly Property EditCampiImpDiffColumn() As DataColumn
            Get
                Return dcEditCampiImpDiff
            End Get
        End Property

        Public ReadOnly Property EditCampiPerdFiscColumn() As DataColumn
            Get
                Return dcEditCampiPerdFisc
            End Get
        End Property

        ''' <summary>
        ''' ProvenienzaTribComp is the last column accessor. The members after it work on rows
        ''' rather than on single columns.
        ''' </summary>
        Public ReadOnly Property ProvenienzaTribCompColumn() As DataColumn
            Get
                Return dcProvenienzaTribComp
            End Get
        End Property


        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted but not yet accepted.
        ''' Reading a current value from such a row throws DeletedRowInaccessibleException, so Count
        ''' can exceed the number of readable rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is zero-based over Rows. With Count equal to 3, Item(2) is the last row and
        ''' Item(3) throws from the row collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _BIL_008Row
            Get
                Return CType(Me.Rows(index), _BIL_008Row)
            End Get
        End Property

        ''' <summary>
        ''' The copy gets bridator own DataColumn objects. InitVars is called on the copy so that bridator
        ''' column fields and the column properties above refer to those columns. Without it,
        ''' the copy's column properties could be unset or could return the source table's
        ''' columns, and every row accessor would read or write through the wrong column.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone copies the schema and constraints but no rows, and creates an instance
            ' of this table's runtime type, which is why the cast to _BIL_008DataTable holds.
            Dim cln As _BIL_008DataTable = CType(MyBase.Clone(), _BIL_008DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow gives a Detached row with column defaults applied. It is not in Rows until
        ''' Add_BIL_008Row is called, so Count, Item, the enumerator and FindByKey do not see it
        ''' before then.
        ''' </summary>
        Public Function New_BIL_008Row() As _BIL_008Row
            Return CType(Me.NewRow(), _BIL_008Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted. Unlike
        ''' DataRow.Delete, it leaves no pending delete among the table's changes.
        ''' </summary>
        Public Sub Remove_BIL_008Row(ByVal row As _BIL_008Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Add throws ArgumentException if the row already belongs to this or another table. It
        ''' throws ConstraintException if bridator key values duplicate a row already present. Only
        ''' rows from New_BIL_008Row on this same table can be added.
        ''' </summary>
        Public Sub Add_BIL_008Row(ByVal row As _BIL_008Row)
            ' On success the row's state becomes Added and Count grows by one.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields each row of the underlying DataRowCollection as Object, so For Each over this
        ''' table visits the same rows that Count counts, Deleted ones included, and callers cast
        ''' each item to _BIL_008Row.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' NewRow builds bridator rows here, so every row created by this table is a _BIL_008Row.
        ''' The casts in Item, New_BIL_008Row and FindByKey depend on this override.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _BIL_008Row(builder)
        End Function

        ''' <summary>
        ''' Reports _BIL_008Row as this table's row type, which matches what NewRowFromBuilder
        ''' builds, so the type the table declares and the type it creates agree.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_BIL_008Row)
        End Function

        ''' <summary>
        ''' Rows.Find matches the three values against the primary key columns in their declared
        ''' order, so argument order must follow key order. For example, FindByKey("P", "C", "1")
        ''' finds a row only if its first key column holds "P", its second "C" and its third "1". No
        ''' match returns Nothing, which CType passes through. A table without a primary key makes
        ''' Find throw MissingPrimaryKeyException. A key with other than three columns makes it
        ''' throw ArgumentException.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _BIL_008Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _BIL_008Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _BIL_008Row
        Inherits DataRowBase

        ''' <summary>
        ''' The constructor is Friend and takes a DataRowBuilder, which only DataTable can supply.
        ''' Rows are therefore made through New_BIL_008Row or NewRow, not constructed directly.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The typed table is cached once so each accessor can reach bridator column without
            ' casting Me.Table again. The row keeps this reference even after it is removed
            ' from the rows collection.
            Me.dtBIL_008 = CType(Me.Table, _BIL_008DataTable)
        End Sub

        ''' <summary>
        ''' Each string property reads through GetFieldString and writes through SetField, passing
        ''' the cell reached by the column object together with that column's current name. The
        ''' class's DebuggerStepThrough attribute makes stepping into these accessors pass over
        ''' their bodies.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_008.FLAGColumn), Me.dtBIL_008.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_008.FLAGColumn), Value, Me.dtBIL_008.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DataVar and OraVar are plain String properties. Nothing in this accessor parses or
        ''' checks a date or time format, so the text is stored as the caller gives it.
        ''' </summary>
        Public Property DataVar() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_008.DataVarColumn), Me.dtBIL_008.DataVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_008.DataVarColumn), Value, Me.dtBIL_008.DataVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_008.OraVarColumn), Me.dtBIL_008.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_008.OraVarColumn), Value, Me.dtBIL_008.OraVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' FlagEdit follows the same string pattern as FLAG, reaching its own FlagEditColumn
        ''' through the cached table.
        ''' </summary>
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_008.FlagEditColumn), Me.dtBIL_008.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_008.FlagEditColumn), Value, Me.dtBIL_008.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' FindByKey takes parameters with these same names as its first two key values, so the
        ''' values held here are what a key lookup compares against.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_008.ChiavePadreColumn), Me.dtBIL_008.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_008.ChiavePadreColumn), Value, Me.dtBIL_008.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_008.ChiaveCustomColumn), Me.dtBIL_008.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_008.ChiaveCustomColumn), Value, Me.dtBIL_008.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter passes False as the third argument of GetFieldlong. The
        ''' overload below passes the caller's flag instead, so A2 returns the same value as
        ''' A2(False).
        ''' </summary>
        Public Property A2() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_008.A2Column), Me.dtBIL_008.A2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long goes to SetField as given, with no range or sign check in this setter.
                SetField(Me(Me.dtBIL_008.A2Column), Value, Me.dtBIL_008.A2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload differs only by its parameter and is read-only, so A2 can be written only
        ''' through the parameterless property.
        ''' </summary>
        Public ReadOnly Property A2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_008.A2Column), Me.dtBIL_008.A2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A3, A4 and A5 repeat the A2 pattern exactly: a read-write property reading with False,
        ''' and a read-only overload that forwards bolNegative.
        ''' </summary>
        Public Property A3() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_008.A3Column), Me.dtBIL_008.A3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_008.A3Column), Value, Me.dtBIL_008.A3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_008.A3Column), Me.dtBIL_008.A3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A4() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_008.A4Column), Me.dtBIL_008.A4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_008.A4Column), Value, Me.dtBIL_008.A4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_008.A4Column), Me.dtBIL_008.A4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A5() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_008.A5Column), Me.dtBIL_008.A5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_008.A5Column), Value, Me.dtBIL_008.A5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_008.A5Column), Me.dtBIL_008.A5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A52 is declared before A51. The order has no effect, because each property reaches its
        ''' column by object.
        ''' </summary>
        Public Property A52() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_008.A52Column), Me.dtBIL_008.A52Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_008.A52Column), Value, Me.dtBIL_008.A52Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A52(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_008.A52Column), Me.dtBIL_008.A52Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A51 reads and writes A51Column only. It shares nothing with A52 beyond the helpers it
        ''' calls.
        ''' </summary>
        Public Property A51() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_008.A51Column), Me.dtBIL_008.A51Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_008.A51Column), Value, Me.dtBIL_008.A51Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every bolNegative overload here, this one reads the same cell as the parameterless
        ''' A51 and differs only in the flag it hands to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property A51(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_008.A51Column), Me.dtBIL_008.A51Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
