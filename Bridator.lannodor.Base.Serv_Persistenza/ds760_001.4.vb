' Defines the typed table and row for the 760_001 data. The table part exposes each column as a
' DataColumn property, and it counts, indexes, clones, creates, adds, removes and finds rows by
' the pair KeyDic and Sys_NumArc. The row part wraps fields as typed String or Short properties.
' The table's NewRowFromBuilder makes every row a _760_001Row, which is what lets the indexer,
' New_760_001Row and FindByKey cast with DirectCast. Each row caches its owning table when built
' and takes column objects from it, so every row property passes through the table's column fields
' and the base helpers GetFieldString, GetFieldShort and SetField. SocEnte is the only property
' shown whose setter screens a value before storing it.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_001
    Inherits DataSetBase

    Partial Public Class _760_001DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each Column property returns the DataColumn kept in its dc field instead of looking the
        ''' column up by name, so callers get the same object the row accessors pass to Me(column);
        ''' the field is read on every call, so the result is whatever that field holds on this
        ''' table instance at the time.
        ''' </summary>
        Public ReadOnly Property E_OldZColumn() As DataColumn
            Get
                Return Me.dcE_OldZ
            End Get
        End Property

        Public ReadOnly Property E_OldProOneriColumn() As DataColumn
            Get
                Return Me.dcE_OldProOneri
            End Get
        End Property

        Public ReadOnly Property E_OldTColumn() As DataColumn
            Get
                Return Me.dcE_OldT
            End Get
        End Property

        Public ReadOnly Property E_OldUColumn() As DataColumn
            Get
                Return Me.dcE_OldU
            End Get
        End Property

        Public ReadOnly Property E_OldWColumn() As DataColumn
            Get
                Return Me.dcE_OldW
            End Get
        End Property

        Public ReadOnly Property E_OldACColumn() As DataColumn
            Get
                Return Me.dcE_OldAC
            End Get
        End Property

        Public ReadOnly Property E_OldFCColumn() As DataColumn
            Get
                Return Me.dcE_OldFC
            End Get
        End Property

        Public ReadOnly Property E_OldECColumn() As DataColumn
            Get
                Return Me.dcE_OldEC
            End Get
        End Property

        Public ReadOnly Property E_OldCEColumn() As DataColumn
            Get
                Return Me.dcE_OldCE
            End Get
        End Property

        Public ReadOnly Property E_OldCompColumn() As DataColumn
            Get
                Return Me.dcE_OldComp
            End Get
        End Property

        Public ReadOnly Property E_OldSocNoOpColumn() As DataColumn
            Get
                Return Me.dcE_OldSocNoOp
            End Get
        End Property

        ''' <summary>
        ''' The CodFisInt, CognomeInt, NomeInt, FirmaInt and TitoloInt group is repeated below with
        ''' the _CNM and _IRAP suffixes as distinct columns with their own fields, so a caller
        ''' selects the group by choosing the property, and each group is read and written on its
        ''' own.
        ''' </summary>
        Public ReadOnly Property CodFisIntColumn() As DataColumn
            Get
                Return Me.dcCodFisInt
            End Get
        End Property

        Public ReadOnly Property CognomeIntColumn() As DataColumn
            Get
                Return Me.dcCognomeInt
            End Get
        End Property

        Public ReadOnly Property NomeIntColumn() As DataColumn
            Get
                Return Me.dcNomeInt
            End Get
        End Property

        Public ReadOnly Property FirmaIntColumn() As DataColumn
            Get
                Return Me.dcFirmaInt
            End Get
        End Property

        Public ReadOnly Property TitoloIntColumn() As DataColumn
            Get
                Return Me.dcTitoloInt
            End Get
        End Property

        Public ReadOnly Property CodFisInt_CNMColumn() As DataColumn
            Get
                Return Me.dcCodFisInt_CNM
            End Get
        End Property

        Public ReadOnly Property CognomeInt_CNMColumn() As DataColumn
            Get
                Return Me.dcCognomeInt_CNM
            End Get
        End Property

        Public ReadOnly Property NomeInt_CNMColumn() As DataColumn
            Get
                Return Me.dcNomeInt_CNM
            End Get
        End Property

        Public ReadOnly Property FirmaInt_CNMColumn() As DataColumn
            Get
                Return Me.dcFirmaInt_CNM
            End Get
        End Property

        Public ReadOnly Property TitoloInt_CNMColumn() As DataColumn
            Get
                Return Me.dcTitoloInt_CNM
            End Get
        End Property

        ''' <summary>
        ''' The _IRAP set mirrors the plain and _CNM sets one for one, in the same order of CodFis,
        ''' Cognome, Nome, Firma and Titolo.
        ''' </summary>
        Public ReadOnly Property CodFisInt_IRAPColumn() As DataColumn
            Get
                Return Me.dcCodFisInt_IRAP
            End Get
        End Property

        Public ReadOnly Property CognomeInt_IRAPColumn() As DataColumn
            Get
                Return Me.dcCognomeInt_IRAP
            End Get
        End Property

        Public ReadOnly Property NomeInt_IRAPColumn() As DataColumn
            Get
                Return Me.dcNomeInt_IRAP
            End Get
        End Property

        Public ReadOnly Property FirmaInt_IRAPColumn() As DataColumn
            Get
                Return Me.dcFirmaInt_IRAP
            End Get
        End Property

        Public ReadOnly Property TitoloInt_IRAPColumn() As DataColumn
            Get
                Return Me.dcTitoloInt_IRAP
            End Get
        End Property

        Public ReadOnly Property E_OldTRColumn() As DataColumn
            Get
                Return Me.dcE_OldTR
            End Get
        End Property

        Public ReadOnly Property E_OldAccontiColumn() As DataColumn
            Get
                Return Me.dcE_OldAcconti
            End Get
        End Property

        Public ReadOnly Property S_OldTRColumn() As DataColumn
            Get
                Return Me.dcS_OldTR
            End Get
        End Property

        Public ReadOnly Property S_OldAccontiColumn() As DataColumn
            Get
                Return Me.dcS_OldAcconti
            End Get
        End Property

        Public ReadOnly Property ModVersEPColumn() As DataColumn
            Get
                Return Me.dcModVersEP
            End Get
        End Property

        Public ReadOnly Property VarLegColumn() As DataColumn
            Get
                Return Me.dcVarLeg
            End Get
        End Property

        Public ReadOnly Property VarFisColumn() As DataColumn
            Get
                Return Me.dcVarFis
            End Get
        End Property

        Public ReadOnly Property S_OldI_2Column() As DataColumn
            Get
                Return Me.dcS_OldI_2
            End Get
        End Property

        Public ReadOnly Property S_OldO_2Column() As DataColumn
            Get
                Return Me.dcS_OldO_2
            End Get
        End Property

        Public ReadOnly Property S_OldV_2Column() As DataColumn
            Get
                Return Me.dcS_OldV_2
            End Get
        End Property

        Public ReadOnly Property S_OldOPColumn() As DataColumn
            Get
                Return Me.dcS_OldOP
            End Get
        End Property

        Public ReadOnly Property S_OldHColumn() As DataColumn
            Get
                Return Me.dcS_OldH
            End Get
        End Property

        Public ReadOnly Property S_OldLColumn() As DataColumn
            Get
                Return Me.dcS_OldL
            End Get
        End Property

        Public ReadOnly Property S_OldTColumn() As DataColumn
            Get
                Return Me.dcS_OldT
            End Get
        End Property

        Public ReadOnly Property S_OldRSColumn() As DataColumn
            Get
                Return Me.dcS_OldRS
            End Get
        End Property

        Public ReadOnly Property S_OldVOColumn() As DataColumn
            Get
                Return Me.dcS_OldVO
            End Get
        End Property

        Public ReadOnly Property S_OldDIColumn() As DataColumn
            Get
                Return Me.dcS_OldDI
            End Get
        End Property

        Public ReadOnly Property AddIRESColumn() As DataColumn
            Get
                Return Me.dcAddIRES
            End Get
        End Property

        Public ReadOnly Property ImpresaSocialeColumn() As DataColumn
            Get
                Return Me.dcImpresaSociale
            End Get
        End Property

        Public ReadOnly Property S_OldDirCamColumn() As DataColumn
            Get
                Return Me.dcS_OldDirCam
            End Get
        End Property

        Public ReadOnly Property E_OldDirCamColumn() As DataColumn
            Get
                Return Me.dcE_OldDirCam
            End Get
        End Property

        Public ReadOnly Property E_OldOPColumn() As DataColumn
            Get
                Return Me.dcE_OldOP
            End Get
        End Property

        Public ReadOnly Property E_OldDIColumn() As DataColumn
            Get
                Return Me.dcE_OldDI
            End Get
        End Property

        Public ReadOnly Property E_OldVOColumn() As DataColumn
            Get
                Return Me.dcE_OldVO
            End Get
        End Property

        Public ReadOnly Property CodCafCassFiscColumn() As DataColumn
            Get
                Return Me.dcCodCafCassFisc
            End Get
        End Property

        Public ReadOnly Property StatoOTPImpTelReddColumn() As DataColumn
            Get
                Return Me.dcStatoOTPImpTelRedd
            End Get
        End Property

        Public ReadOnly Property StatoOTPImpTelIrapColumn() As DataColumn
            Get
                Return Me.dcStatoOTPImpTelIrap
            End Get
        End Property

        Public ReadOnly Property StatoOTPImpTelCNMColumn() As DataColumn
            Get
                Return Me.dcStatoOTPImpTelCNM
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the second key value that FindByKey passes to Rows.Find, after KeyDic.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count includes rows whose state is Deleted until changes are accepted, so this
        ''' count can exceed the number of rows whose fields can still be read.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count()
            End Get
        End Property

        ''' <summary>
        ''' The Rows indexer throws IndexOutOfRangeException for an index below zero or not less
        ''' than Count. The cast holds because NewRowFromBuilder builds every row of this table as
        ''' _760_001Row. A row returned here may be in the Deleted state, and reading its fields
        ''' then throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_001Row
            Get
                Return DirectCast(Me.Rows(index), _760_001Row)
            End Get
        End Property


        Public Overrides Function Clone() As System.Data.DataTable
            ' The result of the base Clone is cast to this class, so base Clone must produce an
            ' instance of _760_001DataTable or this line throws InvalidCastException;
            ' DataTable.Clone copies structure and constraints but no rows.
            Dim copy As _760_001DataTable = DirectCast(MyBase.Clone(), _760_001DataTable)
            ' InitVars runs on the copy before it is handed back, so whatever per-instance setup
            ' it does is in place before anyone reads the copy's column properties.
            copy.InitVars()
            Return copy
        End Function


        Public Function New_760_001Row() As _760_001Row
            ' NewRow builds the row through NewRowFromBuilder, so the cast holds; the row is
            ' detached, carries the table's schema and default values, and stays out of Rows until
            ' Add_760_001Row is called.
            Return DirectCast(Me.NewRow(), _760_001Row)
        End Function

        Public Sub Remove_760_001Row(ByVal row As _760_001Row)
            ' Rows.Remove deletes the row and accepts that change at once, so the row leaves the
            ' collection as detached rather than staying behind in the Deleted state; any later
            ' save then has no deleted row to carry.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_001Row(ByVal row As _760_001Row)
            ' Rows.Add throws if the row already belongs to a table, and, with constraints
            ' enforced, throws ConstraintException when its KeyDic and Sys_NumArc pair duplicates
            ' a row already present.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows in collection order and yields rows typed as Object, so a For Each
            ' loop over the table can declare its variable as _760_001Row; adding or removing rows
            ' during the loop invalidates the enumerator.
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row the table creates goes through here, whether it comes from NewRow or from
            ' loading, which is what makes the DirectCast calls in the indexer, New_760_001Row and
            ' FindByKey sound.
            Return New _760_001Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            ' DataTable uses this type when it builds row arrays, so arrays returned by operations
            ' such as Select are created with _760_001Row elements and can be cast to that array
            ' type.
            Return GetType(_760_001Row)
        End Function


        Public Overloads Function FindByKey(ByVal KeyDic As String, ByVal Sys_NumArc As String) As _760_001Row
            ' Rows.Find matches the values against the primary key columns in key order and throws
            ' MissingPrimaryKeyException if the table has no primary key. For example,
            ' FindByKey("A", "1") finds the row whose key columns hold "A" and "1", while swapping
            ' the arguments searches for a different key. No match returns Nothing, and DirectCast
            ' passes Nothing through unchanged.
            Return DirectCast(Me.Rows.Find(New Object() {KeyDic, Sys_NumArc}), _760_001Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _760_001Row
        Inherits DataRowBase

        ''' <summary>
        ''' Friend, so rows are only built by the table through bridator DataRowBuilder and never
        ''' constructed on their own.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' MyBase.New must come first in the constructor, and Me.Table is usable only after the
            ' base constructor has taken the builder that ties the row to its table.
            MyBase.New(rb)
            ' Caches the owning table as bridator typed class, so the property accessors can reach the
            ' named column fields without a cast on each access. The row class is marked
            ' DebuggerStepThrough, so the debugger steps over these accessors rather than into
            ' them.
            Me.dt760_001 = DirectCast(Me.Table, _760_001DataTable)
        End Sub

        ''' <summary>
        ''' Every property below follows one pattern. The getter passes the cell's current value and
        ''' the column name to a base helper that returns the typed result, and the setter passes
        ''' the current cell value, the new value and the column name to SetField, so the cell is
        ''' read before it is written.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' Me(column) reads the Default version of the cell before GetFieldString is
                ' entered, so on a row in the Deleted state this read throws
                ' DeletedRowInaccessibleException, whatever the helper does.
                Return Me.GetFieldString(Me(dt760_001.FLAGColumn), dt760_001.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.FLAGColumn), Value, dt760_001.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.DatVarColumn), dt760_001.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.DatVarColumn), Value, dt760_001.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.OraVarColumn), dt760_001.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.OraVarColumn), Value, dt760_001.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.FlagEditColumn), dt760_001.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.FlagEditColumn), Value, dt760_001.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' KeyDic is the first of the two values FindByKey searches on, so changing it on a row
        ''' already in the table changes the key that finds that row.
        ''' </summary>
        Public Property KeyDic() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.KeyDicColumn), dt760_001.KeyDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.KeyDicColumn), Value, dt760_001.KeyDicColumn.ColumnName)
            End Set
        End Property

        Public Property KeyRagSoc() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.KeyRagSocColumn), dt760_001.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.KeyRagSocColumn), Value, dt760_001.KeyRagSocColumn.ColumnName)
            End Set
        End Property

        Public Property KeyCodFis() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.KeyCodFisColumn), dt760_001.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.KeyCodFisColumn), Value, dt760_001.KeyCodFisColumn.ColumnName)
            End Set
        End Property

        Public Property SubIns() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.SubInsColumn), dt760_001.SubInsColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.SubInsColumn), Value, dt760_001.SubInsColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' C_CodReg, C_CodPro, C_CodCom and C_CodZon are four separate String columns, each read
        ''' and written on its own with no check between them.
        ''' </summary>
        Public Property C_CodReg() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.C_CodRegColumn), dt760_001.C_CodRegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.C_CodRegColumn), Value, dt760_001.C_CodRegColumn.ColumnName)
            End Set
        End Property

        Public Property C_CodPro() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.C_CodProColumn), dt760_001.C_CodProColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.C_CodProColumn), Value, dt760_001.C_CodProColumn.ColumnName)
            End Set
        End Property

        Public Property C_CodCom() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.C_CodComColumn), dt760_001.C_CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.C_CodComColumn), Value, dt760_001.C_CodComColumn.ColumnName)
            End Set
        End Property

        Public Property C_CodZon() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.C_CodZonColumn), dt760_001.C_CodZonColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.C_CodZonColumn), Value, dt760_001.C_CodZonColumn.ColumnName)
            End Set
        End Property

        Public Property KEYCAF() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.KEYCAFColumn), dt760_001.KEYCAFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.KEYCAFColumn), Value, dt760_001.KEYCAFColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter goes through GetFieldShort rather than GetFieldString, so it yields a Short,
        ''' and the setter below compares that Short's text form against the allowed values.
        ''' </summary>
        Public Property SocEnte() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_001.SocEnteColumn), dt760_001.SocEnteColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                'Controlla se il valore passto alla Property è uno di quelli ammessi nella combo associata alla colonna stessa
                If Not ("0|1").Contains(Value.ToString()) Then
                    ' Only 0 and 1 get past the check. It tests whether the text of the value
                    ' appears inside "0|1", and no other Short formats to a substring of it; for
                    ' example 10 and -1 are both rejected. A rejected value shows a modal message
                    ' box and returns without throwing, so the field keeps bridator previous value and
                    ' the caller gets no error to detect.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SocEnte della tabella 760_001", Value.ToString()))
                    Return
                End If
                Me.SetField(Me(dt760_001.SocEnteColumn), Value, dt760_001.SocEnteColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike SocEnte, this setter stores any Short without screening it, so values such as 10
        ''' or -1 reach SetField here.
        ''' </summary>
        Public Property SocEnteSav() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_001.SocEnteSavColumn), dt760_001.SocEnteSavColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_001.SocEnteSavColumn), Value, dt760_001.SocEnteSavColumn.ColumnName)
            End Set
        End Property

        Public Property EntiPubblici() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.EntiPubbliciColumn), dt760_001.EntiPubbliciColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.EntiPubbliciColumn), Value, dt760_001.EntiPubbliciColumn.ColumnName)
            End Set
        End Property

        Public Property PrgForn() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.PrgFornColumn), dt760_001.PrgFornColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.PrgFornColumn), Value, dt760_001.PrgFornColumn.ColumnName)
            End Set
        End Property

        Public Property ScaForn() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.ScaFornColumn), dt760_001.ScaFornColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.ScaFornColumn), Value, dt760_001.ScaFornColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnag() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CodAnagColumn), dt760_001.CodAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.CodAnagColumn), Value, dt760_001.CodAnagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' KEYCAF_CNM, PrgForn_CNM and ScaForn_CNM are distinct columns from KEYCAF, PrgForn and
        ''' ScaForn, so setting one of the plain properties leaves its _CNM counterpart unchanged in
        ''' the code shown.
        ''' </summary>
        Public Property KEYCAF_CNM() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.KEYCAF_CNMColumn), dt760_001.KEYCAF_CNMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.KEYCAF_CNMColumn), Value, dt760_001.KEYCAF_CNMColumn.ColumnName)
            End Set
        End Property

        Public Property PrgForn_CNM() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.PrgForn_CNMColumn), dt760_001.PrgForn_CNMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.PrgForn_CNMColumn), Value, dt760_001.PrgForn_CNMColumn.ColumnName)
            End Set
        End Property

        Public Property ScaForn_CNM() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.ScaForn_CNMColumn), dt760_001.ScaForn_CNMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.ScaForn_CNMColumn), Value, dt760_001.ScaForn_CNMColumn.ColumnName)
            End Set
        End Property


    End Class
End Class
