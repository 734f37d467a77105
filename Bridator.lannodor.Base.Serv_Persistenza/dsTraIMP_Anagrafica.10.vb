' Defines part of a typed DataSet. It holds a table class that exposes its columns as DataColumn
' properties and creates, adds, removes, finds and enumerates rows as _IMP_088Row. It also holds a
' row class whose String properties read and write cells through helpers in DataRowBase. A row
' comes into being through the table: NewRow calls the NewRowFromBuilder override, which runs the
' row constructor, and that constructor caches the owning table in dtIMP_088. Each row property
' then goes through that cached table to reach its column. A row must be added with Add_IMP_088Row
' before Count, Item, enumeration or FindByKey can see it.
Partial Public Class dsTraIMP_Anagrafica
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IMP_088DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Typed access to the table's columns. Each property returns the DataColumn held in bridator
        ''' field, so callers use column objects and not name strings.
        ''' </summary>
        Public ReadOnly Property C_QuaRKColumn() As DataColumn
            Get
                ' The getter hands back the stored dc field as is, with no lookup by column name.
                ' If that field has not been assigned, the getter returns Nothing, and a row
                ' property that passes Nothing to the row indexer then fails.
                Return dcC_QuaRK
            End Get
        End Property
        Public ReadOnly Property C_QuaRUColumn() As DataColumn
            Get
                Return dcC_QuaRU
            End Get
        End Property
        Public ReadOnly Property C_QuaCEColumn() As DataColumn
            Get
                Return dcC_QuaCE
            End Get
        End Property
        Public ReadOnly Property C_QuaRHColumn() As DataColumn
            Get
                Return dcC_QuaRH
            End Get
        End Property
        Public ReadOnly Property C_QuaRLColumn() As DataColumn
            Get
                Return dcC_QuaRL
            End Get
        End Property
        Public ReadOnly Property C_QuaRTColumn() As DataColumn
            Get
                Return dcC_QuaRT
            End Get
        End Property
        Public ReadOnly Property C_QuaRJColumn() As DataColumn
            Get
                Return dcC_QuaRJ
            End Get
        End Property
        Public ReadOnly Property LasRJ_OrdColumn() As DataColumn
            Get
                Return dcLasRJ_Ord
            End Get
        End Property
        Public ReadOnly Property LasRU_OrdColumn() As DataColumn
            Get
                Return dcLasRU_Ord
            End Get
        End Property
        Public ReadOnly Property LasCE_OrdColumn() As DataColumn
            Get
                Return dcLasCE_Ord
            End Get
        End Property
        Public ReadOnly Property LasRH_OrdColumn() As DataColumn
            Get
                Return dcLasRH_Ord
            End Get
        End Property
        Public ReadOnly Property LasRL_OrdColumn() As DataColumn
            Get
                Return dcLasRL_Ord
            End Get
        End Property
        Public ReadOnly Property LasRT_OrdColumn() As DataColumn
            Get
                Return dcLasRT_Ord
            End Get
        End Property
        Public ReadOnly Property NumS_L1Column() As DataColumn
            Get
                Return dcNumS_L1
            End Get
        End Property
        Public ReadOnly Property NumS_L2Column() As DataColumn
            Get
                Return dcNumS_L2
            End Get
        End Property
        Public ReadOnly Property NumS_L4Column() As DataColumn
            Get
                Return dcNumS_L4
            End Get
        End Property
        Public ReadOnly Property ChkLst_PartYesColumn() As DataColumn
            Get
                Return dcChkLst_PartYes
            End Get
        End Property
        Public ReadOnly Property ChkLst_PartNoColumn() As DataColumn
            Get
                Return dcChkLst_PartNo
            End Get
        End Property
        Public ReadOnly Property ChkLst_PartUnNecColumn() As DataColumn
            Get
                Return dcChkLst_PartUnNec
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiReddColumn() As DataColumn
            Get
                Return dcStatoMessaggiRedd
            End Get
        End Property
        Public ReadOnly Property ChkLst_BilChiusYesColumn() As DataColumn
            Get
                Return dcChkLst_BilChiusYes
            End Get
        End Property
        Public ReadOnly Property ChkLst_BilChiusNoColumn() As DataColumn
            Get
                Return dcChkLst_BilChiusNo
            End Get
        End Property
        Public ReadOnly Property ChkLst_BilChiusUnNecColumn() As DataColumn
            Get
                Return dcChkLst_BilChiusUnNec
            End Get
        End Property
        Public ReadOnly Property Var_DataBilChiusColumn() As DataColumn
            Get
                Return dcVar_DataBilChius
            End Get
        End Property
        Public ReadOnly Property Var_OraBilChiusColumn() As DataColumn
            Get
                Return dcVar_OraBilChius
            End Get
        End Property
        Public ReadOnly Property DatImpCorrColumn() As DataColumn
            Get
                Return dcDatImpCorr
            End Get
        End Property
        Public ReadOnly Property OraImpCorrColumn() As DataColumn
            Get
                Return dcOraImpCorr
            End Get
        End Property
        Public ReadOnly Property SiglaOpImpCorrColumn() As DataColumn
            Get
                Return dcSiglaOpImpCorr
            End Get
        End Property
        Public ReadOnly Property C_OldQuaTRColumn() As DataColumn
            Get
                Return dcC_OldQuaTR
            End Get
        End Property
        Public ReadOnly Property C_OldQuaRKColumn() As DataColumn
            Get
                Return dcC_OldQuaRK
            End Get
        End Property
        Public ReadOnly Property C_OldQuaRUColumn() As DataColumn
            Get
                Return dcC_OldQuaRU
            End Get
        End Property
        Public ReadOnly Property C_OldQuaCEColumn() As DataColumn
            Get
                Return dcC_OldQuaCE
            End Get
        End Property
        Public ReadOnly Property C_OldQuaRHColumn() As DataColumn
            Get
                Return dcC_OldQuaRH
            End Get
        End Property
        Public ReadOnly Property C_OldQuaRLColumn() As DataColumn
            Get
                Return dcC_OldQuaRL
            End Get
        End Property
        Public ReadOnly Property C_OldQuaRTColumn() As DataColumn
            Get
                Return dcC_OldQuaRT
            End Get
        End Property
        Public ReadOnly Property C_OldQuaRJColumn() As DataColumn
            Get
                Return dcC_OldQuaRJ
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiIMPColumn() As DataColumn
            Get
                Return dcStatoMessaggiIMP
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiANAColumn() As DataColumn
            Get
                Return dcStatoMessaggiANA
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiTERColumn() As DataColumn
            Get
                Return dcStatoMessaggiTER
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiFABColumn() As DataColumn
            Get
                Return dcStatoMessaggiFAB
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiFGColumn() As DataColumn
            Get
                Return dcStatoMessaggiFG
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiPLUColumn() As DataColumn
            Get
                Return dcStatoMessaggiPLU
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiSOPColumn() As DataColumn
            Get
                Return dcStatoMessaggiSOP
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiSPEColumn() As DataColumn
            Get
                Return dcStatoMessaggiSPE
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiSPPColumn() As DataColumn
            Get
                Return dcStatoMessaggiSPP
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiSPSColumn() As DataColumn
            Get
                Return dcStatoMessaggiSPS
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiMANColumn() As DataColumn
            Get
                Return dcStatoMessaggiMAN
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiCONColumn() As DataColumn
            Get
                Return dcStatoMessaggiCON
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiLEAColumn() As DataColumn
            Get
                Return dcStatoMessaggiLEA
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiCAColumn() As DataColumn
            Get
                Return dcStatoMessaggiCA
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiCACColumn() As DataColumn
            Get
                Return dcStatoMessaggiCAC
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiINPColumn() As DataColumn
            Get
                Return dcStatoMessaggiINP
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiICFColumn() As DataColumn
            Get
                Return dcStatoMessaggiICF
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiQUIColumn() As DataColumn
            Get
                Return dcStatoMessaggiQUI
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiCNColumn() As DataColumn
            Get
                Return dcStatoMessaggiCN
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiGENColumn() As DataColumn
            Get
                Return dcStatoMessaggiGEN
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiUTPColumn() As DataColumn
            Get
                Return dcStatoMessaggiUTP
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiPERColumn() As DataColumn
            Get
                Return dcStatoMessaggiPER
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiSOCColumn() As DataColumn
            Get
                Return dcStatoMessaggiSOC
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiRSColumn() As DataColumn
            Get
                Return dcStatoMessaggiRS
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiRIEColumn() As DataColumn
            Get
                Return dcStatoMessaggiRIE
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiRIVColumn() As DataColumn
            Get
                Return dcStatoMessaggiRIV
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiCEColumn() As DataColumn
            Get
                Return dcStatoMessaggiCE
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiRLColumn() As DataColumn
            Get
                Return dcStatoMessaggiRL
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiIRAColumn() As DataColumn
            Get
                Return dcStatoMessaggiIRA
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiRKColumn() As DataColumn
            Get
                Return dcStatoMessaggiRK
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiRJColumn() As DataColumn
            Get
                Return dcStatoMessaggiRJ
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiTRColumn() As DataColumn
            Get
                Return dcStatoMessaggiTR
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiRUColumn() As DataColumn
            Get
                Return dcStatoMessaggiRU
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiRHColumn() As DataColumn
            Get
                Return dcStatoMessaggiRH
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiRTColumn() As DataColumn
            Get
                Return dcStatoMessaggiRT
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiACEColumn() As DataColumn
            Get
                Return dcStatoMessaggiACE
            End Get
        End Property
        Public ReadOnly Property DatVarImpCaFiColumn() As DataColumn
            Get
                Return dcDatVarImpCaFi
            End Get
        End Property
        Public ReadOnly Property OraVarImpCaFiColumn() As DataColumn
            Get
                Return dcOraVarImpCaFi
            End Get
        End Property
        Public ReadOnly Property ChkLst_ImpCaFiYesColumn() As DataColumn
            Get
                Return dcChkLst_ImpCaFiYes
            End Get
        End Property
        Public ReadOnly Property ChkLst_ImpCaFiNoColumn() As DataColumn
            Get
                Return dcChkLst_ImpCaFiNo
            End Get
        End Property
        Public ReadOnly Property ChkLst_ImpCaFiUnNecColumn() As DataColumn
            Get
                Return dcChkLst_ImpCaFiUnNec
            End Get
        End Property
        Public ReadOnly Property ImpCasFiscEseguitoColumn() As DataColumn
            Get
                Return dcImpCasFiscEseguito
            End Get
        End Property
        Public ReadOnly Property DichDaRedditiColumn() As DataColumn
            Get
                Return dcDichDaRedditi
            End Get
        End Property
        Public ReadOnly Property ConsideraVersatoColumn() As DataColumn
            Get
                Return dcConsideraVersato
            End Get
        End Property
        Public ReadOnly Property TipoBilancioColumn() As DataColumn
            Get
                Return dcTipoBilancio
            End Get
        End Property
        ''' <summary>
        ''' FindByKey passes the third value of its key array under this column's name. Code that
        ''' builds or changes the primary key must keep this column in third place, or lookups will
        ''' compare values against the wrong column.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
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
        ''' This counts every entry in Rows. That includes rows marked Deleted that are still
        ''' waiting for AcceptChanges, but not detached rows from New_IMP_088Row. An empty table
        ''' gives 0.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is a position in Rows, not a key value. An index outside 0 to Count - 1 makes
        ''' the DataRowCollection indexer throw. The cast cannot fail because NewRowFromBuilder
        ''' makes every row of this table an _IMP_088Row.
        ''' </summary>
        Default ReadOnly Property Item(ByVal index As Integer) As _IMP_088Row
            Get
                Return CType(Me.Rows(index), _IMP_088Row)
            End Get
        End Property

        ''' <summary>
        ''' Returns a copy with the same columns and constraints but no rows. MyBase.Clone builds
        ''' the new table through the runtime type, so casting the result to _IMP_088DataTable
        ''' succeeds. InitVars then runs on the copy before it is returned, so the copy is fully set
        ''' up before a caller reads bridator column properties.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim tbl As _IMP_088DataTable = CType(MyBase.Clone, _IMP_088DataTable)
            tbl.InitVars()
            Return tbl
        End Function

        ''' <summary>
        ''' The new row is detached. It is not in Rows, Count does not include it, and FindByKey
        ''' cannot see it until Add_IMP_088Row is called. Bridator Table property already points to this
        ''' table, which is what the row constructor relies on.
        ''' </summary>
        Public Function New_IMP_088Row() As _IMP_088Row
            ' NewRow builds the row through the NewRowFromBuilder override below, so the object is
            ' already an _IMP_088Row and this cast cannot fail.
            Return CType(Me.NewRow, _IMP_088Row)
        End Function

        Public Sub Remove_IMP_088Row(ByVal row As _IMP_088Row)
            ' Rows.Remove takes the row out at once rather than marking it Deleted, so no Deleted
            ' row is left in the table for later change processing. Passing a row that is not in
            ' this table raises an error from DataRowCollection.
            Me.Rows.Remove(row)
        End Sub

        Public Overloads Sub Add_IMP_088Row(ByVal row As _IMP_088Row)
            ' Rows.Add rejects a row that already belongs to this or another table. With
            ' constraints enforced, it also rejects a row whose key values duplicate an existing
            ' row. On success, Count rises by one and FindByKey can find the row.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The enumerator yields the rows as Object. A For Each whose loop variable is
            ' _IMP_088Row casts each one. Adding or removing rows while enumerating invalidates
            ' the enumerator.
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' DataTable calls this from NewRow and from its own row-creating paths, such as
            ' loading data. Every row that these paths create is therefore an _IMP_088Row whose
            ' constructor has cached this table.
            Return New _IMP_088Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' DataTable uses this type when it builds row arrays for itself. It must stay in step
            ' with NewRowFromBuilder, or those arrays would not match the rows put into them.
            Return GetType(_IMP_088Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IMP_088Row
            ' Rows.Find compares the three values, in order, with the table's primary-key columns
            ' and returns Nothing when no row matches. It throws when the table has no primary
            ' key, or when the key does not have exactly three columns. For example, the values
            ' "A", "", "1" match only a row whose first, second and third key columns hold those
            ' values. Detached rows and rows removed with Remove_IMP_088Row are not found.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IMP_088Row)
        End Function

    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _IMP_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Friend limits who can construct a row. In the code shown, only NewRowFromBuilder calls
        ''' this, with a builder that belongs to an _IMP_088DataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The table reference is cached once, because every property below reads its column
            ' objects through dtIMP_088. The cast throws if the row's table is not an
            ' _IMP_088DataTable, which NewRowFromBuilder rules out here.
            Me.dtIMP_088 = CType(Me.Table, _IMP_088DataTable)
        End Sub

        ''' <summary>
        ''' Each property below follows one pattern. The getter passes the raw cell value and the
        ''' column name to GetFieldString. The setter passes the cell's current value, the new value
        ''' and the column name to SetField. Conversion and any handling of DBNull happen in
        ''' DataRowBase, not here.
        ''' </summary>
        Public Property FLAG() As string
            Get
                ' Me(column) reads the current version of the cell. On a row marked Deleted, the
                ' DataRow indexer throws before GetFieldString runs. The column name goes along
                ' only as an argument, for the base helper's own use.
                Return Me.GetFieldString(Me(dtIMP_088.FLAGColumn), dtIMP_088.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As string)
                ' The setter reads the existing cell value before calling SetField, so on a
                ' Deleted row the read throws and nothing is written. SetField receives the column
                ' only by name, not as a DataColumn.
                Me.SetField(Me(dtIMP_088.FLAGColumn), value, dtIMP_088.FLAGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DatVar and OraVar are typed as String, so this class does not check or convert any date
        ''' or time format in them. Callers get back whatever GetFieldString produces from the cell.
        ''' </summary>
        Public Property DatVar() As string
            Get
                Return Me.GetFieldString(Me(dtIMP_088.DatVarColumn), dtIMP_088.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As string)
                Me.SetField(Me(dtIMP_088.DatVarColumn), value, dtIMP_088.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As string
            Get
                Return Me.GetFieldString(Me(dtIMP_088.OraVarColumn), dtIMP_088.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As string)
                Me.SetField(Me(dtIMP_088.OraVarColumn), value, dtIMP_088.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As string
            Get
                Return Me.GetFieldString(Me(dtIMP_088.FlagEditColumn), dtIMP_088.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As string)
                Me.SetField(Me(dtIMP_088.FlagEditColumn), value, dtIMP_088.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' FindByKey takes a first argument of this same name. If this column is part of the
        ''' primary key, a value assigned here changes which FindByKey call finds the row. With
        ''' constraints enforced, a value that duplicates another row's full key is rejected.
        ''' </summary>
        Public Property ChiavePadre() As string
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChiavePadreColumn), dtIMP_088.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As string)
                Me.SetField(Me(dtIMP_088.ChiavePadreColumn), value, dtIMP_088.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the second value in FindByKey's key array. The same key rules as ChiavePadre
        ''' apply when it is part of the primary key: changing it moves the row to a different key,
        ''' and a full-key duplicate is rejected when constraints are enforced.
        ''' </summary>
        Public Property ChiaveCustom() As string
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChiaveCustomColumn), dtIMP_088.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As string)
                Me.SetField(Me(dtIMP_088.ChiaveCustomColumn), value, dtIMP_088.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Var_Data, Var_Ora and Var_SiglaOp are each set by a separate SetField call, and nothing
        ''' in this class writes them together. A caller that needs the three treated as one edit
        ''' wraps the assignments in BeginEdit and EndEdit on the row.
        ''' </summary>
        Public Property Var_Data() As string
            Get
                Return Me.GetFieldString(Me(dtIMP_088.Var_DataColumn), dtIMP_088.Var_DataColumn.ColumnName)
            End Get
            Set(ByVal value As string)
                Me.SetField(Me(dtIMP_088.Var_DataColumn), value, dtIMP_088.Var_DataColumn.ColumnName)
            End Set
        End Property
        Public Property Var_Ora() As string
            Get
                Return Me.GetFieldString(Me(dtIMP_088.Var_OraColumn), dtIMP_088.Var_OraColumn.ColumnName)
            End Get
            Set(ByVal value As string)
                Me.SetField(Me(dtIMP_088.Var_OraColumn), value, dtIMP_088.Var_OraColumn.ColumnName)
            End Set
        End Property
        Public Property Var_SiglaOp() As string
            Get
                Return Me.GetFieldString(Me(dtIMP_088.Var_SiglaOpColumn), dtIMP_088.Var_SiglaOpColumn.ColumnName)
            End Get
            Set(ByVal value As string)
                Me.SetField(Me(dtIMP_088.Var_SiglaOpColumn), value, dtIMP_088.Var_SiglaOpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DatCtrl, OraCtrl and SiglaOpCtrl use the same pattern as the Var_ group. Each is read
        ''' from and written to its own column, so any link between the three is left to the caller.
        ''' </summary>
        Public Property DatCtrl() As string
            Get
                Return Me.GetFieldString(Me(dtIMP_088.DatCtrlColumn), dtIMP_088.DatCtrlColumn.ColumnName)
            End Get
            Set(ByVal value As string)
                Me.SetField(Me(dtIMP_088.DatCtrlColumn), value, dtIMP_088.DatCtrlColumn.ColumnName)
            End Set
        End Property
        Public Property OraCtrl() As string
            Get
                Return Me.GetFieldString(Me(dtIMP_088.OraCtrlColumn), dtIMP_088.OraCtrlColumn.ColumnName)
            End Get
            Set(ByVal value As string)
                Me.SetField(Me(dtIMP_088.OraCtrlColumn), value, dtIMP_088.OraCtrlColumn.ColumnName)
            End Set
        End Property
        Public Property SiglaOpCtrl() As string
            Get
                Return Me.GetFieldString(Me(dtIMP_088.SiglaOpCtrlColumn), dtIMP_088.SiglaOpCtrlColumn.ColumnName)
            End Get
            Set(ByVal value As string)
                Me.SetField(Me(dtIMP_088.SiglaOpCtrlColumn), value, dtIMP_088.SiglaOpCtrlColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' PronSta and DaCalcolare are plain String columns. No set of allowed values is enforced
        ''' in this class; any string accepted by SetField is stored.
        ''' </summary>
        Public Property PronSta() As string
            Get
                Return Me.GetFieldString(Me(dtIMP_088.PronStaColumn), dtIMP_088.PronStaColumn.ColumnName)
            End Get
            Set(ByVal value As string)
                Me.SetField(Me(dtIMP_088.PronStaColumn), value, dtIMP_088.PronStaColumn.ColumnName)
            End Set
        End Property
        Public Property DaCalcolare() As string
            Get
                Return Me.GetFieldString(Me(dtIMP_088.DaCalcolareColumn), dtIMP_088.DaCalcolareColumn.ColumnName)
            End Get
            Set(ByVal value As string)
                Me.SetField(Me(dtIMP_088.DaCalcolareColumn), value, dtIMP_088.DaCalcolareColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' R_PlusPatr and R_LeaseBack read and write their own columns through the same helpers.
        ''' Like the other properties, they go through dtIMP_088, so they only work on rows created
        ''' by this table's NewRowFromBuilder.
        ''' </summary>
        Public Property R_PlusPatr() As string
            Get
                Return Me.GetFieldString(Me(dtIMP_088.R_PlusPatrColumn), dtIMP_088.R_PlusPatrColumn.ColumnName)
            End Get
            Set(ByVal value As string)
                Me.SetField(Me(dtIMP_088.R_PlusPatrColumn), value, dtIMP_088.R_PlusPatrColumn.ColumnName)
            End Set
        End Property
        Public Property R_LeaseBack() As string
            Get
                Return Me.GetFieldString(Me(dtIMP_088.R_LeaseBackColumn), dtIMP_088.R_LeaseBackColumn.ColumnName)
            End Get
            Set(ByVal value As string)
                Me.SetField(Me(dtIMP_088.R_LeaseBackColumn), value, dtIMP_088.R_LeaseBackColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
