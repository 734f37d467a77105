Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_109
    Inherits DataSetBase

    Partial Public Class _760_109DataTable
        Inherits DataTableBase

        Implements System.Collections.IEnumerable

#Region " Colonne "

        ''' <summary>
        ''' Each property returns a column field held by the table instance. After Clone, these
        ''' fields are set up on the copy by the InitVars call there.
        ''' </summary>
        Public ReadOnly Property T11Column() As DataColumn
            Get
                Return Me.dcT11
            End Get
        End Property
        Public ReadOnly Property T21DiCuiColumn() As DataColumn
            Get
                Return Me.dcT21DiCui
            End Get
        End Property
        Public ReadOnly Property T21DiCuiPartColumn() As DataColumn
            Get
                Return Me.dcT21DiCuiPart
            End Get
        End Property
        Public ReadOnly Property T21Column() As DataColumn
            Get
                Return Me.dcT21
            End Get
        End Property
        Public ReadOnly Property T22CostoAffColumn() As DataColumn
            Get
                Return Me.dcT22CostoAff
            End Get
        End Property
        Public ReadOnly Property T22BarColumn() As DataColumn
            Get
                Return Me.dcT22Bar
            End Get
        End Property
        Public ReadOnly Property T22DiCuiColumn() As DataColumn
            Get
                Return Me.dcT22DiCui
            End Get
        End Property
        Public ReadOnly Property T22DiCuiPartColumn() As DataColumn
            Get
                Return Me.dcT22DiCuiPart
            End Get
        End Property
        Public ReadOnly Property T22Column() As DataColumn
            Get
                Return Me.dcT22
            End Get
        End Property
        Public ReadOnly Property T23MinusvColumn() As DataColumn
            Get
                Return Me.dcT23Minusv
            End Get
        End Property
        Public ReadOnly Property T23Column() As DataColumn
            Get
                Return Me.dcT23
            End Get
        End Property
        ''' <summary>
        ''' Calc_T24Column and T24Column return two different fields. Code that reads one never sees
        ''' a value written through the other, and nothing in this class keeps them in step. The
        ''' same holds for Calc_T86Column beside T86Column further down.
        ''' </summary>
        Public ReadOnly Property Calc_T24Column() As DataColumn
            Get
                Return Me.dcCalc_T24
            End Get
        End Property
        Public ReadOnly Property T24Column() As DataColumn
            Get
                ' Each property returns its own field, so a column that is not set up on this
                ' instance comes back as Nothing rather than throwing. The failure then shows only
                ' where the column is used, for example when it is passed to a row's indexer.
                Return Me.dcT24
            End Get
        End Property
        Public ReadOnly Property T24AltroC2Column() As DataColumn
            Get
                Return Me.dcT24AltroC2
            End Get
        End Property
        Public ReadOnly Property T24AltroC3Column() As DataColumn
            Get
                Return Me.dcT24AltroC3
            End Get
        End Property
        Public ReadOnly Property T24AltroC4Column() As DataColumn
            Get
                Return Me.dcT24AltroC4
            End Get
        End Property
        Public ReadOnly Property T25DiCuiColumn() As DataColumn
            Get
                Return Me.dcT25DiCui
            End Get
        End Property
        Public ReadOnly Property T25Column() As DataColumn
            Get
                Return Me.dcT25
            End Get
        End Property
        Public ReadOnly Property T26Column() As DataColumn
            Get
                Return Me.dcT26
            End Get
        End Property
        Public ReadOnly Property T27Column() As DataColumn
            Get
                Return Me.dcT27
            End Get
        End Property
        Public ReadOnly Property T28Column() As DataColumn
            Get
                Return Me.dcT28
            End Get
        End Property
        Public ReadOnly Property T29Column() As DataColumn
            Get
                Return Me.dcT29
            End Get
        End Property
        Public ReadOnly Property T30Column() As DataColumn
            Get
                Return Me.dcT30
            End Get
        End Property
        Public ReadOnly Property T31Column() As DataColumn
            Get
                Return Me.dcT31
            End Get
        End Property
        ''' <summary>
        ''' T22Bar and T32Bar are returned as separate fields like every other column here. Reading
        ''' T32Bar tells nothing about T22Bar, and writing one does not change the other.
        ''' </summary>
        Public ReadOnly Property T32BarColumn() As DataColumn
            Get
                Return Me.dcT32Bar
            End Get
        End Property
        Public ReadOnly Property T32Column() As DataColumn
            Get
                Return Me.dcT32
            End Get
        End Property
        Public ReadOnly Property T33MinusvColumn() As DataColumn
            Get
                Return Me.dcT33Minusv
            End Get
        End Property
        Public ReadOnly Property T33Column() As DataColumn
            Get
                Return Me.dcT33
            End Get
        End Property
        Public ReadOnly Property T34Column() As DataColumn
            Get
                Return Me.dcT34
            End Get
        End Property
        Public ReadOnly Property T35DiCuiColumn() As DataColumn
            Get
                Return Me.dcT35DiCui
            End Get
        End Property
        Public ReadOnly Property T35Column() As DataColumn
            Get
                Return Me.dcT35
            End Get
        End Property
        Public ReadOnly Property T36Column() As DataColumn
            Get
                Return Me.dcT36
            End Get
        End Property
        Public ReadOnly Property T37Column() As DataColumn
            Get
                Return Me.dcT37
            End Get
        End Property
        Public ReadOnly Property T38Column() As DataColumn
            Get
                Return Me.dcT38
            End Get
        End Property
        Public ReadOnly Property T39Column() As DataColumn
            Get
                Return Me.dcT39
            End Get
        End Property
        ''' <summary>
        ''' NumModSezIIIColumn, NumModPartRColumn and NumModCryptoColumn share a prefix but are
        ''' three separate fields. Nothing in this class derives one of them from another, so each
        ''' one must be filled on its own.
        ''' </summary>
        Public ReadOnly Property NumModSezIIIColumn() As DataColumn
            Get
                Return Me.dcNumModSezIII
            End Get
        End Property
        ''' <summary>
        ''' T63 is the only prefix here with both a Minusv and a Plusv column. T23, T33 and T85 have
        ''' only Minusv. Because each property returns its own field, the T63 pair is read and
        ''' written independently.
        ''' </summary>
        Public ReadOnly Property T63MinusvColumn() As DataColumn
            Get
                Return Me.dcT63Minusv
            End Get
        End Property
        Public ReadOnly Property T63PlusvColumn() As DataColumn
            Get
                Return Me.dcT63Plusv
            End Get
        End Property
        Public ReadOnly Property T64_1Column() As DataColumn
            Get
                Return Me.dcT64_1
            End Get
        End Property
        Public ReadOnly Property T64_2Column() As DataColumn
            Get
                Return Me.dcT64_2
            End Get
        End Property
        Public ReadOnly Property T64_3Column() As DataColumn
            Get
                Return Me.dcT64_3
            End Get
        End Property
        Public ReadOnly Property T64_4Column() As DataColumn
            Get
                Return Me.dcT64_4
            End Get
        End Property
        ''' <summary>
        ''' T66Trust, T87Trust and T104Trust sit beside T66, T87 and T104 as distinct columns. A
        ''' value placed in one of the pair is not mirrored into the other by anything in this
        ''' class.
        ''' </summary>
        Public ReadOnly Property T66TrustColumn() As DataColumn
            Get
                Return Me.dcT66Trust
            End Get
        End Property
        Public ReadOnly Property T66Column() As DataColumn
            Get
                Return Me.dcT66
            End Get
        End Property
        Public ReadOnly Property T67Column() As DataColumn
            Get
                Return Me.dcT67
            End Get
        End Property
        Public ReadOnly Property T81DiCuiColumn() As DataColumn
            Get
                Return Me.dcT81DiCui
            End Get
        End Property
        Public ReadOnly Property T81Column() As DataColumn
            Get
                Return Me.dcT81
            End Get
        End Property
        Public ReadOnly Property T82DiCuiColumn() As DataColumn
            Get
                Return Me.dcT82DiCui
            End Get
        End Property
        Public ReadOnly Property T82Column() As DataColumn
            Get
                Return Me.dcT82
            End Get
        End Property
        Public ReadOnly Property T83_CostoColumn() As DataColumn
            Get
                Return Me.dcT83_Costo
            End Get
        End Property
        Public ReadOnly Property T83DiCuiColumn() As DataColumn
            Get
                Return Me.dcT83DiCui
            End Get
        End Property
        Public ReadOnly Property T83Column() As DataColumn
            Get
                Return Me.dcT83
            End Get
        End Property
        Public ReadOnly Property T84DiCuiColumn() As DataColumn
            Get
                Return Me.dcT84DiCui
            End Get
        End Property
        Public ReadOnly Property T84Column() As DataColumn
            Get
                Return Me.dcT84
            End Get
        End Property
        Public ReadOnly Property T85MinusvColumn() As DataColumn
            Get
                Return Me.dcT85Minusv
            End Get
        End Property
        Public ReadOnly Property T85Column() As DataColumn
            Get
                Return Me.dcT85
            End Get
        End Property
        Public ReadOnly Property Calc_T86Column() As DataColumn
            Get
                Return Me.dcCalc_T86
            End Get
        End Property
        Public ReadOnly Property T86Column() As DataColumn
            Get
                Return Me.dcT86
            End Get
        End Property
        Public ReadOnly Property T87Column() As DataColumn
            Get
                Return Me.dcT87
            End Get
        End Property
        Public ReadOnly Property T87TrustColumn() As DataColumn
            Get
                Return Me.dcT87Trust
            End Get
        End Property
        Public ReadOnly Property T88Column() As DataColumn
            Get
                Return Me.dcT88
            End Get
        End Property
        ''' <summary>
        ''' Calc_T_MinusColumn has no plain counterpart among these properties, unlike Calc_T24 and
        ''' Calc_T86, which each sit beside a T24 or T86 column.
        ''' </summary>
        Public ReadOnly Property Calc_T_MinusColumn() As DataColumn
            Get
                Return Me.dcCalc_T_Minus
            End Get
        End Property
        ''' <summary>
        ''' T92 to T96 each expose the same nine suffixes: _Ecc18_Ins to _Ecc21_Ins, then c1 to c5.
        ''' Code that walks one group by property name can walk the others by changing only the
        ''' numeric prefix. A column added to one group does not appear in the others unless it is
        ''' added there too.
        ''' </summary>
        Public ReadOnly Property T92_Ecc18_InsColumn() As DataColumn
            Get
                Return Me.dcT92_Ecc18_Ins
            End Get
        End Property
        Public ReadOnly Property T92_Ecc19_InsColumn() As DataColumn
            Get
                Return Me.dcT92_Ecc19_Ins
            End Get
        End Property
        Public ReadOnly Property T92_Ecc20_InsColumn() As DataColumn
            Get
                Return Me.dcT92_Ecc20_Ins
            End Get
        End Property
        Public ReadOnly Property T92_Ecc21_InsColumn() As DataColumn
            Get
                Return Me.dcT92_Ecc21_Ins
            End Get
        End Property
        Public ReadOnly Property T92c1Column() As DataColumn
            Get
                Return Me.dcT92c1
            End Get
        End Property
        Public ReadOnly Property T92c2Column() As DataColumn
            Get
                Return Me.dcT92c2
            End Get
        End Property
        Public ReadOnly Property T92c3Column() As DataColumn
            Get
                Return Me.dcT92c3
            End Get
        End Property
        Public ReadOnly Property T92c4Column() As DataColumn
            Get
                Return Me.dcT92c4
            End Get
        End Property
        Public ReadOnly Property T92c5Column() As DataColumn
            Get
                Return Me.dcT92c5
            End Get
        End Property
        Public ReadOnly Property T93_Ecc18_InsColumn() As DataColumn
            Get
                Return Me.dcT93_Ecc18_Ins
            End Get
        End Property
        Public ReadOnly Property T93_Ecc19_InsColumn() As DataColumn
            Get
                Return Me.dcT93_Ecc19_Ins
            End Get
        End Property
        Public ReadOnly Property T93_Ecc20_InsColumn() As DataColumn
            Get
                Return Me.dcT93_Ecc20_Ins
            End Get
        End Property
        Public ReadOnly Property T93_Ecc21_InsColumn() As DataColumn
            Get
                Return Me.dcT93_Ecc21_Ins
            End Get
        End Property
        Public ReadOnly Property T93c1Column() As DataColumn
            Get
                Return Me.dcT93c1
            End Get
        End Property
        Public ReadOnly Property T93c2Column() As DataColumn
            Get
                Return Me.dcT93c2
            End Get
        End Property
        Public ReadOnly Property T93c3Column() As DataColumn
            Get
                Return Me.dcT93c3
            End Get
        End Property
        Public ReadOnly Property T93c4Column() As DataColumn
            Get
                Return Me.dcT93c4
            End Get
        End Property
        Public ReadOnly Property T93c5Column() As DataColumn
            Get
                Return Me.dcT93c5
            End Get
        End Property
        Public ReadOnly Property T94_Ecc18_InsColumn() As DataColumn
            Get
                Return Me.dcT94_Ecc18_Ins
            End Get
        End Property
        Public ReadOnly Property T94_Ecc19_InsColumn() As DataColumn
            Get
                Return Me.dcT94_Ecc19_Ins
            End Get
        End Property
        Public ReadOnly Property T94_Ecc20_InsColumn() As DataColumn
            Get
                Return Me.dcT94_Ecc20_Ins
            End Get
        End Property
        Public ReadOnly Property T94_Ecc21_InsColumn() As DataColumn
            Get
                Return Me.dcT94_Ecc21_Ins
            End Get
        End Property
        Public ReadOnly Property T94c1Column() As DataColumn
            Get
                Return Me.dcT94c1
            End Get
        End Property
        Public ReadOnly Property T94c2Column() As DataColumn
            Get
                Return Me.dcT94c2
            End Get
        End Property
        Public ReadOnly Property T94c3Column() As DataColumn
            Get
                Return Me.dcT94c3
            End Get
        End Property
        Public ReadOnly Property T94c4Column() As DataColumn
            Get
                Return Me.dcT94c4
            End Get
        End Property
        Public ReadOnly Property T94c5Column() As DataColumn
            Get
                Return Me.dcT94c5
            End Get
        End Property
        Public ReadOnly Property T95_Ecc18_InsColumn() As DataColumn
            Get
                Return Me.dcT95_Ecc18_Ins
            End Get
        End Property
        Public ReadOnly Property T95_Ecc19_InsColumn() As DataColumn
            Get
                Return Me.dcT95_Ecc19_Ins
            End Get
        End Property
        Public ReadOnly Property T95_Ecc20_InsColumn() As DataColumn
            Get
                Return Me.dcT95_Ecc20_Ins
            End Get
        End Property
        Public ReadOnly Property T95_Ecc21_InsColumn() As DataColumn
            Get
                Return Me.dcT95_Ecc21_Ins
            End Get
        End Property
        Public ReadOnly Property T95c1Column() As DataColumn
            Get
                Return Me.dcT95c1
            End Get
        End Property
        Public ReadOnly Property T95c2Column() As DataColumn
            Get
                Return Me.dcT95c2
            End Get
        End Property
        Public ReadOnly Property T95c3Column() As DataColumn
            Get
                Return Me.dcT95c3
            End Get
        End Property
        Public ReadOnly Property T95c4Column() As DataColumn
            Get
                Return Me.dcT95c4
            End Get
        End Property
        Public ReadOnly Property T95c5Column() As DataColumn
            Get
                Return Me.dcT95c5
            End Get
        End Property
        Public ReadOnly Property T96_Ecc18_InsColumn() As DataColumn
            Get
                Return Me.dcT96_Ecc18_Ins
            End Get
        End Property
        Public ReadOnly Property T96_Ecc19_InsColumn() As DataColumn
            Get
                Return Me.dcT96_Ecc19_Ins
            End Get
        End Property
        Public ReadOnly Property T96_Ecc20_InsColumn() As DataColumn
            Get
                Return Me.dcT96_Ecc20_Ins
            End Get
        End Property
        Public ReadOnly Property T96_Ecc21_InsColumn() As DataColumn
            Get
                Return Me.dcT96_Ecc21_Ins
            End Get
        End Property
        Public ReadOnly Property T96c1Column() As DataColumn
            Get
                Return Me.dcT96c1
            End Get
        End Property
        Public ReadOnly Property T96c2Column() As DataColumn
            Get
                Return Me.dcT96c2
            End Get
        End Property
        Public ReadOnly Property T96c3Column() As DataColumn
            Get
                Return Me.dcT96c3
            End Get
        End Property
        Public ReadOnly Property T96c4Column() As DataColumn
            Get
                Return Me.dcT96c4
            End Get
        End Property
        Public ReadOnly Property T96c5Column() As DataColumn
            Get
                Return Me.dcT96c5
            End Get
        End Property
        ''' <summary>
        ''' T103 breaks the T92 to T96 pattern. It has one EccImpSost column and only c1 and c2, so
        ''' a loop written for the five c-columns of the earlier groups must not be applied to T103.
        ''' </summary>
        Public ReadOnly Property T103EccImpSostColumn() As DataColumn
            Get
                Return Me.dcT103EccImpSost
            End Get
        End Property
        Public ReadOnly Property T103c1Column() As DataColumn
            Get
                Return Me.dcT103c1
            End Get
        End Property
        Public ReadOnly Property T103c2Column() As DataColumn
            Get
                Return Me.dcT103c2
            End Get
        End Property
        Public ReadOnly Property T104Column() As DataColumn
            Get
                Return Me.dcT104
            End Get
        End Property
        Public ReadOnly Property T104TrustColumn() As DataColumn
            Get
                Return Me.dcT104Trust
            End Get
        End Property
        Public ReadOnly Property NumModPartRColumn() As DataColumn
            Get
                Return Me.dcNumModPartR
            End Get
        End Property
        Public ReadOnly Property RataI_ISColumn() As DataColumn
            Get
                Return Me.dcRataI_IS
            End Get
        End Property
        ''' <summary>
        ''' TotImpDaVersColumn and the Rata columns that follow are separate fields. Nothing here
        ''' computes a total from the instalments or an instalment from the total, so any relation
        ''' between their values has to be kept by the code that writes them.
        ''' </summary>
        Public ReadOnly Property TotImpDaVersColumn() As DataColumn
            Get
                Return Me.dcTotImpDaVers
            End Get
        End Property
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property
        Public ReadOnly Property RataII_2Column() As DataColumn
            Get
                Return Me.dcRataII_2
            End Get
        End Property
        Public ReadOnly Property RataIII_2Column() As DataColumn
            Get
                Return Me.dcRataIII_2
            End Get
        End Property
        Public ReadOnly Property RataI_IS_2Column() As DataColumn
            Get
                Return Me.dcRataI_IS_2
            End Get
        End Property
        Public ReadOnly Property RataII_2_2Column() As DataColumn
            Get
                Return Me.dcRataII_2_2
            End Get
        End Property
        Public ReadOnly Property RataIII_2_2Column() As DataColumn
            Get
                Return Me.dcRataIII_2_2
            End Get
        End Property
        Public ReadOnly Property NumModCryptoColumn() As DataColumn
            Get
                Return Me.dcNumModCrypto
            End Get
        End Property
        ''' <summary>
        ''' TotImpDaVers_VIII and the three Rata..._VIII columns repeat the names of TotImpDaVers,
        ''' RataI_IS, RataII_2 and RataIII_2 with a suffix. The _2 columns do the same for the Rata
        ''' names. Each is its own column, so filling one set leaves the other sets as they were.
        ''' </summary>
        Public ReadOnly Property TotImpDaVers_VIIIColumn() As DataColumn
            Get
                Return Me.dcTotImpDaVers_VIII
            End Get
        End Property
        Public ReadOnly Property RataI_IS_VIIIColumn() As DataColumn
            Get
                Return Me.dcRataI_IS_VIII
            End Get
        End Property
        Public ReadOnly Property RataII_2_VIIIColumn() As DataColumn
            Get
                Return Me.dcRataII_2_VIII
            End Get
        End Property
        Public ReadOnly Property RataIII_2_VIIIColumn() As DataColumn
            Get
                Return Me.dcRataIII_2_VIII
            End Get
        End Property
        ''' <summary>
        ''' FindByKey passes its Sys_NumArc argument as the third key value, after ChiavePadre and
        ''' ChiaveCustom. A row whose Sys_NumArc is changed is from then on found only under the new
        ''' value.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        ''' <summary>
        ''' Sys_Identity and Sys_NumDic are not among the three values FindByKey passes. A row
        ''' cannot be located by either of them through FindByKey, so a lookup on them needs
        ''' DataTable.Select or a loop over the rows.
        ''' </summary>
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
#End Region

        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count also includes rows that were marked deleted but not yet accepted.
                ' Reading a field of such a row throws.
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Being Default, this property lets callers write table(i) rather than table.Item(i). For
        ''' an empty table Count is 0, so even table(0) throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_109Row
            Get
                ' The index is zero-based and is passed straight to Rows, so an index outside 0 to
                ' Count - 1 throws.
                Return CType(Me.Rows(index), _760_109Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable

            ' The cast holds because the base Clone builds the copy as an instance of this same
            ' table type. The copy has the same columns and no rows.
            Dim cln As _760_109DataTable = CType(MyBase.Clone(), _760_109DataTable)

            ' MyBase.Clone copies only the schema into a new table of this type. InitVars is then
            ' called on the copy so bridator column fields are set up for the copy itself, before any
            ' property of the copy is read.
            cln.InitVars()

            ' The override must keep the DataTable return type. Callers that want the typed column
            ' properties of the copy therefore cast the result back to _760_109DataTable.
            Return cln

        End Function

        ''' <summary>
        ''' With the primary key in place, fill ChiavePadre, ChiaveCustom and Sys_NumArc before
        ''' passing the row to Add_760_109Row. A key column left null is refused when the row is
        ''' added, and until added the row cannot be reached by FindByKey.
        ''' </summary>
        Public Function New_760_109Row() As _760_109Row

            ' The new row is detached. It is not counted by Count, not enumerated and not found by
            ' FindByKey until it is passed to Add_760_109Row.
            Return CType(Me.NewRow(), _760_109Row)

        End Function

        ''' <summary>
        ''' The row must currently belong to this table's Rows. Passing a row from another table, or
        ''' one already removed, makes Rows.Remove throw rather than do nothing.
        ''' </summary>
        Public Sub Remove_760_109Row(ByVal row As _760_109Row)

            ' Rows.Remove takes the row out of the collection immediately, without leaving it in
            ' the Deleted state. An adapter update therefore has no deletion to send for it.
            Me.Rows.Remove(row)

        End Sub

        Public Sub Add_760_109Row(ByVal row As _760_109Row)

            ' The row must come from this table's New_760_109Row and must not already be in a
            ' table, or Rows.Add throws. With the primary key in place, a duplicate key throws as
            ' well.
            Me.Rows.Add(row)

        End Sub

        ' Serve per il FOR EACH
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' This enumerates the underlying DataRowCollection, so adding or removing rows inside
            ' the loop throws. Each item can be cast to _760_109Row, for the reason given at
            ' NewRowFromBuilder.
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' Every row created by NewRow comes from here. That is what lets Item, FindByKey and
            ' New_760_109Row cast rows to _760_109Row without failing.
            Return New _760_109Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' This must name the same type that NewRowFromBuilder builds, or the table's row type
            ' and bridator actual rows would disagree.
            Return GetType(_760_109Row)
        End Function

        ''' <summary>
        ''' The three strings are matched according to the table's CaseSensitive setting. When it is
        ''' False, FindByKey("a", "b", "c") can return a row stored with "A", "B", "C". The result
        ''' is cast to _760_109Row, which holds for the reason given at NewRowFromBuilder.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_109Row
            ' The values must follow the order of the table's primary key columns: ChiavePadre,
            ' ChiaveCustom, then Sys_NumArc. Rows.Find returns Nothing when no row matches, so
            ' callers must test for Nothing. It throws if the table has no primary key set.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_109Row)
        End Function

    End Class

    <DebuggerStepThrough()> _
    Partial Public Class _760_109Row
        Inherits DataRowBase

        ''' <summary>
        ''' Friend means only code in this assembly, such as NewRowFromBuilder, can build rows. Code
        ''' outside it gets rows through New_760_109Row.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor takes the builder that ties the row to its table. Me.Table is
            ' read only after this call, so the cached reference below is the row's real owner.
            MyBase.New(rb)
            ' The owning table is cached here because every field accessor below goes through it.
            ' This cast holds because NewRowFromBuilder is the only place shown that builds this
            ' row type.
            Me.dt760_109 = CType(Me.Table, _760_109DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Each accessor looks up the same column twice on the cached table: once to read
                ' the cell through the row's indexer, once for its name. Because the column comes
                ' from the row's own table, the indexer's check that the column belongs to this
                ' table passes.
                Return Me.GetFieldString(Me(Me.dt760_109.FLAGColumn), Me.dt760_109.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Every setter passes the column name along with the cell. GetFieldString and
                ' SetField are given both the value and the name for each access.
                Me.SetField(Me(Me.dt760_109.FLAGColumn), Value, Me.dt760_109.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                ' DatVar is typed as String, so the value goes through GetFieldString unparsed.
                ' Any caller that needs it as another type has to convert the text itself.
                Return Me.GetFieldString(Me(Me.dt760_109.DatVarColumn), Me.dt760_109.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_109.DatVarColumn), Value, Me.dt760_109.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                ' OraVar follows the same String pattern as DatVar. The two are separate columns,
                ' and writing one leaves the other unchanged.
                Return Me.GetFieldString(Me(Me.dt760_109.OraVarColumn), Me.dt760_109.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_109.OraVarColumn), Value, Me.dt760_109.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                ' FlagEdit and FLAG are distinct columns, each read with GetFieldString and
                ' written with SetField with no check on the text, unlike the Calc_T setter.
                Return Me.GetFieldString(Me(Me.dt760_109.FlagEditColumn), Me.dt760_109.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_109.FlagEditColumn), Value, Me.dt760_109.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadre() As String
            Get
                ' ChiavePadre is the first value FindByKey passes. Changing it on a row already in
                ' the table changes the key under which that row is found. With the primary key in
                ' place, a change that repeats another row's full key of ChiavePadre, ChiaveCustom
                ' and Sys_NumArc can be refused by the table's constraint.
                Return Me.GetFieldString(Me(Me.dt760_109.ChiavePadreColumn), Me.dt760_109.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_109.ChiavePadreColumn), Value, Me.dt760_109.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                ' ChiaveCustom is the second value FindByKey passes. It follows the same rules as
                ' ChiavePadre: a change moves the row to a new key, and a change that duplicates
                ' another row's full key can be refused.
                Return Me.GetFieldString(Me(Me.dt760_109.ChiaveCustomColumn), Me.dt760_109.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_109.ChiaveCustomColumn), Value, Me.dt760_109.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property Calc_T() As Short
            Get
                ' The getter applies no check. A value stored in this column other than through
                ' the setter below, for example by loading data, is returned unchanged, even if it
                ' is not 0 or 1.
                Return Me.GetFieldShort(Me(Me.dt760_109.Calc_TColumn), Me.dt760_109.Calc_TColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Only 0 and 1 pass this check. Value.ToString is searched for as a substring of
                ' "0|1", so 1 gives "1" and is accepted, while 2 gives "2" and -1 gives "-1" and
                ' are rejected. Any text added to this list must not make other numbers' text
                ' match by accident.
                Select Case "0|1".Contains(Value.ToString)
                    Case True
                        ' This branch is reached only for 0 and 1. For example, 10 gives "10",
                        ' which does not occur in "0|1", so it goes to the message branch. After a
                        ' successful set through this property the stored Short is therefore
                        ' always 0 or 1.
                        Me.SetField(Me(Me.dt760_109.Calc_TColumn), Value, Me.dt760_109.Calc_TColumn.ColumnName)
                    ' A rejected value only shows a message box. No exception reaches the caller,
                    ' and the field keeps bridator previous value, so the caller cannot tell that the
                    ' assignment was ignored.
                    Case Else
                        ' String.Format places the rejected number where {0} stands. For Value 5,
                        ' the message names 5 and the column Calc_T. The text is fixed except for
                        ' that number.
                        MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_T della tabella 760_109", Value.ToString))
                End Select
            End Set
        End Property
        Public Property ForzaDati() As String
            Get
                ' ForzaDati is a String column written without the kind of check Calc_T applies.
                ' Any text given to the setter is passed on to SetField as it is.
                Return Me.GetFieldString(Me(Me.dt760_109.ForzaDatiColumn), Me.dt760_109.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_109.ForzaDatiColumn), Value, Me.dt760_109.ForzaDatiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' T1DiCui is overloaded by parameter. Without an argument the property reads and writes.
        ''' With a Boolean it only reads. Visual Basic picks the overload from whether an argument
        ''' is given, so T1DiCui(True) reaches the read-only form.
        ''' </summary>
        Public Property T1DiCui() As Long
            Get
                ' The plain getter always passes False as the third argument. The parameterised
                ' overload below is the only way to pass True.
                Return Me.GetFieldlong(Me(Me.dt760_109.T1DiCuiColumn), Me.dt760_109.T1DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter applies no range check. A negative Long is handed to SetField as
                ' given, and the bolNegative switch exists only on the reading side.
                Me.SetField(Me(Me.dt760_109.T1DiCuiColumn), Value, Me.dt760_109.T1DiCuiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is read-only and reads the same column as the plain T1DiCui property, forwarding
        ''' bolNegative to GetFieldlong. The value is written only through the plain property's
        ''' setter.
        ''' </summary>
        Public ReadOnly Property T1DiCui(ByVal bolNegative As Boolean) As Long
            Get
                ' For any stored value, T1DiCui and T1DiCui(False) return the same result, because
                ' both make the identical GetFieldlong call.
                Return Me.GetFieldlong(Me(Me.dt760_109.T1DiCuiColumn), Me.dt760_109.T1DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property T1() As Long
            Get
                ' T1 uses the same pair of accessors as T1DiCui on a different column. The
                ' no-argument getter fixes the third GetFieldlong argument at False.
                Return Me.GetFieldlong(Me(Me.dt760_109.T1Column), Me.dt760_109.T1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As with T1DiCui, the Long is stored unchecked. Only the read path can pass True
                ' for bolNegative.
                Me.SetField(Me(Me.dt760_109.T1Column), Value, Me.dt760_109.T1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This reads the same column as T1, forwarding bolNegative to GetFieldlong. The plain T1
        ''' getter is the same call with False.
        ''' </summary>
        Public ReadOnly Property T1(ByVal bolNegative As Boolean) As Long
            Get
                ' T1(False) and the plain T1 getter give the same value, because both pass False
                ' to GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_109.T1Column), Me.dt760_109.T1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property T2DiCui() As Long
            Get
                ' T2DiCui repeats the T1 pattern: a read-write property that passes False, plus a
                ' read-only overload that forwards the caller's flag.
                Return Me.GetFieldlong(Me(Me.dt760_109.T2DiCuiColumn), Me.dt760_109.T2DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter writes the Long as given, with no check and no use of bolNegative.
                Me.SetField(Me(Me.dt760_109.T2DiCuiColumn), Value, Me.dt760_109.T2DiCuiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This reads the same column as T2DiCui, forwarding bolNegative to GetFieldlong. The plain
        ''' T2DiCui getter is the same call with False.
        ''' </summary>
        Public ReadOnly Property T2DiCui(ByVal bolNegative As Boolean) As Long
            Get
                ' For a given stored value, T2DiCui(False) returns the same as the plain T2DiCui
                ' getter, because the calls are identical.
                Return Me.GetFieldlong(Me(Me.dt760_109.T2DiCuiColumn), Me.dt760_109.T2DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property T2CostoRid() As String
            Get
                ' T2CostoRid is read as a String through GetFieldString, so unlike T2DiCui it has
                ' no bolNegative overload. Any numeric handling of its text falls to the caller.
                Return Me.GetFieldString(Me(Me.dt760_109.T2CostoRidColumn), Me.dt760_109.T2CostoRidColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_109.T2CostoRidColumn), Value, Me.dt760_109.T2CostoRidColumn.ColumnName)
            End Set
        End Property
        Public Property T2CostoAff() As String
            Get
                ' T2CostoAff is a String column like T2CostoRid and has no read-only overload. It
                ' is separate from T22CostoAffColumn on the table, so writing one does not change
                ' the other.
                Return Me.GetFieldString(Me(Me.dt760_109.T2CostoAffColumn), Me.dt760_109.T2CostoAffColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_109.T2CostoAffColumn), Value, Me.dt760_109.T2CostoAffColumn.ColumnName)
            End Set
        End Property

#Region " Readonly Property Calcolati "

#End Region

    End Class

End Class
