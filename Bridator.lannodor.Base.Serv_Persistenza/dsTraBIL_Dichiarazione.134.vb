' Exposes the columns of the dtBIL_008 table as typed properties on a row class nested in a
' partial dataset class. Each getter looks up the column object through the row's dtBIL_008
' member, reads the cell with Me.Item, and hands the cell and the column name to an inherited
' helper chosen by the property type: GetFieldShort, GetFieldString or GetFieldlong. Each setter
' passes the current cell, the new value and the column name to SetField. Long columns are exposed
' twice: a read/write property that fixes the helper's third argument to False, and a read-only
' overload that lets the caller choose it.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
	Inherits DataSetBase

#Region " Typed DataTable Row "
	Partial Public Class _BIL_008Row
		Inherits DataRowBase

           ''' <summary>
           ''' Each flag passes the same column twice, once to fetch the cell and once for bridator
           ''' name, so both must name the same column. A copy that changes only one would read one
           ''' column and report another.
           ''' </summary>
           Public Property EscludiAltriProv() As Short
               Get
                   ' The cell is fetched again on every read and nothing is cached in these
                   ' accessors, so the next read sees whatever the setter or other code last put
                   ' in the same cell.
                   Return GetFieldShort(Me.Item(Me.dtBIL_008.EscludiAltriProvColumn), Me.dtBIL_008.EscludiAltriProvColumn.ColumnName)
               End Get
               Set(ByVal Value As Short)
                   ' Because Value is a Short, callers can only pass -32768 through 32767. An
                   ' Integer outside that range fails its conversion at the call site before
                   ' SetField is reached.
                   SetField(Me.Item(Me.dtBIL_008.EscludiAltriProvColumn), Value, Me.dtBIL_008.EscludiAltriProvColumn.ColumnName)
               End Set
           End Property
           ''' <summary>
           ''' All Short flags read through GetFieldShort, so that helper, not these accessors,
           ''' decides what an empty or null cell turns into.
           ''' </summary>
           Public Property EscludiIntOn() As Short
               Get
                   Return GetFieldShort(Me.Item(Me.dtBIL_008.EscludiIntOnColumn), Me.dtBIL_008.EscludiIntOnColumn.ColumnName)
               End Get
               Set(ByVal Value As Short)
                   SetField(Me.Item(Me.dtBIL_008.EscludiIntOnColumn), Value, Me.dtBIL_008.EscludiIntOnColumn.ColumnName)
               End Set
           End Property
           ''' <summary>
           ''' EscludiInt and EscludiIntOn share a prefix. Check that the getter and the setter both
           ''' point at EscludiIntColumn and not at EscludiIntOnColumn.
           ''' </summary>
           Public Property EscludiInt() As Short
               Get
                   Return GetFieldShort(Me.Item(Me.dtBIL_008.EscludiIntColumn), Me.dtBIL_008.EscludiIntColumn.ColumnName)
               End Get
               Set(ByVal Value As Short)
                   SetField(Me.Item(Me.dtBIL_008.EscludiIntColumn), Value, Me.dtBIL_008.EscludiIntColumn.ColumnName)
               End Set
           End Property
           ''' <summary>
           ''' The three BloccaRicCat columns are parallel text options with separate columns. Keep
           ''' each accessor bound to bridator own column when editing, because the names differ only by
           ''' a suffix.
           ''' </summary>
           Public Property BloccaRicCat() As String
               Get
                   ' Text columns read through GetFieldString, so whatever a null cell returns as
                   ' is decided in that helper. Callers should not assume a particular result
                   ' here.
                   Return GetFieldString(Me.Item(Me.dtBIL_008.BloccaRicCatColumn), Me.dtBIL_008.BloccaRicCatColumn.ColumnName)
               End Get
               Set(ByVal Value As String)
                   SetField(Me.Item(Me.dtBIL_008.BloccaRicCatColumn), Value, Me.dtBIL_008.BloccaRicCatColumn.ColumnName)
               End Set
           End Property
           ''' <summary>
           ''' The setter forwards any String, including Nothing, to SetField unchanged. Any
           ''' trimming or length rule has to live in SetField or in the table schema.
           ''' </summary>
           Public Property BloccaRicCat2() As String
               Get
                   Return GetFieldString(Me.Item(Me.dtBIL_008.BloccaRicCat2Column), Me.dtBIL_008.BloccaRicCat2Column.ColumnName)
               End Get
               Set(ByVal Value As String)
                   SetField(Me.Item(Me.dtBIL_008.BloccaRicCat2Column), Value, Me.dtBIL_008.BloccaRicCat2Column.ColumnName)
               End Set
           End Property
           ''' <summary>
           ''' BloccaRicCat3 reads and writes the same way as the two columns above.
           ''' </summary>
           Public Property BloccaRicCat3() As String
               Get
                   Return GetFieldString(Me.Item(Me.dtBIL_008.BloccaRicCat3Column), Me.dtBIL_008.BloccaRicCat3Column.ColumnName)
               End Get
               Set(ByVal Value As String)
                   SetField(Me.Item(Me.dtBIL_008.BloccaRicCat3Column), Value, Me.dtBIL_008.BloccaRicCat3Column.ColumnName)
               End Set
           End Property
           ''' <summary>
           ''' In VB, a bare row.AttTesoreria_R resolves to this property and
           ''' row.AttTesoreria_R(True) resolves to the read-only overload below. The argument count
           ''' alone picks the member.
           ''' </summary>
           Public Property AttTesoreria_R() As Long
               Get
                   ' The hard-coded False makes row.AttTesoreria_R return exactly what
                   ' row.AttTesoreria_R(False) returns. Both reach GetFieldlong with the same
                   ' three arguments.
                   Return GetFieldlong(Me.Item(Me.dtBIL_008.AttTesoreria_RColumn), Me.dtBIL_008.AttTesoreria_RColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Long)
                   ' Only the parameterless form has a setter, so every write to this column goes
                   ' through here, whichever getter later reads it.
                   SetField(Me.Item(Me.dtBIL_008.AttTesoreria_RColumn), Value, Me.dtBIL_008.AttTesoreria_RColumn.ColumnName)
               End Set
           End Property
           ''' <summary>
           ''' This overload shares the name of the read/write property and differs only by bridator
           ''' parameter. It is read-only, so assigning through it does not compile.
           ''' </summary>
           Public ReadOnly Property AttTesoreria_R(ByVal bolNegative As Boolean) As Long
               Get
                   ' bolNegative is forwarded untouched. For example, AttTesoreria_R(True) calls
                   ' GetFieldlong(cell, name, True), and within these accessors it is the only way
                   ' to reach the helper with True for this column.
                   Return GetFieldlong(Me.Item(Me.dtBIL_008.AttTesoreria_RColumn), Me.dtBIL_008.AttTesoreria_RColumn.ColumnName, bolNegative)
               End Get
           End Property
           ''' <summary>
           ''' AttTesoreria_S repeats the _R pattern on its own column. The read/write form passes
           ''' False, and the overload below passes the caller's flag.
           ''' </summary>
           Public Property AttTesoreria_S() As Long
               Get
                   Return GetFieldlong(Me.Item(Me.dtBIL_008.AttTesoreria_SColumn), Me.dtBIL_008.AttTesoreria_SColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Long)
                   SetField(Me.Item(Me.dtBIL_008.AttTesoreria_SColumn), Value, Me.dtBIL_008.AttTesoreria_SColumn.ColumnName)
               End Set
           End Property
           ''' <summary>
           ''' Like the _R overload, this one is read-only, so assignments with an argument are
           ''' rejected and must use the parameterless AttTesoreria_S.
           ''' </summary>
           Public ReadOnly Property AttTesoreria_S(ByVal bolNegative As Boolean) As Long
               Get
                   Return GetFieldlong(Me.Item(Me.dtBIL_008.AttTesoreria_SColumn), Me.dtBIL_008.AttTesoreria_SColumn.ColumnName, bolNegative)
               End Get
           End Property
           ''' <summary>
           ''' CalcDiffDed and the two Calc flags after it are Short columns with the same 16-bit
           ''' range limit on assignment.
           ''' </summary>
           Public Property CalcDiffDed() As Short
               Get
                   Return GetFieldShort(Me.Item(Me.dtBIL_008.CalcDiffDedColumn), Me.dtBIL_008.CalcDiffDedColumn.ColumnName)
               End Get
               Set(ByVal Value As Short)
                   SetField(Me.Item(Me.dtBIL_008.CalcDiffDedColumn), Value, Me.dtBIL_008.CalcDiffDedColumn.ColumnName)
               End Set
           End Property
           ''' <summary>
           ''' The setter hands SetField both the old cell content and the new value, so any
           ''' comparison between them can happen there.
           ''' </summary>
           Public Property CalcDiffImp() As Short
               Get
                   Return GetFieldShort(Me.Item(Me.dtBIL_008.CalcDiffImpColumn), Me.dtBIL_008.CalcDiffImpColumn.ColumnName)
               End Get
               Set(ByVal Value As Short)
                   SetField(Me.Item(Me.dtBIL_008.CalcDiffImpColumn), Value, Me.dtBIL_008.CalcDiffImpColumn.ColumnName)
               End Set
           End Property
           ''' <summary>
           ''' CalcImpCorrIRAP reads and writes through CalcImpCorrIRAPColumn in both directions.
           ''' </summary>
           Public Property CalcImpCorrIRAP() As Short
               Get
                   Return GetFieldShort(Me.Item(Me.dtBIL_008.CalcImpCorrIRAPColumn), Me.dtBIL_008.CalcImpCorrIRAPColumn.ColumnName)
               End Get
               Set(ByVal Value As Short)
                   SetField(Me.Item(Me.dtBIL_008.CalcImpCorrIRAPColumn), Value, Me.dtBIL_008.CalcImpCorrIRAPColumn.ColumnName)
               End Set
           End Property
           ''' <summary>
           ''' IncRiepCorrDiffAnt is a String column, so it behaves like the BloccaRicCat accessors
           ''' for null and empty cells.
           ''' </summary>
           Public Property IncRiepCorrDiffAnt() As String
               Get
                   Return GetFieldString(Me.Item(Me.dtBIL_008.IncRiepCorrDiffAntColumn), Me.dtBIL_008.IncRiepCorrDiffAntColumn.ColumnName)
               End Get
               Set(ByVal Value As String)
                   SetField(Me.Item(Me.dtBIL_008.IncRiepCorrDiffAntColumn), Value, Me.dtBIL_008.IncRiepCorrDiffAntColumn.ColumnName)
               End Set
           End Property
           ''' <summary>
           ''' E20_P begins the _P/_C Long pairs. Each pair has two columns, and each column has
           ''' both a read/write form and a flag overload.
           ''' </summary>
           Public Property E20_P() As Long
               Get
                   Return GetFieldlong(Me.Item(Me.dtBIL_008.E20_PColumn), Me.dtBIL_008.E20_PColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Long)
                   SetField(Me.Item(Me.dtBIL_008.E20_PColumn), Value, Me.dtBIL_008.E20_PColumn.ColumnName)
               End Set
           End Property
           ''' <summary>
           ''' E20_P(bolNegative) and the bare E20_P read the same cell. They differ only in the
           ''' flag passed on, so E20_P(False) equals E20_P.
           ''' </summary>
           Public ReadOnly Property E20_P(ByVal bolNegative As Boolean) As Long
               Get
                   Return GetFieldlong(Me.Item(Me.dtBIL_008.E20_PColumn), Me.dtBIL_008.E20_PColumn.ColumnName, bolNegative)
               End Get
           End Property
           ''' <summary>
           ''' E20_C uses its own column, E20_CColumn. Only the suffix separates it from E20_P, so
           ''' check both accessors when copying.
           ''' </summary>
           Public Property E20_C() As Long
               Get
                   Return GetFieldlong(Me.Item(Me.dtBIL_008.E20_CColumn), Me.dtBIL_008.E20_CColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Long)
                   SetField(Me.Item(Me.dtBIL_008.E20_CColumn), Value, Me.dtBIL_008.E20_CColumn.ColumnName)
               End Set
           End Property
           ''' <summary>
           ''' The read-only overload cannot be assigned. Writes to E20_C go through the
           ''' parameterless property.
           ''' </summary>
           Public ReadOnly Property E20_C(ByVal bolNegative As Boolean) As Long
               Get
                   Return GetFieldlong(Me.Item(Me.dtBIL_008.E20_CColumn), Me.dtBIL_008.E20_CColumn.ColumnName, bolNegative)
               End Get
           End Property
           ''' <summary>
           ''' Correnti_P follows the same Long pattern. Long is 64-bit here, so values beyond the
           ''' Integer range are carried through to SetField without narrowing.
           ''' </summary>
           Public Property Correnti_P() As Long
               Get
                   Return GetFieldlong(Me.Item(Me.dtBIL_008.Correnti_PColumn), Me.dtBIL_008.Correnti_PColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Long)
                   SetField(Me.Item(Me.dtBIL_008.Correnti_PColumn), Value, Me.dtBIL_008.Correnti_PColumn.ColumnName)
               End Set
           End Property
           ''' <summary>
           ''' Passing True here is the only way to get a GetFieldlong call with True for Correnti_P
           ''' from this class.
           ''' </summary>
           Public ReadOnly Property Correnti_P(ByVal bolNegative As Boolean) As Long
               Get
                   Return GetFieldlong(Me.Item(Me.dtBIL_008.Correnti_PColumn), Me.dtBIL_008.Correnti_PColumn.ColumnName, bolNegative)
               End Get
           End Property
           ''' <summary>
           ''' Correnti_C pairs with Correnti_P but stores into Correnti_CColumn.
           ''' </summary>
           Public Property Correnti_C() As Long
               Get
                   Return GetFieldlong(Me.Item(Me.dtBIL_008.Correnti_CColumn), Me.dtBIL_008.Correnti_CColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Long)
                   SetField(Me.Item(Me.dtBIL_008.Correnti_CColumn), Value, Me.dtBIL_008.Correnti_CColumn.ColumnName)
               End Set
           End Property
           Public ReadOnly Property Correnti_C(ByVal bolNegative As Boolean) As Long
               Get
                   Return GetFieldlong(Me.Item(Me.dtBIL_008.Correnti_CColumn), Me.dtBIL_008.Correnti_CColumn.ColumnName, bolNegative)
               End Get
           End Property
           ''' <summary>
           ''' IRES_P and IRES_C repeat the pair pattern. Each getter's third argument is False
           ''' unless the overload is used.
           ''' </summary>
           Public Property IRES_P() As Long
               Get
                   Return GetFieldlong(Me.Item(Me.dtBIL_008.IRES_PColumn), Me.dtBIL_008.IRES_PColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Long)
                   SetField(Me.Item(Me.dtBIL_008.IRES_PColumn), Value, Me.dtBIL_008.IRES_PColumn.ColumnName)
               End Set
           End Property
           Public ReadOnly Property IRES_P(ByVal bolNegative As Boolean) As Long
               Get
                   Return GetFieldlong(Me.Item(Me.dtBIL_008.IRES_PColumn), Me.dtBIL_008.IRES_PColumn.ColumnName, bolNegative)
               End Get
           End Property
           ''' <summary>
           ''' Both the getter and the setter of IRES_C reference IRES_CColumn twice, for the cell
           ''' and for the name.
           ''' </summary>
           Public Property IRES_C() As Long
               Get
                   Return GetFieldlong(Me.Item(Me.dtBIL_008.IRES_CColumn), Me.dtBIL_008.IRES_CColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Long)
                   SetField(Me.Item(Me.dtBIL_008.IRES_CColumn), Value, Me.dtBIL_008.IRES_CColumn.ColumnName)
               End Set
           End Property
           Public ReadOnly Property IRES_C(ByVal bolNegative As Boolean) As Long
               Get
                   Return GetFieldlong(Me.Item(Me.dtBIL_008.IRES_CColumn), Me.dtBIL_008.IRES_CColumn.ColumnName, bolNegative)
               End Get
           End Property
           ''' <summary>
           ''' IRAP_P follows the same pair pattern with the IRAP columns.
           ''' </summary>
           Public Property IRAP_P() As Long
               Get
                   Return GetFieldlong(Me.Item(Me.dtBIL_008.IRAP_PColumn), Me.dtBIL_008.IRAP_PColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Long)
                   SetField(Me.Item(Me.dtBIL_008.IRAP_PColumn), Value, Me.dtBIL_008.IRAP_PColumn.ColumnName)
               End Set
           End Property
           Public ReadOnly Property IRAP_P(ByVal bolNegative As Boolean) As Long
               Get
                   Return GetFieldlong(Me.Item(Me.dtBIL_008.IRAP_PColumn), Me.dtBIL_008.IRAP_PColumn.ColumnName, bolNegative)
               End Get
           End Property
           ''' <summary>
           ''' The setter on IRAP_C writes only to IRAP_CColumn. It has no effect on IRAP_P.
           ''' </summary>
           Public Property IRAP_C() As Long
               Get
                   Return GetFieldlong(Me.Item(Me.dtBIL_008.IRAP_CColumn), Me.dtBIL_008.IRAP_CColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Long)
                   SetField(Me.Item(Me.dtBIL_008.IRAP_CColumn), Value, Me.dtBIL_008.IRAP_CColumn.ColumnName)
               End Set
           End Property
           Public ReadOnly Property IRAP_C(ByVal bolNegative As Boolean) As Long
               Get
                   Return GetFieldlong(Me.Item(Me.dtBIL_008.IRAP_CColumn), Me.dtBIL_008.IRAP_CColumn.ColumnName, bolNegative)
               End Get
           End Property
           ''' <summary>
           ''' ImpSost_P reads with the flag fixed to False, like the other parameterless Long
           ''' getters.
           ''' </summary>
           Public Property ImpSost_P() As Long
               Get
                   Return GetFieldlong(Me.Item(Me.dtBIL_008.ImpSost_PColumn), Me.dtBIL_008.ImpSost_PColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Long)
                   ' Writes pass the Long value, the current cell and the column name to SetField,
                   ' as every other setter in this class does.
                   SetField(Me.Item(Me.dtBIL_008.ImpSost_PColumn), Value, Me.dtBIL_008.ImpSost_PColumn.ColumnName)
               End Set
           End Property

       End Class
#End Region

End Class
