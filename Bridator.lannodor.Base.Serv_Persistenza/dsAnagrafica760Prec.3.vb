' Declares a strongly typed table and row for the 760_001 data inside the dsAnagrafica760Prec
' dataset. The table exposes its columns as read-only properties, and the row exposes cell values
' as typed properties. The DataTable creates its rows through NewRowFromBuilder, whether by
' NewRow, Rows.Add of values or loading, so each row is a _760_001Row that caches its owning table
' once in its constructor. Row getters and setters pass the raw cell value and the column name to
' the base GetFieldString, GetFieldShort and SetField helpers. Lookup by key goes through
' Rows.Find with the pair KeyDic and Sys_NumArc, and Clone calls InitVars on the copy before
' handing it out.
Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760Prec
    Inherits DataSetBase

    Partial Public Class _760_001DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Properties"

        ''' <summary>
        ''' Each column property in this region returns its dc field directly, with no lookup by
        ''' name. The column you get is whatever this table instance holds in that field, so a
        ''' cloned table hands out its own fields rather than those of the source table.
        ''' </summary>
        Public ReadOnly Property E_OldLColumn() As DataColumn
            Get
                Return dcE_OldL
            End Get
        End Property

        Public ReadOnly Property E_OldMColumn() As DataColumn
            Get
                Return dcE_OldM
            End Get
        End Property

        Public ReadOnly Property E_OldNColumn() As DataColumn
            Get
                Return dcE_OldN
            End Get
        End Property

        Public ReadOnly Property E_OldPNColumn() As DataColumn
            Get
                Return dcE_OldPN
            End Get
        End Property

        Public ReadOnly Property E_OldXColumn() As DataColumn
            Get
                Return dcE_OldX
            End Get
        End Property

        Public ReadOnly Property E_OldOColumn() As DataColumn
            Get
                Return dcE_OldO
            End Get
        End Property

        Public ReadOnly Property E_OldQColumn() As DataColumn
            Get
                Return dcE_OldQ
            End Get
        End Property

        Public ReadOnly Property E_OldZColumn() As DataColumn
            Get
                Return dcE_OldZ
            End Get
        End Property

        Public ReadOnly Property E_OldProOneriColumn() As DataColumn
            Get
                Return dcE_OldProOneri
            End Get
        End Property

        Public ReadOnly Property E_OldTColumn() As DataColumn
            Get
                Return dcE_OldT
            End Get
        End Property

        Public ReadOnly Property E_OldUColumn() As DataColumn
            Get
                Return dcE_OldU
            End Get
        End Property

        Public ReadOnly Property E_OldWColumn() As DataColumn
            Get
                Return dcE_OldW
            End Get
        End Property

        Public ReadOnly Property E_OldACColumn() As DataColumn
            Get
                Return dcE_OldAC
            End Get
        End Property

        Public ReadOnly Property E_OldFCColumn() As DataColumn
            Get
                Return dcE_OldFC
            End Get
        End Property

        Public ReadOnly Property E_OldECColumn() As DataColumn
            Get
                Return dcE_OldEC
            End Get
        End Property

        Public ReadOnly Property E_OldCEColumn() As DataColumn
            Get
                Return dcE_OldCE
            End Get
        End Property


        ''' <summary>
        ''' E_OldComp and E_OldSocNoOp are exposed in the same way as the E_Old columns above;
        ''' nothing in this class gives them special handling.
        ''' </summary>
        Public ReadOnly Property E_OldCompColumn() As DataColumn
            Get
                Return dcE_OldComp
            End Get
        End Property

        Public ReadOnly Property E_OldSocNoOpColumn() As DataColumn
            Get
                Return dcE_OldSocNoOp
            End Get
        End Property


        ''' <summary>
        ''' The next three groups are parallel sets of five columns (CodFis, Cognome, Nome, Firma,
        ''' Titolo): one with no suffix, one with the _CNM suffix and one with the _IRAP suffix.
        ''' Each one returns its own field, so a change to one group's column does not affect the
        ''' others.
        ''' </summary>
        Public ReadOnly Property CodFisIntColumn() As DataColumn
            Get
                Return dcCodFisInt
            End Get
        End Property

        Public ReadOnly Property CognomeIntColumn() As DataColumn
            Get
                Return dcCognomeInt
            End Get
        End Property

        Public ReadOnly Property NomeIntColumn() As DataColumn
            Get
                Return dcNomeInt
            End Get
        End Property

        Public ReadOnly Property FirmaIntColumn() As DataColumn
            Get
                Return dcFirmaInt
            End Get
        End Property

        Public ReadOnly Property TitoloIntColumn() As DataColumn
            Get
                Return dcTitoloInt
            End Get
        End Property


        Public ReadOnly Property CodFisInt_CNMColumn() As DataColumn
            Get
                Return dcCodFisInt_CNM
            End Get
        End Property

        Public ReadOnly Property CognomeInt_CNMColumn() As DataColumn
            Get
                Return dcCognomeInt_CNM
            End Get
        End Property

        Public ReadOnly Property NomeInt_CNMColumn() As DataColumn
            Get
                Return dcNomeInt_CNM
            End Get
        End Property

        Public ReadOnly Property FirmaInt_CNMColumn() As DataColumn
            Get
                Return dcFirmaInt_CNM
            End Get
        End Property

        Public ReadOnly Property TitoloInt_CNMColumn() As DataColumn
            Get
                Return dcTitoloInt_CNM
            End Get
        End Property


        Public ReadOnly Property CodFisInt_IRAPColumn() As DataColumn
            Get
                Return dcCodFisInt_IRAP
            End Get
        End Property

        Public ReadOnly Property CognomeInt_IRAPColumn() As DataColumn
            Get
                Return dcCognomeInt_IRAP
            End Get
        End Property

        Public ReadOnly Property NomeInt_IRAPColumn() As DataColumn
            Get
                Return dcNomeInt_IRAP
            End Get
        End Property

        Public ReadOnly Property FirmaInt_IRAPColumn() As DataColumn
            Get
                Return dcFirmaInt_IRAP
            End Get
        End Property

        Public ReadOnly Property TitoloInt_IRAPColumn() As DataColumn
            Get
                Return dcTitoloInt_IRAP
            End Get
        End Property

        ''' <summary>
        ''' E_OldTR and E_OldAcconti have S_Old counterparts further down, S_OldTR and S_OldAcconti;
        ''' the pairs are separate columns with separate fields.
        ''' </summary>
        Public ReadOnly Property E_OldTRColumn() As DataColumn
            Get
                Return dcE_OldTR
            End Get
        End Property


        Public ReadOnly Property E_OldAccontiColumn() As DataColumn
            Get
                Return dcE_OldAcconti
            End Get
        End Property


        Public ReadOnly Property S_OldTRColumn() As DataColumn
            Get
                Return dcS_OldTR
            End Get
        End Property


        Public ReadOnly Property S_OldAccontiColumn() As DataColumn
            Get
                Return dcS_OldAcconti
            End Get
        End Property

        Public ReadOnly Property ModVersEPColumn() As DataColumn
            Get
                Return dcModVersEP
            End Get
        End Property

        Public ReadOnly Property VarLegColumn() As DataColumn
            Get
                Return dcVarLeg
            End Get
        End Property


        Public ReadOnly Property VarFisColumn() As DataColumn
            Get
                Return dcVarFis
            End Get
        End Property

        ''' <summary>
        ''' The _2 suffixed S_Old columns are distinct from any same-letter columns that have no
        ''' suffix.
        ''' </summary>
        Public ReadOnly Property S_OldI_2Column() As DataColumn
            Get
                Return dcS_OldI_2
            End Get
        End Property
        Public ReadOnly Property S_OldO_2Column() As DataColumn
            Get
                Return dcS_OldO_2
            End Get
        End Property
        Public ReadOnly Property S_OldV_2Column() As DataColumn
            Get
                Return dcS_OldV_2
            End Get
        End Property

        Public ReadOnly Property S_OldOPColumn() As DataColumn
            Get
                Return dcS_OldOP
            End Get
        End Property
        Public ReadOnly Property S_OldHColumn() As DataColumn
            Get
                Return dcS_OldH
            End Get
        End Property
        Public ReadOnly Property S_OldLColumn() As DataColumn
            Get
                Return dcS_OldL
            End Get
        End Property
        Public ReadOnly Property S_OldTColumn() As DataColumn
            Get
                Return dcS_OldT
            End Get
        End Property
        Public ReadOnly Property S_OldRSColumn() As DataColumn
            Get
                Return dcS_OldRS
            End Get
        End Property
        Public ReadOnly Property S_OldVOColumn() As DataColumn
            Get
                Return dcS_OldVO
            End Get
        End Property
        Public ReadOnly Property S_OldDIColumn() As DataColumn
            Get
                Return dcS_OldDI
            End Get
        End Property
        Public ReadOnly Property AddIRESColumn() As DataColumn
            Get
                Return dcAddIRES
            End Get
        End Property
        Public ReadOnly Property ImpresaSocialeColumn() As DataColumn
            Get
                Return dcImpresaSociale
            End Get
        End Property

        Public ReadOnly Property S_OldDirCamColumn() As DataColumn
            Get
                Return dcS_OldDirCam
            End Get
        End Property

        Public ReadOnly Property E_OldDirCamColumn() As DataColumn
            Get
                Return dcE_OldDirCam
            End Get
        End Property

        Public ReadOnly Property E_OldOPColumn() As DataColumn
            Get
                Return dcE_OldOP
            End Get
        End Property

        Public ReadOnly Property E_OldDIColumn() As DataColumn
            Get
                Return dcE_OldDI
            End Get
        End Property

        Public ReadOnly Property E_OldVOColumn() As DataColumn
            Get
                Return dcE_OldVO
            End Get
        End Property

        Public ReadOnly Property CodCafCassFiscColumn() As DataColumn
            Get
                Return dcCodCafCassFisc
            End Get
        End Property


        ''' <summary>
        ''' The three StatoOTPImpTel columns follow the same Redd, Irap and CNM split used by other
        ''' parallel column groups in this table.
        ''' </summary>
        Public ReadOnly Property StatoOTPImpTelReddColumn() As DataColumn
            Get
                Return dcStatoOTPImpTelRedd
            End Get
        End Property

        Public ReadOnly Property StatoOTPImpTelIrapColumn() As DataColumn
            Get
                Return dcStatoOTPImpTelIrap
            End Get
        End Property

        Public ReadOnly Property StatoOTPImpTelCNMColumn() As DataColumn
            Get
                Return dcStatoOTPImpTelCNM
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the second value FindByKey passes to Rows.Find, after KeyDic.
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


        ''' <summary>
        ''' Returns the number of items in the collection.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not yet been accepted. Count
                ' can therefore exceed the number of rows whose fields can still be read through
                ' Item.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexer to retrieve the element at the specified index.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_001Row
            Get
                ' An index below 0 or at or above Count throws. A row marked Deleted is still
                ' returned, but reading bridator fields throws.
                Return CType(Me.Rows(index), _760_001Row)
            End Get
        End Property

#End Region

#Region "Clone"

        Public Overrides Function Clone() As System.Data.DataTable
            ' MyBase.Clone copies the schema and constraints but no rows, so the returned table
            ' starts empty.
            Dim cln As _760_001DataTable = CType(MyBase.Clone, _760_001DataTable)
            ' This runs on the clone so bridator column fields are set up for that instance before any
            ' column property or row accessor is used on it.
            cln.InitVars()
            ' The caller receives the copy with InitVars already run, so its column properties are
            ' ready to use at once.
            Return cln
        End Function

#End Region

#Region "AddRow"

        Public Function New_760_001Row() As _760_001Row
            ' NewRow builds the row through NewRowFromBuilder, so this cast holds. The row is
            ' detached, and its columns hold their defaults until it is passed to Add_760_001Row.
            ' Until then Count, FindByKey and enumeration do not see it.
            Return CType(Me.NewRow, _760_001Row)
        End Function

#End Region

#Region "RemoveRow"

        Public Sub Remove_760_001Row(ByVal row As _760_001Row)
            ' Rows.Remove acts like Delete followed by AcceptChanges. The row leaves the table at
            ' once and leaves no Deleted entry behind for a later update to send as a deletion.
            Me.Rows.Remove(row)
        End Sub

#End Region

#Region "AddRow"

        ''' <summary>
        ''' This is the step that attaches a row from New_760_001Row. Only after it succeeds do
        ''' Count, Item, FindByKey and enumeration include the row.
        ''' </summary>
        Public Sub Add_760_001Row(ByVal row As _760_001Row)
            ' Rows.Add throws if the row already belongs to this or another table, or if bridator
            ' values break a constraint such as a duplicate primary key.
            Me.Rows.Add(row)
        End Sub

#End Region

#Region "GetEnumerator"

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields each DataRow as Object, including rows marked Deleted. A For Each caller can
            ' declare its loop variable as _760_001Row because NewRowFromBuilder creates every row
            ' in this table as that type.
            Return Me.Rows.GetEnumerator
        End Function

#End Region

#Region "NewRowFromBuilder"

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' The DataTable calls this for each row it creates, through NewRow, Rows.Add of values
            ' or loading. As a result each row runs the constructor that caches its owning table.
            Return New _760_001Row(builder)
        End Function

#End Region

#Region "GetRowType"

        Protected Overrides Function GetRowType() As System.Type
            ' The DataTable uses this type when it allocates row arrays, such as the result of
            ' Select, so those arrays are typed as _760_001Row.
            Return GetType(_760_001Row)
        End Function

#End Region

#Region "FindByKey"

        Public Function FindByKey(ByVal KeyDic As String, ByVal Sys_NumArc As String) As _760_001Row
            ' Rows.Find needs the table's primary key to be exactly these two columns, in this
            ' order, and throws if the table has no primary key. When no row matches it returns
            ' Nothing, and the CType passes that through, so callers must check for Nothing.
            ' Example: FindByKey("A", "1") looks for the row whose key values equal "A" then "1".
            Return CType(Me.Rows.Find(New Object() {KeyDic, Sys_NumArc}), _760_001Row)
        End Function

#End Region


    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_001Row
        Inherits DataRowBase

#Region "Constructors"

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            ' Friend keeps construction inside this assembly. NewRowFromBuilder is the path shown
            ' that calls this constructor.
            MyBase.New(rb)
            ' The owning table is captured once here. Every property below finds bridator column
            ' through this field rather than looking the column up by name.
            Me.dt760_001 = CType(Me.Table, _760_001DataTable)
        End Sub

#End Region

#Region "Properties"

        Public Property FLAG() As String
            Get
                ' Me(column) reads the Current version of the cell, so unsaved edits are visible
                ' here. That raw object and the column name go to GetFieldString, which produces
                ' the String returned. The same read pattern is repeated by each String property
                ' in this region.
                Return Me.GetFieldString(Me(Me.dt760_001.FLAGColumn), dt760_001.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Me(column) is read before the write and passed together with the new value and
                ' the column name. SetField decides how the cell is stored. The same setter
                ' pattern is repeated by the other properties in this region.
                Me.SetField(Me(Me.dt760_001.FLAGColumn), value, dt760_001.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.DatVarColumn), dt760_001.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.DatVarColumn), value, dt760_001.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.OraVarColumn), dt760_001.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.OraVarColumn), value, dt760_001.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.FlagEditColumn), dt760_001.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.FlagEditColumn), value, dt760_001.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' KeyDic is the first key value used by FindByKey. Changing it on a row that is already in
        ''' the table changes which lookup finds that row.
        ''' </summary>
        Public Property KeyDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.KeyDicColumn), dt760_001.KeyDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.KeyDicColumn), value, dt760_001.KeyDicColumn.ColumnName)
            End Set
        End Property

        Public Property KeyRagSoc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.KeyRagSocColumn), dt760_001.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.KeyRagSocColumn), value, dt760_001.KeyRagSocColumn.ColumnName)
            End Set
        End Property

        Public Property KeyCodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.KeyCodFisColumn), dt760_001.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.KeyCodFisColumn), value, dt760_001.KeyCodFisColumn.ColumnName)
            End Set
        End Property

        Public Property SubIns() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.SubInsColumn), dt760_001.SubInsColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.SubInsColumn), value, dt760_001.SubInsColumn.ColumnName)
            End Set
        End Property

        Public Property C_CodReg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.C_CodRegColumn), dt760_001.C_CodRegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.C_CodRegColumn), value, dt760_001.C_CodRegColumn.ColumnName)
            End Set
        End Property

        Public Property C_CodPro() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.C_CodProColumn), dt760_001.C_CodProColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.C_CodProColumn), value, dt760_001.C_CodProColumn.ColumnName)
            End Set
        End Property

        Public Property C_CodCom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.C_CodComColumn), dt760_001.C_CodComColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.C_CodComColumn), value, dt760_001.C_CodComColumn.ColumnName)
            End Set
        End Property

        Public Property C_CodZon() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.C_CodZonColumn), dt760_001.C_CodZonColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.C_CodZonColumn), value, dt760_001.C_CodZonColumn.ColumnName)
            End Set
        End Property

        Public Property KEYCAF() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.KEYCAFColumn), dt760_001.KEYCAFColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.KEYCAFColumn), value, dt760_001.KEYCAFColumn.ColumnName)
            End Set
        End Property

        Public Property SocEnte() As Short
            Get
                ' GetFieldShort is used here instead of GetFieldString, so the cell is returned as
                ' a Short.
                Return Me.GetFieldShort(Me(Me.dt760_001.SocEnteColumn), dt760_001.SocEnteColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The test is a substring search on the text "0|1". A Short's text holds only
                ' digits and possibly a minus sign, so only "0" and "1" match. For example, 1
                ' passes, while 10 gives "10" and -1 gives "-1", and both are rejected.
                If Not "0|1".Contains(value.ToString) Then
                    ' On rejection this shows a message box and returns without writing, so the
                    ' cell keeps its previous value and no exception reaches the caller.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SocEnte della tabella 760_001", value.ToString))
                Else
                    ' The write happens only on the accepted branch, after the value has passed
                    ' the 0 or 1 test.
                    Me.SetField(Me(Me.dt760_001.SocEnteColumn), value, dt760_001.SocEnteColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property SocEnteSav() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.SocEnteSavColumn), dt760_001.SocEnteSavColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Unlike SocEnte, this setter has no range check, so any Short value passes
                ' through to SetField.
                Me.SetField(Me(Me.dt760_001.SocEnteSavColumn), value, dt760_001.SocEnteSavColumn.ColumnName)
            End Set
        End Property

        Public Property EntiPubblici() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.EntiPubbliciColumn), dt760_001.EntiPubbliciColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.EntiPubbliciColumn), value, dt760_001.EntiPubbliciColumn.ColumnName)
            End Set
        End Property

        Public Property PrgForn() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.PrgFornColumn), dt760_001.PrgFornColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.PrgFornColumn), value, dt760_001.PrgFornColumn.ColumnName)
            End Set
        End Property

        Public Property ScaForn() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ScaFornColumn), dt760_001.ScaFornColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.ScaFornColumn), value, dt760_001.ScaFornColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnag() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodAnagColumn), dt760_001.CodAnagColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.CodAnagColumn), value, dt760_001.CodAnagColumn.ColumnName)
            End Set
        End Property

        Public Property KEYCAF_CNM() As String
            Get
                ' KEYCAF_CNM is a separate column from KEYCAF; setting one leaves the other
                ' unchanged.
                Return Me.GetFieldString(Me(Me.dt760_001.KEYCAF_CNMColumn), dt760_001.KEYCAF_CNMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.KEYCAF_CNMColumn), value, dt760_001.KEYCAF_CNMColumn.ColumnName)
            End Set
        End Property


#End Region

    End Class


End Class
