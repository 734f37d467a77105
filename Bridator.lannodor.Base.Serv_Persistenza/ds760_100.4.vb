' Defines a typed table and a typed row over the same columns. The table exposes its column
' objects, counts and indexes its rows, clones itself, creates, adds and removes rows, enumerates
' them and finds one by a three-part key. The row wraps individual cells in typed properties. Rows
' come from NewRow, which calls NewRowFromBuilder; the row constructor then caches its owning
' table in dt760_100, and each row property shown reaches its column through that cached table and
' the base-class helpers GetFieldString, GetFieldShort and SetField. The table's column fields are
' shared state, so Clone calls InitVars on each copy. Three Int16 properties accept only 0 or 1
' and show a message box for anything else instead of storing it.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_100
    Inherits DataSetBase

    Partial Public Class _760_100DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' The accessors below return the column objects, not row values. Use them with the row
        ''' indexer, with Select filters, or for binding. Each one returns only bridator stored field;
        ''' nothing is looked up by name here.
        ''' </summary>
        Public ReadOnly Property NumE_L4Column As DataColumn
            Get
                ' The column object returned belongs to this table instance. A clone has its own
                ' column objects, so a column taken from one table must not be used with the rows
                ' of another. An unassigned column field reads as Nothing, so the getter returns
                ' Nothing until it has been set.
                Return Me.dcNumE_L4
            End Get
        End Property

        Public ReadOnly Property NumE_MColumn As DataColumn
            Get
                Return Me.dcNumE_M
            End Get
        End Property

        Public ReadOnly Property NumE_MSezIIColumn As DataColumn
            Get
                Return Me.dcNumE_MSezII
            End Get
        End Property

        Public ReadOnly Property NumE_MSezIIIColumn As DataColumn
            Get
                Return Me.dcNumE_MSezIII
            End Get
        End Property

        Public ReadOnly Property NumE_QColumn As DataColumn
            Get
                Return Me.dcNumE_Q
            End Get
        End Property

        Public ReadOnly Property NumE_QSezIIIColumn As DataColumn
            Get
                Return Me.dcNumE_QSezIII
            End Get
        End Property

        Public ReadOnly Property NumE_QSezXXVColumn As DataColumn
            Get
                Return Me.dcNumE_QSezXXV
            End Get
        End Property

        Public ReadOnly Property NumE_UColumn As DataColumn
            Get
                Return Me.dcNumE_U
            End Get
        End Property

        Public ReadOnly Property NumE_USezIColumn As DataColumn
            Get
                Return Me.dcNumE_USezI
            End Get
        End Property

        Public ReadOnly Property NumE_USezIV_TitEffColumn As DataColumn
            Get
                Return Me.dcNumE_USezIV_TitEff
            End Get
        End Property

        Public ReadOnly Property NumE_USezIV_CumuloColumn As DataColumn
            Get
                Return Me.dcNumE_USezIV_Cumulo
            End Get
        End Property

        Public ReadOnly Property NumE_USezVIAColumn As DataColumn
            Get
                Return Me.dcNumE_USezVIA
            End Get
        End Property

        Public ReadOnly Property NumE_USezVIBColumn As DataColumn
            Get
                Return Me.dcNumE_USezVIB
            End Get
        End Property

        Public ReadOnly Property NumE_USezVIC_3Column As DataColumn
            Get
                Return Me.dcNumE_USezVIC_3
            End Get
        End Property

        Public ReadOnly Property NumE_USezVIC_4Column As DataColumn
            Get
                Return Me.dcNumE_USezVIC_4
            End Get
        End Property

        Public ReadOnly Property NumE_USezVIC_5Column As DataColumn
            Get
                Return Me.dcNumE_USezVIC_5
            End Get
        End Property

        Public ReadOnly Property NumE_TColumn As DataColumn
            Get
                Return Me.dcNumE_T
            End Get
        End Property

        Public ReadOnly Property NumE_TSezIIIColumn As DataColumn
            Get
                Return Me.dcNumE_TSezIII
            End Get
        End Property

        Public ReadOnly Property NumE_TSezPartColumn As DataColumn
            Get
                Return Me.dcNumE_TSezPart
            End Get
        End Property

        Public ReadOnly Property NumE_T8Column As DataColumn
            Get
                Return Me.dcNumE_T8
            End Get
        End Property

        Public ReadOnly Property NumE_KColumn As DataColumn
            Get
                Return Me.dcNumE_K
            End Get
        End Property

        Public ReadOnly Property NumE_OColumn As DataColumn
            Get
                Return Me.dcNumE_O
            End Get
        End Property

        Public ReadOnly Property NumE_SColumn As DataColumn
            Get
                Return Me.dcNumE_S
            End Get
        End Property

        Public ReadOnly Property NumE_S_CFCFColumn As DataColumn
            Get
                Return Me.dcNumE_S_CFCF
            End Get
        End Property

        Public ReadOnly Property NumE_S_CFCGColumn As DataColumn
            Get
                Return Me.dcNumE_S_CFCG
            End Get
        End Property

        Public ReadOnly Property NumE_S_AccCedRFColumn As DataColumn
            Get
                Return Me.dcNumE_S_AccCedRF
            End Get
        End Property

        Public ReadOnly Property NumE_S_AccCedRGColumn As DataColumn
            Get
                Return Me.dcNumE_S_AccCedRG
            End Get
        End Property

        Public ReadOnly Property NumE_S_AccCedRHColumn As DataColumn
            Get
                Return Me.dcNumE_S_AccCedRH
            End Get
        End Property

        Public ReadOnly Property NumE_S_RC_QuaColumn As DataColumn
            Get
                Return Me.dcNumE_S_RC_Qua
            End Get
        End Property

        Public ReadOnly Property NumE_S_RCColumn As DataColumn
            Get
                Return Me.dcNumE_S_RC
            End Get
        End Property

        Public ReadOnly Property NumE_S_RD_QuaColumn As DataColumn
            Get
                Return Me.dcNumE_S_RD_Qua
            End Get
        End Property

        Public ReadOnly Property NumE_S_RDColumn As DataColumn
            Get
                Return Me.dcNumE_S_RD
            End Get
        End Property

        Public ReadOnly Property NumE_S_RE_QuaColumn As DataColumn
            Get
                Return Me.dcNumE_S_RE_Qua
            End Get
        End Property

        Public ReadOnly Property NumE_S_REColumn As DataColumn
            Get
                Return Me.dcNumE_S_RE
            End Get
        End Property

        Public ReadOnly Property NumE_S_RHColumn As DataColumn
            Get
                Return Me.dcNumE_S_RH
            End Get
        End Property

        Public ReadOnly Property NumE_S_RF_QuaColumn As DataColumn
            Get
                Return Me.dcNumE_S_RF_Qua
            End Get
        End Property

        Public ReadOnly Property NumE_S_RFColumn As DataColumn
            Get
                Return Me.dcNumE_S_RF
            End Get
        End Property

        Public ReadOnly Property NumE_S_RG_QuaColumn As DataColumn
            Get
                Return Me.dcNumE_S_RG_Qua
            End Get
        End Property

        Public ReadOnly Property NumE_S_RGColumn As DataColumn
            Get
                Return Me.dcNumE_S_RG
            End Get
        End Property

        Public ReadOnly Property NumE_S_RN_QuaColumn As DataColumn
            Get
                Return Me.dcNumE_S_RN_Qua
            End Get
        End Property

        Public ReadOnly Property NumE_S_RNColumn As DataColumn
            Get
                Return Me.dcNumE_S_RN
            End Get
        End Property

        Public ReadOnly Property NumE_S_EnergiaColumn As DataColumn
            Get
                Return Me.dcNumE_S_Energia
            End Get
        End Property

        Public ReadOnly Property NumE_S_EstremiColumn As DataColumn
            Get
                Return Me.dcNumE_S_Estremi
            End Get
        End Property

        Public ReadOnly Property NumE_S_AbruzzoColumn As DataColumn
            Get
                Return Me.dcNumE_S_Abruzzo
            End Get
        End Property

        Public ReadOnly Property NumE_S_SocCollColumn As DataColumn
            Get
                Return Me.dcNumE_S_SocColl
            End Get
        End Property

        ''' <summary>
        ''' NumS_ and NumE_ columns are separate DataColumn objects with separate fields; nothing in
        ''' these accessors relates one of a pair to the other, so a caller that needs both must
        ''' fetch both.
        ''' </summary>
        Public ReadOnly Property NumS_ZFUColumn As DataColumn
            Get
                Return Me.dcNumS_ZFU
            End Get
        End Property

        Public ReadOnly Property NumS_ZESColumn As DataColumn
            Get
                Return Me.dcNumS_ZES
            End Get
        End Property

        Public ReadOnly Property NumE_ZESColumn As DataColumn
            Get
                Return Me.dcNumE_ZES
            End Get
        End Property

        Public ReadOnly Property NumE_S_CanoneRAIColumn As DataColumn
            Get
                Return Me.dcNumE_S_CanoneRAI
            End Get
        End Property

        Public ReadOnly Property NumE_S_consorziColumn As DataColumn
            Get
                Return Me.dcNumE_S_consorzi
            End Get
        End Property

        Public ReadOnly Property NumE_S_ACEColumn As DataColumn
            Get
                Return Me.dcNumE_S_ACE
            End Get
        End Property

        Public ReadOnly Property NumE_S150Column As DataColumn
            Get
                Return Me.dcNumE_S150
            End Get
        End Property

        Public ReadOnly Property NumE_S153Column As DataColumn
            Get
                Return Me.dcNumE_S153
            End Get
        End Property

        Public ReadOnly Property NumE_S155Column As DataColumn
            Get
                Return Me.dcNumE_S155
            End Get
        End Property

        Public ReadOnly Property NumE_S160Column As DataColumn
            Get
                Return Me.dcNumE_S160
            End Get
        End Property

        Public ReadOnly Property NumE_ErrContColumn As DataColumn
            Get
                Return Me.dcNumE_ErrCont
            End Get
        End Property

        Public ReadOnly Property NumE_WColumn As DataColumn
            Get
                Return Me.dcNumE_W
            End Get
        End Property

        Public ReadOnly Property NumE_ZColumn As DataColumn
            Get
                Return Me.dcNumE_Z
            End Get
        End Property

        Public ReadOnly Property NumE_ACColumn As DataColumn
            Get
                Return Me.dcNumE_AC
            End Get
        End Property

        Public ReadOnly Property NumE_FCColumn As DataColumn
            Get
                Return Me.dcNumE_FC
            End Get
        End Property

        Public ReadOnly Property NumE_DIColumn As DataColumn
            Get
                Return Me.dcNumE_DI
            End Get
        End Property

        Public ReadOnly Property NumE_IrapColumn As DataColumn
            Get
                Return Me.dcNumE_Irap
            End Get
        End Property

        Public ReadOnly Property NumE_Irap_5Column As DataColumn
            Get
                Return Me.dcNumE_Irap_5
            End Get
        End Property

        Public ReadOnly Property NumE_Irap_6Column As DataColumn
            Get
                Return Me.dcNumE_Irap_6
            End Get
        End Property

        Public ReadOnly Property NumE_Irap_7Column As DataColumn
            Get
                Return Me.dcNumE_Irap_7
            End Get
        End Property

        Public ReadOnly Property NumE_Irap_8Column As DataColumn
            Get
                Return Me.dcNumE_Irap_8
            End Get
        End Property

        Public ReadOnly Property NumE_Irap_FunzColumn As DataColumn
            Get
                Return Me.dcNumE_Irap_Funz
            End Get
        End Property

        Public ReadOnly Property NumE_Irap_PubbColumn As DataColumn
            Get
                Return Me.dcNumE_Irap_Pubb
            End Get
        End Property

        Public ReadOnly Property NumE_Irap_SezVColumn As DataColumn
            Get
                Return Me.dcNumE_Irap_SezV
            End Get
        End Property

        Public ReadOnly Property NumE_IrapISColumn As DataColumn
            Get
                Return Me.dcNumE_IrapIS
            End Get
        End Property

        Public ReadOnly Property NumE_IrapIKColumn As DataColumn
            Get
                Return Me.dcNumE_IrapIK
            End Get
        End Property

        Public ReadOnly Property NumE_IrapIRColumn As DataColumn
            Get
                Return Me.dcNumE_IrapIR
            End Get
        End Property

        Public ReadOnly Property NumE_IrapIR_AmmColumn As DataColumn
            Get
                Return Me.dcNumE_IrapIR_Amm
            End Get
        End Property

        Public ReadOnly Property NumE_IrapIS_AmmColumn As DataColumn
            Get
                Return Me.dcNumE_IrapIS_Amm
            End Get
        End Property

        Public ReadOnly Property NumE_IrapIR_FunzColumn As DataColumn
            Get
                Return Me.dcNumE_IrapIR_Funz
            End Get
        End Property

        Public ReadOnly Property NumE_TRColumn As DataColumn
            Get
                Return Me.dcNumE_TR
            End Get
        End Property

        Public ReadOnly Property NumE_OPColumn As DataColumn
            Get
                Return Me.dcNumE_OP
            End Get
        End Property

        Public ReadOnly Property NumE_CEColumn As DataColumn
            Get
                Return Me.dcNumE_CE
            End Get
        End Property

        Public ReadOnly Property NumE_CESezIColumn As DataColumn
            Get
                Return Me.dcNumE_CESezI
            End Get
        End Property

        Public ReadOnly Property NumE_CESezI_BColumn As DataColumn
            Get
                Return Me.dcNumE_CESezI_B
            End Get
        End Property

        Public ReadOnly Property NumE_CESezIIColumn As DataColumn
            Get
                Return Me.dcNumE_CESezII
            End Get
        End Property

        Public ReadOnly Property NumE_CESezII_BColumn As DataColumn
            Get
                Return Me.dcNumE_CESezII_B
            End Get
        End Property

        Public ReadOnly Property NumE_CESezII_CColumn As DataColumn
            Get
                Return Me.dcNumE_CESezII_C
            End Get
        End Property

        Public ReadOnly Property NumE_PNColumn As DataColumn
            Get
                Return Me.dcNumE_PN
            End Get
        End Property

        Public ReadOnly Property NumE_PNSezIVColumn As DataColumn
            Get
                Return Me.dcNumE_PNSezIV
            End Get
        End Property

        Public ReadOnly Property NumE_PNSezVColumn As DataColumn
            Get
                Return Me.dcNumE_PNSezV
            End Get
        End Property

        Public ReadOnly Property NumE_PNSezVIColumn As DataColumn
            Get
                Return Me.dcNumE_PNSezVI
            End Get
        End Property

        Public ReadOnly Property NumE_PNSezVIIColumn As DataColumn
            Get
                Return Me.dcNumE_PNSezVII
            End Get
        End Property

        Public ReadOnly Property E_NumTerColumn As DataColumn
            Get
                Return Me.dcE_NumTer
            End Get
        End Property

        Public ReadOnly Property E_NumFabColumn As DataColumn
            Get
                Return Me.dcE_NumFab
            End Get
        End Property

        Public ReadOnly Property NumS_RXColumn As DataColumn
            Get
                Return Me.dcNumS_RX
            End Get
        End Property

        Public ReadOnly Property S_NumRH_IColumn As DataColumn
            Get
                Return Me.dcS_NumRH_I
            End Get
        End Property

        Public ReadOnly Property S_NumRH_IIColumn As DataColumn
            Get
                Return Me.dcS_NumRH_II
            End Get
        End Property

        Public ReadOnly Property S_NumRL_IIColumn As DataColumn
            Get
                Return Me.dcS_NumRL_II
            End Get
        End Property

        Public ReadOnly Property S_NumRM_IColumn As DataColumn
            Get
                Return Me.dcS_NumRM_I
            End Get
        End Property

        Public ReadOnly Property S_NumRM_IIIColumn As DataColumn
            Get
                Return Me.dcS_NumRM_III
            End Get
        End Property

        Public ReadOnly Property S_NumROColumn As DataColumn
            Get
                Return Me.dcS_NumRO
            End Get
        End Property

        Public ReadOnly Property S_NumSociColumn As DataColumn
            Get
                Return Me.dcS_NumSoci
            End Get
        End Property

        Public ReadOnly Property NumE_XColumn As DataColumn
            Get
                Return Me.dcNumE_X
            End Get
        End Property

        Public ReadOnly Property E_NumRH_IColumn As DataColumn
            Get
                Return Me.dcE_NumRH_I
            End Get
        End Property

        Public ReadOnly Property E_NumRH_IIColumn As DataColumn
            Get
                Return Me.dcE_NumRH_II
            End Get
        End Property

        Public ReadOnly Property E_NumRM_I_13Column As DataColumn
            Get
                Return Me.dcE_NumRM_I_13
            End Get
        End Property

        Public ReadOnly Property E_NumRM_IIColumn As DataColumn
            Get
                Return Me.dcE_NumRM_II
            End Get
        End Property

        Public ReadOnly Property E_NumRM_IIIColumn As DataColumn
            Get
                Return Me.dcE_NumRM_III
            End Get
        End Property

        Public ReadOnly Property E_NumROColumn As DataColumn
            Get
                Return Me.dcE_NumRO
            End Get
        End Property

        Public ReadOnly Property E_NumRWColumn As DataColumn
            Get
                Return Me.dcE_NumRW
            End Get
        End Property

        Public ReadOnly Property E_NumRL_IIColumn As DataColumn
            Get
                Return Me.dcE_NumRL_II
            End Get
        End Property

        Public ReadOnly Property S_NumRighiXSezIIColumn As DataColumn
            Get
                Return Me.dcS_NumRighiXSezII
            End Get
        End Property

        Public ReadOnly Property E_NumRighiXSezIIColumn As DataColumn
            Get
                Return Me.dcE_NumRighiXSezII
            End Get
        End Property

        Public ReadOnly Property S_NumRighiXSezIVColumn As DataColumn
            Get
                Return Me.dcS_NumRighiXSezIV
            End Get
        End Property

        Public ReadOnly Property E_NumRighiXSezIVColumn As DataColumn
            Get
                Return Me.dcE_NumRighiXSezIV
            End Get
        End Property

        Public ReadOnly Property E_NumRighiRAContColumn As DataColumn
            Get
                Return Me.dcE_NumRighiRACont
            End Get
        End Property

        Public ReadOnly Property E_NumRighiRBContColumn As DataColumn
            Get
                Return Me.dcE_NumRighiRBCont
            End Get
        End Property

        Public ReadOnly Property NumE_MSezIColumn As DataColumn
            Get
                Return Me.dcNumE_MSezI
            End Get
        End Property

        Public ReadOnly Property E_NumRM_I_4Column As DataColumn
            Get
                Return Me.dcE_NumRM_I_4
            End Get
        End Property

        ''' <summary>
        ''' The S401 pair, like the later S402, S420, S421, S462, S490, S521 and S530 pairs, follows
        ''' the same one-field-per-column pattern, and each column can be filtered or bound on its
        ''' own.
        ''' </summary>
        Public ReadOnly Property NumS_S401Column As DataColumn
            Get
                Return Me.dcNumS_S401
            End Get
        End Property

        Public ReadOnly Property NumE_S401Column As DataColumn
            Get
                Return Me.dcNumE_S401
            End Get
        End Property

        Public ReadOnly Property NumS_S402Column As DataColumn
            Get
                Return Me.dcNumS_S402
            End Get
        End Property

        Public ReadOnly Property NumE_S402Column As DataColumn
            Get
                Return Me.dcNumE_S402
            End Get
        End Property

        ''' <summary>
        ''' These two columns are returned independently, and nothing here ties one to the other, so
        ''' code that changes one must set the other itself.
        ''' </summary>
        Public ReadOnly Property DatVarRXdaF24Column As DataColumn
            Get
                Return Me.dcDatVarRXdaF24
            End Get
        End Property

        Public ReadOnly Property OraVarRXdaF24Column As DataColumn
            Get
                Return Me.dcOraVarRXdaF24
            End Get
        End Property

        Public ReadOnly Property NumS_S420Column As DataColumn
            Get
                Return Me.dcNumS_S420
            End Get
        End Property

        Public ReadOnly Property NumS_S421Column As DataColumn
            Get
                Return Me.dcNumS_S421
            End Get
        End Property

        Public ReadOnly Property NumE_S420Column As DataColumn
            Get
                Return Me.dcNumE_S420
            End Get
        End Property

        Public ReadOnly Property NumE_S421Column As DataColumn
            Get
                Return Me.dcNumE_S421
            End Get
        End Property

        Public ReadOnly Property NumM_CS26Column As DataColumn
            Get
                Return Me.dcNumM_CS26
            End Get
        End Property

        Public ReadOnly Property NumS_S462Column As DataColumn
            Get
                Return Me.dcNumS_S462
            End Get
        End Property

        Public ReadOnly Property NumE_S462Column As DataColumn
            Get
                Return Me.dcNumE_S462
            End Get
        End Property

        ''' <summary>
        ''' Same two-column arrangement as the pair above: two separate fields and two separate
        ''' accessors, with no shared state between them.
        ''' </summary>
        Public ReadOnly Property DatVarAccRidPrevColumn As DataColumn
            Get
                Return Me.dcDatVarAccRidPrev
            End Get
        End Property

        Public ReadOnly Property OraVarAccRidPrevColumn As DataColumn
            Get
                Return Me.dcOraVarAccRidPrev
            End Get
        End Property

        Public ReadOnly Property NumS_S490Column As DataColumn
            Get
                Return Me.dcNumS_S490
            End Get
        End Property

        Public ReadOnly Property NumE_S490Column As DataColumn
            Get
                Return Me.dcNumE_S490
            End Get
        End Property

        Public ReadOnly Property NumS_S521Column As DataColumn
            Get
                Return Me.dcNumS_S521
            End Get
        End Property

        Public ReadOnly Property NumS_S530Column As DataColumn
            Get
                Return Me.dcNumS_S530
            End Get
        End Property

        Public ReadOnly Property NumE_S521Column As DataColumn
            Get
                Return Me.dcNumE_S521
            End Get
        End Property

        Public ReadOnly Property NumE_S530Column As DataColumn
            Get
                Return Me.dcNumE_S530
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the third value FindByKey passes to Rows.Find, so this column is expected
        ''' to be the third column of the table's primary key.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                ' Rows.Count counts each row still in the collection, including rows marked
                ' Deleted but not yet accepted, so Count and the valid Item range both include
                ' them; rows taken out with Remove_760_100Row are no longer counted.
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_100Row
            Get
                ' The index is a position in Rows, from 0 to Count - 1, and an index outside that
                ' range throws. The returned row may be in the Deleted state, and reading bridator
                ' fields then throws DeletedRowInaccessibleException.
                Return CType(Me.Rows(index), _760_100Row)
            End Get
        End Property

#Region "Clonazione e creazione"

        Public Overrides Function Clone() As System.Data.DataTable
            ' The base Clone copies the schema, columns and constraints but no rows. The cast
            ' holds because the base clone creates a new object of this same table class.
            Dim cln As _760_100DataTable = CType(MyBase.Clone, _760_100DataTable)
            ' InitVars runs on the copy so that bridator column accessors are set up for the copy's own
            ' columns before the clone is handed out. Returning the clone without this step would
            ' leave those accessors unset for the new table.
            cln.InitVars()
            ' The clone is returned as a plain DataTable to match the override, so callers must
            ' cast it back to reach the typed accessors.
            Return cln
        End Function

        Public Function New_760_100Row() As _760_100Row
            ' NewRow builds the row through NewRowFromBuilder, which is why this cast holds. The
            ' row starts detached, with default column values, and Count, Item and FindByKey do
            ' not see it until Add_760_100Row puts it into Rows.
            Return CType(Me.NewRow, _760_100Row)
        End Function

        Public Sub Remove_760_100Row(ByVal row As _760_100Row)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' Deleted, so no pending delete is left for a later save. Row.Delete is the call that
            ' leaves the delete pending. Passing a row that is not in this table throws.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_100Row(ByVal row As _760_100Row)
            ' Rows.Add throws if the row already belongs to a table, or if its values break a
            ' constraint such as a duplicate primary key. On success the row's state becomes
            ' Added, and it is counted from then on.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Items come back typed as Object. Casting each one to _760_100Row works for rows this
        ''' table created, since they are built by NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The enumeration runs over Rows, which includes rows in the Deleted state. Adding or
            ' removing rows while enumerating makes the enumerator throw on bridator next step, so
            ' collect the rows first and change the table afterwards.
            Return Me.Rows.GetEnumerator
        End Function

#End Region

#Region "Creazione di una riga"

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As DataRow
            ' Rows the base table creates go through this override, whether from NewRow, Rows.Add
            ' with a value array or loading data. This is what makes the casts in Item,
            ' New_760_100Row, FindByKey and the row constructor hold.
            Return New _760_100Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Reporting the row class lets the base table build row arrays of the typed class, so
            ' arrays it returns for this table, for example from Select, hold _760_100Row objects.
            Return GetType(_760_100Row)
        End Function

#End Region

#Region "Find per chiave (primaria o indice)"

        Public Function FindByKey(ChiavePadre As String, ChiaveCustom As String, Sys_NumArc As String) As _760_100Row
            ' Rows.Find matches the three values against the primary key columns in key order, so
            ' the key must consist of exactly these three columns in this order. Without a primary
            ' key it throws MissingPrimaryKeyException, and with a different number of key columns
            ' it throws too. When no row matches, Find returns Nothing, and the cast passes
            ' Nothing through. Example: FindByKey("A", "B", "1") returns the row whose key columns
            ' hold A, B and 1.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_100Row)
        End Function

#End Region


    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_100Row
        Inherits DataRowBase

        ''' <summary>
        ''' The constructor is Friend so that rows are only built through the table's NewRow path
        ''' and always have a DataRowBuilder. A row gets bridator Table when it is created, before it is
        ''' added to Rows.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' Table can be read only after the base constructor has bound the builder's table to
            ' the row, which is why the cast to the typed table follows this call.
            MyBase.New(rb)
            ' The owning table is cached once, typed, so that each property accessor reaches bridator
            ' column without casting Table every time. The cast assumes the row was built by a
            ' _760_100DataTable.
            dt760_100 = CType(Table, _760_100DataTable)
        End Sub

        ''' <summary>
        ''' Each getter passes two things to the base-class helper: the raw cell, read through the
        ''' row indexer with the column object from the cached table, and the column's name. The
        ''' indexer throws before the helper runs if the row cannot be read in its current state.
        ''' </summary>
        Public Property FLAG() As String   'stringhe Required
            Get
                ' The string returned is whatever GetFieldString makes of the raw value; this
                ' getter adds no conversion or default of its own.
                Return GetFieldString(Me(dt760_100.FLAGColumn), dt760_100.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Unlike the Calc setters below, the string setters check nothing before calling
                ' SetField, so any string, including Nothing, is passed on with the column's name.
                SetField(Me(dt760_100.FLAGColumn), Value, dt760_100.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVar and OraVar are set by separate calls, and nothing in this row keeps them in step.
        ''' </summary>
        Public Property DatVar() As String   'stringhe Required
            Get
                Return GetFieldString(Me(dt760_100.DatVarColumn), dt760_100.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_100.DatVarColumn), Value, dt760_100.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String   'stringhe Required
            Get
                Return GetFieldString(Me(dt760_100.OraVarColumn), dt760_100.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_100.OraVarColumn), Value, dt760_100.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String   'stringhe Required
            Get
                Return GetFieldString(Me(dt760_100.FlagEditColumn), dt760_100.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_100.FlagEditColumn), Value, dt760_100.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre and ChiaveCustom are the first two values FindByKey searches on. Changing
        ''' either on a row already in the table changes the key that finds it, and if the primary
        ''' key is in force, a change that duplicates another row's key violates the key constraint.
        ''' </summary>
        Public Property ChiavePadre() As String   'stringhe Required
            Get
                Return GetFieldString(Me(dt760_100.ChiavePadreColumn), dt760_100.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_100.ChiavePadreColumn), Value, dt760_100.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String   'stringhe Required
            Get
                Return GetFieldString(Me(dt760_100.ChiaveCustomColumn), dt760_100.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_100.ChiaveCustomColumn), Value, dt760_100.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CalcRedd() As Int16
            Get
                ' GetFieldShort receives the raw cell and the column name, and its Int16 result is
                ' returned as is, with no 0-or-1 check on the way out.
                Return GetFieldShort(Me(dt760_100.CalcReddColumn), dt760_100.CalcReddColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Value.ToString must be a substring of "0|1", and for an Int16 that holds only
                ' for 0 and 1. For example, 1 gives "1" and is stored, while 2 gives "2" and -1
                ' gives "-1"; neither is found, so the message box is shown instead.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A refused value raises no exception. The message box is modal and blocks the
                    ' caller until it is closed, then the setter returns normally. The column
                    ' keeps bridator previous value, so callers cannot tell from the call alone that
                    ' nothing was stored.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcRedd della tabella 760_100", Value.ToString))
                Else
                    ' Only an accepted value reaches SetField, so this setter writes nothing but 0
                    ' or 1. Values put into the column by other routes, such as the row indexer or
                    ' loading data, are not checked here.
                    SetField(Me(dt760_100.CalcReddColumn), Value, dt760_100.CalcReddColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same 0-or-1 rule as CalcRedd: 0 and 1 are stored, and any other value, such as 5, only
        ''' shows the message and leaves the column as it was.
        ''' </summary>
        Public Property CalcCNM() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.CalcCNMColumn), dt760_100.CalcCNMColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcCNM della tabella 760_100", Value.ToString))
                Else
                    SetField(Me(dt760_100.CalcCNMColumn), Value, dt760_100.CalcCNMColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same 0-or-1 rule again. The message names CalcIRAP, so a user can tell which of the
        ''' three properties refused the value.
        ''' </summary>
        Public Property CalcIRAP() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.CalcIRAPColumn), dt760_100.CalcIRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcIRAP della tabella 760_100", Value.ToString))
                Else
                    SetField(Me(dt760_100.CalcIRAPColumn), Value, dt760_100.CalcIRAPColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' No range check here: any Int16 from -32768 to 32767 goes straight to SetField, unlike
        ''' the three Calc properties above.
        ''' </summary>
        Public Property NumS_Base() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumS_BaseColumn), dt760_100.NumS_BaseColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_100.NumS_BaseColumn), Value, dt760_100.NumS_BaseColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same unchecked path as NumS_Base: the getter goes through GetFieldShort, and the setter
        ''' passes any Int16 to SetField.
        ''' </summary>
        Public Property NumS_O() As Int16
            Get
                Return GetFieldShort(Me(dt760_100.NumS_OColumn), dt760_100.NumS_OColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_100.NumS_OColumn), Value, dt760_100.NumS_OColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
