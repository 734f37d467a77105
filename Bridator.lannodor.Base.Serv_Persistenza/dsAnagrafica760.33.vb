' Defines part of a typed data set for table 760_100, made of two classes. The first is a
' DataTable subclass that exposes its columns as DataColumn properties and manages typed rows. The
' second is a row class whose properties read and write single fields through helpers from the
' framework base row. The table overrides GetRowType and NewRowFromBuilder, so the rows it creates
' through New_760_100Row, NewRow or loading are _760_100Row objects. Each row's constructor caches
' its owning table as dt760_100, and every row property goes through that cached table to reach
' its column. FindByKey looks rows up through the primary key, which it expects to be three
' columns in the order ChiavePadre, ChiaveCustom, Sys_NumArc, while three Short flags accept only
' 0 or 1.
Option Strict Off
Option Explicit On

Imports System.Data

Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_100DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each Column property in this table returns the DataColumn object kept in its field, not
        ''' a value from any row. That object is the handle callers use to index a row, as in
        ''' row(column), to build DataView sorts or filters, or to read ColumnName. The field is
        ''' read at call time, so the property returns whatever that field holds when it is called.
        ''' </summary>
        Public ReadOnly Property NumE_L4Column() As DataColumn
            Get
                Return dcNumE_L4
            End Get
        End Property

        Public ReadOnly Property NumE_MColumn() As DataColumn
            Get
                Return dcNumE_M
            End Get
        End Property

        Public ReadOnly Property NumE_MSezIIColumn() As DataColumn
            Get
                Return dcNumE_MSezII
            End Get
        End Property

        Public ReadOnly Property NumE_MSezIIIColumn() As DataColumn
            Get
                Return dcNumE_MSezIII
            End Get
        End Property

        Public ReadOnly Property NumE_QColumn() As DataColumn
            Get
                Return dcNumE_Q
            End Get
        End Property

        Public ReadOnly Property NumE_QSezIIIColumn() As DataColumn
            Get
                Return dcNumE_QSezIII
            End Get
        End Property

        Public ReadOnly Property NumE_QSezXXVColumn() As DataColumn
            Get
                Return dcNumE_QSezXXV
            End Get
        End Property

        Public ReadOnly Property NumE_UColumn() As DataColumn
            Get
                Return dcNumE_U
            End Get
        End Property

        Public ReadOnly Property NumE_USezIColumn() As DataColumn
            Get
                Return dcNumE_USezI
            End Get
        End Property

        Public ReadOnly Property NumE_USezIV_TitEffColumn() As DataColumn
            Get
                Return dcNumE_USezIV_TitEff
            End Get
        End Property

        Public ReadOnly Property NumE_USezIV_CumuloColumn() As DataColumn
            Get
                Return dcNumE_USezIV_Cumulo
            End Get
        End Property

        Public ReadOnly Property NumE_USezVIAColumn() As DataColumn
            Get
                Return dcNumE_USezVIA
            End Get
        End Property

        Public ReadOnly Property NumE_USezVIBColumn() As DataColumn
            Get
                Return dcNumE_USezVIB
            End Get
        End Property

        Public ReadOnly Property NumE_USezVIC_3Column() As DataColumn
            Get
                Return dcNumE_USezVIC_3
            End Get
        End Property

        Public ReadOnly Property NumE_USezVIC_4Column() As DataColumn
            Get
                Return dcNumE_USezVIC_4
            End Get
        End Property

        Public ReadOnly Property NumE_USezVIC_5Column() As DataColumn
            Get
                Return dcNumE_USezVIC_5
            End Get
        End Property

        Public ReadOnly Property NumE_TColumn() As DataColumn
            Get
                Return dcNumE_T
            End Get
        End Property

        Public ReadOnly Property NumE_TSezIIIColumn() As DataColumn
            Get
                Return dcNumE_TSezIII
            End Get
        End Property

        Public ReadOnly Property NumE_TSezPartColumn() As DataColumn
            Get
                Return dcNumE_TSezPart
            End Get
        End Property

        Public ReadOnly Property NumE_T8Column() As DataColumn
            Get
                Return dcNumE_T8
            End Get
        End Property

        Public ReadOnly Property NumE_KColumn() As DataColumn
            Get
                Return dcNumE_K
            End Get
        End Property

        Public ReadOnly Property NumE_OColumn() As DataColumn
            Get
                Return dcNumE_O
            End Get
        End Property

        Public ReadOnly Property NumE_SColumn() As DataColumn
            Get
                Return dcNumE_S
            End Get
        End Property

        Public ReadOnly Property NumE_S_CFCFColumn() As DataColumn
            Get
                Return dcNumE_S_CFCF
            End Get
        End Property

        Public ReadOnly Property NumE_S_CFCGColumn() As DataColumn
            Get
                Return dcNumE_S_CFCG
            End Get
        End Property

        Public ReadOnly Property NumE_S_AccCedRFColumn() As DataColumn
            Get
                Return dcNumE_S_AccCedRF
            End Get
        End Property

        Public ReadOnly Property NumE_S_AccCedRGColumn() As DataColumn
            Get
                Return dcNumE_S_AccCedRG
            End Get
        End Property

        Public ReadOnly Property NumE_S_AccCedRHColumn() As DataColumn
            Get
                Return dcNumE_S_AccCedRH
            End Get
        End Property

        Public ReadOnly Property NumE_S_RC_QuaColumn() As DataColumn
            Get
                Return dcNumE_S_RC_Qua
            End Get
        End Property

        Public ReadOnly Property NumE_S_RCColumn() As DataColumn
            Get
                Return dcNumE_S_RC
            End Get
        End Property

        Public ReadOnly Property NumE_S_RD_QuaColumn() As DataColumn
            Get
                Return dcNumE_S_RD_Qua
            End Get
        End Property

        Public ReadOnly Property NumE_S_RDColumn() As DataColumn
            Get
                Return dcNumE_S_RD
            End Get
        End Property

        Public ReadOnly Property NumE_S_RE_QuaColumn() As DataColumn
            Get
                Return dcNumE_S_RE_Qua
            End Get
        End Property

        Public ReadOnly Property NumE_S_REColumn() As DataColumn
            Get
                Return dcNumE_S_RE
            End Get
        End Property

        Public ReadOnly Property NumE_S_RHColumn() As DataColumn
            Get
                Return dcNumE_S_RH
            End Get
        End Property

        Public ReadOnly Property NumE_S_RF_QuaColumn() As DataColumn
            Get
                Return dcNumE_S_RF_Qua
            End Get
        End Property

        Public ReadOnly Property NumE_S_RFColumn() As DataColumn
            Get
                Return dcNumE_S_RF
            End Get
        End Property

        Public ReadOnly Property NumE_S_RG_QuaColumn() As DataColumn
            Get
                Return dcNumE_S_RG_Qua
            End Get
        End Property

        Public ReadOnly Property NumE_S_RGColumn() As DataColumn
            Get
                Return dcNumE_S_RG
            End Get
        End Property

        Public ReadOnly Property NumE_S_RN_QuaColumn() As DataColumn
            Get
                Return dcNumE_S_RN_Qua
            End Get
        End Property

        Public ReadOnly Property NumE_S_RNColumn() As DataColumn
            Get
                Return dcNumE_S_RN
            End Get
        End Property

        Public ReadOnly Property NumE_S_EnergiaColumn() As DataColumn
            Get
                Return dcNumE_S_Energia
            End Get
        End Property

        Public ReadOnly Property NumE_S_EstremiColumn() As DataColumn
            Get
                Return dcNumE_S_Estremi
            End Get
        End Property

        Public ReadOnly Property NumE_S_AbruzzoColumn() As DataColumn
            Get
                Return dcNumE_S_Abruzzo
            End Get
        End Property

        Public ReadOnly Property NumE_S_SocCollColumn() As DataColumn
            Get
                Return dcNumE_S_SocColl
            End Get
        End Property

        ''' <summary>
        ''' Several suffixes appear twice, once with NumS_ and once with NumE_ (ZES, S401, S402,
        ''' S420, S421, S462, S490, S521, S530). Each is a separate column with its own field, so
        ''' code that reads or clears one of a pair leaves the other untouched.
        ''' </summary>
        Public ReadOnly Property NumS_ZFUColumn() As DataColumn
            Get
                Return dcNumS_ZFU
            End Get
        End Property

        Public ReadOnly Property NumS_ZESColumn() As DataColumn
            Get
                Return dcNumS_ZES
            End Get
        End Property

        Public ReadOnly Property NumE_ZESColumn() As DataColumn
            Get
                Return dcNumE_ZES
            End Get
        End Property

        Public ReadOnly Property NumE_S_CanoneRAIColumn() As DataColumn
            Get
                Return dcNumE_S_CanoneRAI
            End Get
        End Property

        Public ReadOnly Property NumE_S_consorziColumn() As DataColumn
            Get
                Return dcNumE_S_consorzi
            End Get
        End Property

        Public ReadOnly Property NumE_S_ACEColumn() As DataColumn
            Get
                Return dcNumE_S_ACE
            End Get
        End Property

        Public ReadOnly Property NumE_S150Column() As DataColumn
            Get
                Return dcNumE_S150
            End Get
        End Property

        Public ReadOnly Property NumE_S153Column() As DataColumn
            Get
                Return dcNumE_S153
            End Get
        End Property

        Public ReadOnly Property NumE_S155Column() As DataColumn
            Get
                Return dcNumE_S155
            End Get
        End Property

        Public ReadOnly Property NumE_S160Column() As DataColumn
            Get
                Return dcNumE_S160
            End Get
        End Property

        Public ReadOnly Property NumE_ErrContColumn() As DataColumn
            Get
                Return dcNumE_ErrCont
            End Get
        End Property

        Public ReadOnly Property NumE_WColumn() As DataColumn
            Get
                Return dcNumE_W
            End Get
        End Property

        Public ReadOnly Property NumE_ZColumn() As DataColumn
            Get
                Return dcNumE_Z
            End Get
        End Property

        Public ReadOnly Property NumE_ACColumn() As DataColumn
            Get
                Return dcNumE_AC
            End Get
        End Property

        Public ReadOnly Property NumE_FCColumn() As DataColumn
            Get
                Return dcNumE_FC
            End Get
        End Property

        Public ReadOnly Property NumE_DIColumn() As DataColumn
            Get
                Return dcNumE_DI
            End Get
        End Property

        Public ReadOnly Property NumE_IrapColumn() As DataColumn
            Get
                Return dcNumE_Irap
            End Get
        End Property

        Public ReadOnly Property NumE_Irap_5Column() As DataColumn
            Get
                Return dcNumE_Irap_5
            End Get
        End Property

        Public ReadOnly Property NumE_Irap_6Column() As DataColumn
            Get
                Return dcNumE_Irap_6
            End Get
        End Property

        Public ReadOnly Property NumE_Irap_7Column() As DataColumn
            Get
                Return dcNumE_Irap_7
            End Get
        End Property

        Public ReadOnly Property NumE_Irap_8Column() As DataColumn
            Get
                Return dcNumE_Irap_8
            End Get
        End Property

        Public ReadOnly Property NumE_Irap_FunzColumn() As DataColumn
            Get
                Return dcNumE_Irap_Funz
            End Get
        End Property

        Public ReadOnly Property NumE_Irap_PubbColumn() As DataColumn
            Get
                Return dcNumE_Irap_Pubb
            End Get
        End Property

        Public ReadOnly Property NumE_Irap_SezVColumn() As DataColumn
            Get
                Return dcNumE_Irap_SezV
            End Get
        End Property

        Public ReadOnly Property NumE_IrapISColumn() As DataColumn
            Get
                Return dcNumE_IrapIS
            End Get
        End Property

        Public ReadOnly Property NumE_IrapIKColumn() As DataColumn
            Get
                Return dcNumE_IrapIK
            End Get
        End Property

        Public ReadOnly Property NumE_IrapIRColumn() As DataColumn
            Get
                Return dcNumE_IrapIR
            End Get
        End Property

        Public ReadOnly Property NumE_IrapIR_AmmColumn() As DataColumn
            Get
                Return dcNumE_IrapIR_Amm
            End Get
        End Property

        Public ReadOnly Property NumE_IrapIS_AmmColumn() As DataColumn
            Get
                Return dcNumE_IrapIS_Amm
            End Get
        End Property

        Public ReadOnly Property NumE_IrapIR_FunzColumn() As DataColumn
            Get
                Return dcNumE_IrapIR_Funz
            End Get
        End Property

        Public ReadOnly Property NumE_TRColumn() As DataColumn
            Get
                Return dcNumE_TR
            End Get
        End Property

        Public ReadOnly Property NumE_OPColumn() As DataColumn
            Get
                Return dcNumE_OP
            End Get
        End Property

        Public ReadOnly Property NumE_CEColumn() As DataColumn
            Get
                Return dcNumE_CE
            End Get
        End Property

        Public ReadOnly Property NumE_CESezIColumn() As DataColumn
            Get
                Return dcNumE_CESezI
            End Get
        End Property

        Public ReadOnly Property NumE_CESezI_BColumn() As DataColumn
            Get
                Return dcNumE_CESezI_B
            End Get
        End Property

        Public ReadOnly Property NumE_CESezIIColumn() As DataColumn
            Get
                Return dcNumE_CESezII
            End Get
        End Property

        Public ReadOnly Property NumE_CESezII_BColumn() As DataColumn
            Get
                Return dcNumE_CESezII_B
            End Get
        End Property

        Public ReadOnly Property NumE_CESezII_CColumn() As DataColumn
            Get
                Return dcNumE_CESezII_C
            End Get
        End Property

        Public ReadOnly Property NumE_PNColumn() As DataColumn
            Get
                Return dcNumE_PN
            End Get
        End Property

        Public ReadOnly Property NumE_PNSezIVColumn() As DataColumn
            Get
                Return dcNumE_PNSezIV
            End Get
        End Property

        Public ReadOnly Property NumE_PNSezVColumn() As DataColumn
            Get
                Return dcNumE_PNSezV
            End Get
        End Property

        Public ReadOnly Property NumE_PNSezVIColumn() As DataColumn
            Get
                Return dcNumE_PNSezVI
            End Get
        End Property

        Public ReadOnly Property NumE_PNSezVIIColumn() As DataColumn
            Get
                Return dcNumE_PNSezVII
            End Get
        End Property

        ''' <summary>
        ''' From here some names put the letter before Num (E_NumTer, S_NumRH_I) instead of after
        ''' it. Each property still maps to exactly one field, and anything that looks a column up
        ''' by name must use the spelling as it stands.
        ''' </summary>
        Public ReadOnly Property E_NumTerColumn() As DataColumn
            Get
                Return dcE_NumTer
            End Get
        End Property

        Public ReadOnly Property E_NumFabColumn() As DataColumn
            Get
                Return dcE_NumFab
            End Get
        End Property

        Public ReadOnly Property NumS_RXColumn() As DataColumn
            Get
                Return dcNumS_RX
            End Get
        End Property

        Public ReadOnly Property S_NumRH_IColumn() As DataColumn
            Get
                Return dcS_NumRH_I
            End Get
        End Property

        Public ReadOnly Property S_NumRH_IIColumn() As DataColumn
            Get
                Return dcS_NumRH_II
            End Get
        End Property

        Public ReadOnly Property S_NumRL_IIColumn() As DataColumn
            Get
                Return dcS_NumRL_II
            End Get
        End Property

        Public ReadOnly Property S_NumRM_IColumn() As DataColumn
            Get
                Return dcS_NumRM_I
            End Get
        End Property

        Public ReadOnly Property S_NumRM_IIIColumn() As DataColumn
            Get
                Return dcS_NumRM_III
            End Get
        End Property

        Public ReadOnly Property S_NumROColumn() As DataColumn
            Get
                Return dcS_NumRO
            End Get
        End Property

        Public ReadOnly Property S_NumSociColumn() As DataColumn
            Get
                Return dcS_NumSoci
            End Get
        End Property

        Public ReadOnly Property NumE_XColumn() As DataColumn
            Get
                Return dcNumE_X
            End Get
        End Property

        Public ReadOnly Property E_NumRH_IColumn() As DataColumn
            Get
                Return dcE_NumRH_I
            End Get
        End Property

        Public ReadOnly Property E_NumRH_IIColumn() As DataColumn
            Get
                Return dcE_NumRH_II
            End Get
        End Property

        Public ReadOnly Property E_NumRM_I_13Column() As DataColumn
            Get
                Return dcE_NumRM_I_13
            End Get
        End Property

        Public ReadOnly Property E_NumRM_IIColumn() As DataColumn
            Get
                Return dcE_NumRM_II
            End Get
        End Property

        Public ReadOnly Property E_NumRM_IIIColumn() As DataColumn
            Get
                Return dcE_NumRM_III
            End Get
        End Property

        Public ReadOnly Property E_NumROColumn() As DataColumn
            Get
                Return dcE_NumRO
            End Get
        End Property

        Public ReadOnly Property E_NumRWColumn() As DataColumn
            Get
                Return dcE_NumRW
            End Get
        End Property

        Public ReadOnly Property E_NumRL_IIColumn() As DataColumn
            Get
                Return dcE_NumRL_II
            End Get
        End Property

        Public ReadOnly Property S_NumRighiXSezIIColumn() As DataColumn
            Get
                Return dcS_NumRighiXSezII
            End Get
        End Property

        Public ReadOnly Property E_NumRighiXSezIIColumn() As DataColumn
            Get
                Return dcE_NumRighiXSezII
            End Get
        End Property

        Public ReadOnly Property S_NumRighiXSezIVColumn() As DataColumn
            Get
                Return dcS_NumRighiXSezIV
            End Get
        End Property

        Public ReadOnly Property E_NumRighiXSezIVColumn() As DataColumn
            Get
                Return dcE_NumRighiXSezIV
            End Get
        End Property

        Public ReadOnly Property E_NumRighiRAContColumn() As DataColumn
            Get
                Return dcE_NumRighiRACont
            End Get
        End Property

        Public ReadOnly Property E_NumRighiRBContColumn() As DataColumn
            Get
                Return dcE_NumRighiRBCont
            End Get
        End Property

        ''' <summary>
        ''' NumE_MSezI is declared far from NumE_MSezII and NumE_MSezIII. The order of these
        ''' properties has no effect on column order in the table, which is fixed by the order in
        ''' which columns are added to Columns.
        ''' </summary>
        Public ReadOnly Property NumE_MSezIColumn() As DataColumn
            Get
                Return dcNumE_MSezI
            End Get
        End Property

        Public ReadOnly Property E_NumRM_I_4Column() As DataColumn
            Get
                Return dcE_NumRM_I_4
            End Get
        End Property

        Public ReadOnly Property NumS_S401Column() As DataColumn
            Get
                Return dcNumS_S401
            End Get
        End Property

        Public ReadOnly Property NumE_S401Column() As DataColumn
            Get
                Return dcNumE_S401
            End Get
        End Property

        Public ReadOnly Property NumS_S402Column() As DataColumn
            Get
                Return dcNumS_S402
            End Get
        End Property

        Public ReadOnly Property NumE_S402Column() As DataColumn
            Get
                Return dcNumE_S402
            End Get
        End Property

        ''' <summary>
        ''' DatVarRXdaF24 and OraVarRXdaF24 are exposed as two unrelated columns, like
        ''' DatVarAccRidPrev and OraVarAccRidPrev below. Nothing in this class keeps either pair in
        ''' step, so a caller that writes one must write its partner itself.
        ''' </summary>
        Public ReadOnly Property DatVarRXdaF24Column() As DataColumn
            Get
                Return dcDatVarRXdaF24
            End Get
        End Property

        Public ReadOnly Property OraVarRXdaF24Column() As DataColumn
            Get
                Return dcOraVarRXdaF24
            End Get
        End Property

        Public ReadOnly Property NumS_S420Column() As DataColumn
            Get
                Return dcNumS_S420
            End Get
        End Property

        Public ReadOnly Property NumS_S421Column() As DataColumn
            Get
                Return dcNumS_S421
            End Get
        End Property

        Public ReadOnly Property NumE_S420Column() As DataColumn
            Get
                Return dcNumE_S420
            End Get
        End Property

        Public ReadOnly Property NumE_S421Column() As DataColumn
            Get
                Return dcNumE_S421
            End Get
        End Property

        Public ReadOnly Property NumM_CS26Column() As DataColumn
            Get
                Return dcNumM_CS26
            End Get
        End Property

        Public ReadOnly Property NumS_S462Column() As DataColumn
            Get
                Return dcNumS_S462
            End Get
        End Property

        Public ReadOnly Property NumE_S462Column() As DataColumn
            Get
                Return dcNumE_S462
            End Get
        End Property

        Public ReadOnly Property DatVarAccRidPrevColumn() As DataColumn
            Get
                Return dcDatVarAccRidPrev
            End Get
        End Property

        Public ReadOnly Property OraVarAccRidPrevColumn() As DataColumn
            Get
                Return dcOraVarAccRidPrev
            End Get
        End Property

        Public ReadOnly Property NumS_S490Column() As DataColumn
            Get
                Return dcNumS_S490
            End Get
        End Property

        Public ReadOnly Property NumE_S490Column() As DataColumn
            Get
                Return dcNumE_S490
            End Get
        End Property

        Public ReadOnly Property NumS_S521Column() As DataColumn
            Get
                Return dcNumS_S521
            End Get
        End Property

        Public ReadOnly Property NumS_S530Column() As DataColumn
            Get
                Return dcNumS_S530
            End Get
        End Property

        Public ReadOnly Property NumE_S521Column() As DataColumn
            Get
                Return dcNumE_S521
            End Get
        End Property

        Public ReadOnly Property NumE_S530Column() As DataColumn
            Get
                Return dcNumE_S530
            End Get
        End Property

        ''' <summary>
        ''' FindByKey passes bridator value for this column as the third part of the three-part key.
        ''' Changing this column's type or meaning changes what FindByKey can find.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' Sys_Identity is not one of the three values FindByKey searches on, so a row cannot be
        ''' located by it through that method. A lookup on this column needs Select or a loop over
        ''' the rows.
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

        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted that have not been
        ''' accepted yet, so it can exceed the number of live rows. Valid indexes for Item run from
        ''' 0 to Count - 1; for example, with Count = 3 the indexes are 0, 1 and 2.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Item is the default property, so table(i) returns a typed row without a cast at the call
        ''' site. The CType cannot fail for rows this table built itself, because NewRowFromBuilder
        ''' below creates only _760_100Row instances.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_100Row
            Get
                ' A negative index, or one at or past Count, throws IndexOutOfRangeException. A
                ' row marked Deleted is still returned, and reading bridator current values then throws
                ' DeletedRowInaccessibleException.
                Return CType(Me.Rows(index), _760_100Row)
            End Get
        End Property

        ''' <summary>
        ''' Returns an empty copy of the table's structure, with the same columns, keys and
        ''' constraints and no rows. Callers get a DataTable back and cast it to _760_100DataTable
        ''' when they need the typed members.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' The cast assumes the base Clone produced an instance of this same class. If it
            ' produced a plain DataTable instead, the CType would throw InvalidCastException
            ' before InitVars runs.
            Dim cln As _760_100DataTable = CType(MyBase.Clone, _760_100DataTable)
            ' InitVars runs on the new copy, not on the original, so whatever it sets up belongs
            ' to the clone. Without this step the clone would skip that setup, even though its
            ' schema has already been copied.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, so the cast succeeds. The row starts
        ''' detached: it is not in Rows, Count does not include it, and FindByKey cannot find it
        ''' until Add_760_100Row is called.
        ''' </summary>
        Public Function New_760_100Row() As _760_100Row
            Return CType(Me.NewRow, _760_100Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of only marking it Deleted.
        ''' As a result, no pending delete is left for a later update to send to the data store;
        ''' calling Delete on the row keeps that pending change.
        ''' </summary>
        Public Sub Remove_760_100Row(ByVal row As _760_100Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add throws if the row already belongs to a table. It also throws
        ''' ConstraintException when the row's three key values match those of a row already
        ''' present. After a successful add the row counts in Count and can be reached through Item
        ''' and FindByKey.
        ''' </summary>
        Public Sub Add_760_100Row(ByVal row As _760_100Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the untyped DataRow objects from Rows, in collection order and including rows
        ''' marked Deleted. A For Each that declares its loop variable as _760_100Row depends on the
        ''' conversion that Option Strict Off allows.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it needs a new row, whether from NewRow, from loading or
        ''' from merging. Returning the typed row here is what lets every cast to _760_100Row in
        ''' this file succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_100Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row class this table holds. It must name the same class that
        ''' NewRowFromBuilder creates, or typed casts of rows built by the framework would fail.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_100Row)
        End Function

        ''' <summary>
        ''' Rows.Find matches the array position by position against the primary-key columns. It
        ''' returns Nothing when no row matches and throws MissingPrimaryKeyException if the table
        ''' has no primary key. For example, FindByKey("A", "B", "1") finds only the row whose key
        ''' columns hold A, B and 1 in that order; swapping the first two arguments searches for a
        ''' different key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_100Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_100Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _760_100Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Friend means only code in this assembly can build a row this way, and in practice that
        ''' is NewRowFromBuilder above. Callers outside the assembly get rows through
        ''' New_760_100Row.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table once, so each property below can reach its column without
            ' casting Me.Table again. If the builder belonged to a table of another type, this
            ' CType would throw and the row would never be created.
            dt760_100 = CType(Me.Table, _760_100DataTable)
        End Sub

        ''' <summary>
        ''' Each getter passes GetFieldString both the stored value and the column's name. Each
        ''' setter passes SetField the stored value, the new value and the name. Both helpers belong
        ''' to DataRowBase, so how a missing value becomes a String, and what happens on assignment,
        ''' is decided there and not here.
        ''' </summary>
        Public Property FLAG As String
            Get
                Return Me.GetFieldString(Me(dt760_100.FLAGColumn), dt760_100.FLAGColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(dt760_100.FLAGColumn), Value, dt760_100.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVar and OraVar are plain strings. No date or time format is checked in this class, so
        ''' any text, including an empty string, is handed to SetField unchanged.
        ''' </summary>
        Public Property DatVar As String
            Get
                Return Me.GetFieldString(Me(dt760_100.DatVarColumn), dt760_100.DatVarColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(dt760_100.DatVarColumn), Value, dt760_100.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar As String
            Get
                Return Me.GetFieldString(Me(dt760_100.OraVarColumn), dt760_100.OraVarColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(dt760_100.OraVarColumn), Value, dt760_100.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit As String
            Get
                Return Me.GetFieldString(Me(dt760_100.FlagEditColumn), dt760_100.FlagEditColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(dt760_100.FlagEditColumn), Value, dt760_100.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre and ChiaveCustom are the first two values FindByKey searches on. Changing
        ''' either on a row in the table changes which call finds it. A change that makes the key
        ''' equal to another row's key raises a constraint error while the table enforces
        ''' constraints.
        ''' </summary>
        Public Property ChiavePadre As String
            Get
                Return Me.GetFieldString(Me(dt760_100.ChiavePadreColumn), dt760_100.ChiavePadreColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(dt760_100.ChiavePadreColumn), Value, dt760_100.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom As String
            Get
                Return Me.GetFieldString(Me(dt760_100.ChiaveCustomColumn), dt760_100.ChiaveCustomColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(dt760_100.ChiaveCustomColumn), Value, dt760_100.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' GetFieldShort reads the stored value. This getter does no 0-or-1 check, so a value
        ''' written by other means, such as row(column) = 5, is returned as stored.
        ''' </summary>
        Public Property CalcRedd As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.CalcReddColumn), dt760_100.CalcReddColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)
                ' Only 0 and 1 get through this test, even though it is a substring search. The
                ' text of a Short is never empty and never holds "|", so bridator only possible matches
                ' inside "0|1" are "0" and "1". Values such as 10, -1 or 01 fail, because "10" and
                ' "-1" are not substrings and a Short never prints as "01". A rejected value shows
                ' a modal message box and leaves the field as it was. No exception is raised, so
                ' the caller carries on as if the set had worked.
                If Not "0|1".Contains(Value.ToString) Then
                    ' The message reports the rejected number and names the CalcRedd column and
                    ' the 760_100 table. For example, setting 2 shows a dialog about the value 2,
                    ' and the call then returns normally.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcRedd della tabella 760_100", Value.ToString))
                Else
                    Me.SetField(Me(dt760_100.CalcReddColumn), Value, dt760_100.CalcReddColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property CalcCNM As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.CalcCNMColumn), dt760_100.CalcCNMColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)
                ' Applies the same 0-or-1 rule as CalcRedd. For example, Value = 1 prints as "1",
                ' which is found at position 2 of "0|1", so SetField runs; Value = 2 prints as
                ' "2", which is not found, so the message box appears instead.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcCNM della tabella 760_100", Value.ToString))
                Else
                    Me.SetField(Me(dt760_100.CalcCNMColumn), Value, dt760_100.CalcCNMColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property CalcIRAP As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.CalcIRAPColumn), dt760_100.CalcIRAPColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)
                ' Same check again, for CalcIRAP. Because the rule is written out separately in
                ' each of the three setters, widening the allowed values means changing the
                ' literal "0|1" in every one of them.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcIRAP della tabella 760_100", Value.ToString))
                Else
                    Me.SetField(Me(dt760_100.CalcIRAPColumn), Value, dt760_100.CalcIRAPColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike the three Calc flags, NumS_Base and NumS_O accept any Short with no range check.
        ''' Negative numbers and zero reach SetField unchanged.
        ''' </summary>
        Public Property NumS_Base As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumS_BaseColumn), dt760_100.NumS_BaseColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.NumS_BaseColumn), Value, dt760_100.NumS_BaseColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Uses the same getter and setter pattern as NumS_Base. The column is reached through the
        ''' table cached by the constructor, so this property works only on rows created by a
        ''' _760_100DataTable.
        ''' </summary>
        Public Property NumS_O As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumS_OColumn), dt760_100.NumS_OColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.NumS_OColumn), Value, dt760_100.NumS_OColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
