' Defines the typed table and row classes for IMP_001 inside the dsTraIMP_Anagrafica data set. The
' table exposes each of its DataColumn objects through a read-only property, and the row reads and
' writes its fields through those same column objects. Rows are created by the table's
' NewRowFromBuilder, so NewRow, loading and enumeration all yield _IMP_001Row instances that the
' casts below rely on. Each row caches its owning table when it is built and uses it for every
' field access, passing both the column value and the column name to the framework's base helpers.
' FindByKey looks rows up by the two-part key KeyDic plus Sys_NumArc. TipoDich is the only field
' whose setter checks the value, allowing 0 to 5.
Option Strict Off
Option Explicit On



Partial Public Class dsTraIMP_Anagrafica
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IMP_001DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' FinPerColumn and every other ...Column property below return the DataColumn held in a
        ''' matching dc field rather than looking the column up by name, so callers get the exact
        ''' instance the row properties use for Me(column) indexing. A field not yet assigned for
        ''' this table instance is returned as Nothing, and indexing a row with Nothing throws
        ''' ArgumentNullException.
        ''' </summary>
        Public ReadOnly Property FinPerColumn() As DataColumn
            Get
                Return Me.dcFinPer
            End Get
        End Property

        Public ReadOnly Property SimulazioneColumn() As DataColumn
            Get
                Return Me.dcSimulazione
            End Get
        End Property

        Public ReadOnly Property PrgTipoDichCNMColumn() As DataColumn
            Get
                Return Me.dcPrgTipoDichCNM
            End Get
        End Property

        Public ReadOnly Property FisDivColumn() As DataColumn
            Get
                Return Me.dcFisDiv
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property

        Public ReadOnly Property ParIvaColumn() As DataColumn
            Get
                Return Me.dcParIva
            End Get
        End Property

        Public ReadOnly Property TelefonoColumn() As DataColumn
            Get
                Return Me.dcTelefono
            End Get
        End Property

        Public ReadOnly Property FaxColumn() As DataColumn
            Get
                Return Me.dcFax
            End Get
        End Property

        Public ReadOnly Property NumRegImpColumn() As DataColumn
            Get
                Return Me.dcNumRegImp
            End Get
        End Property

        Public ReadOnly Property AliIresColumn() As DataColumn
            Get
                Return Me.dcAliIres
            End Get
        End Property

        Public ReadOnly Property AliIrapColumn() As DataColumn
            Get
                Return Me.dcAliIrap
            End Get
        End Property

        Public ReadOnly Property CognomeColumn() As DataColumn
            Get
                Return Me.dcCognome
            End Get
        End Property

        Public ReadOnly Property NomeColumn() As DataColumn
            Get
                Return Me.dcNome
            End Get
        End Property

        Public ReadOnly Property CittadColumn() As DataColumn
            Get
                Return Me.dcCittad
            End Get
        End Property

        Public ReadOnly Property DatNasColumn() As DataColumn
            Get
                Return Me.dcDatNas
            End Get
        End Property

        Public ReadOnly Property SessoColumn() As DataColumn
            Get
                Return Me.dcSesso
            End Get
        End Property

        Public ReadOnly Property CodComNasColumn() As DataColumn
            Get
                Return Me.dcCodComNas
            End Get
        End Property

        Public ReadOnly Property ComNasColumn() As DataColumn
            Get
                Return Me.dcComNas
            End Get
        End Property

        Public ReadOnly Property ProNasColumn() As DataColumn
            Get
                Return Me.dcProNas
            End Get
        End Property

        Public ReadOnly Property SiglaColumn() As DataColumn
            Get
                Return Me.dcSigla
            End Get
        End Property

        Public ReadOnly Property StaEstColumn() As DataColumn
            Get
                Return Me.dcStaEst
            End Get
        End Property

        Public ReadOnly Property CodEstColumn() As DataColumn
            Get
                Return Me.dcCodEst
            End Get
        End Property

        Public ReadOnly Property FisEstColumn() As DataColumn
            Get
                Return Me.dcFisEst
            End Get
        End Property

        Public ReadOnly Property RagSocColumn() As DataColumn
            Get
                Return Me.dcRagSoc
            End Get
        End Property

        Public ReadOnly Property CodComFisColumn() As DataColumn
            Get
                Return Me.dcCodComFis
            End Get
        End Property

        Public ReadOnly Property ComFisColumn() As DataColumn
            Get
                Return Me.dcComFis
            End Get
        End Property

        Public ReadOnly Property ProFisColumn() As DataColumn
            Get
                Return Me.dcProFis
            End Get
        End Property

        Public ReadOnly Property IndFisColumn() As DataColumn
            Get
                Return Me.dcIndFis
            End Get
        End Property

        Public ReadOnly Property CapFisColumn() As DataColumn
            Get
                Return Me.dcCapFis
            End Get
        End Property

        Public ReadOnly Property CodComForColumn() As DataColumn
            Get
                Return Me.dcCodComFor
            End Get
        End Property

        Public ReadOnly Property ComForColumn() As DataColumn
            Get
                Return Me.dcComFor
            End Get
        End Property

        Public ReadOnly Property ProForColumn() As DataColumn
            Get
                Return Me.dcProFor
            End Get
        End Property

        Public ReadOnly Property IndForColumn() As DataColumn
            Get
                Return Me.dcIndFor
            End Get
        End Property

        Public ReadOnly Property CapForColumn() As DataColumn
            Get
                Return Me.dcCapFor
            End Get
        End Property

        Public ReadOnly Property RifConvColumn() As DataColumn
            Get
                Return Me.dcRifConv
            End Get
        End Property

        ''' <summary>
        ''' CalcAliIres is followed by twelve numbered columns, IRES_2_1 to IRES_2_6 and then
        ''' IRES_1_1 to IRES_1_6. Nothing here iterates over them by index, so code that needs the
        ''' whole series must name each property.
        ''' </summary>
        Public ReadOnly Property CalcAliIresColumn() As DataColumn
            Get
                Return Me.dcCalcAliIres
            End Get
        End Property

        Public ReadOnly Property IRES_2_1Column() As DataColumn
            Get
                Return Me.dcIRES_2_1
            End Get
        End Property

        Public ReadOnly Property IRES_2_2Column() As DataColumn
            Get
                Return Me.dcIRES_2_2
            End Get
        End Property

        Public ReadOnly Property IRES_2_3Column() As DataColumn
            Get
                Return Me.dcIRES_2_3
            End Get
        End Property

        Public ReadOnly Property IRES_2_4Column() As DataColumn
            Get
                Return Me.dcIRES_2_4
            End Get
        End Property

        Public ReadOnly Property IRES_2_5Column() As DataColumn
            Get
                Return Me.dcIRES_2_5
            End Get
        End Property

        Public ReadOnly Property IRES_2_6Column() As DataColumn
            Get
                Return Me.dcIRES_2_6
            End Get
        End Property

        Public ReadOnly Property IRES_1_1Column() As DataColumn
            Get
                Return Me.dcIRES_1_1
            End Get
        End Property

        Public ReadOnly Property IRES_1_2Column() As DataColumn
            Get
                Return Me.dcIRES_1_2
            End Get
        End Property

        Public ReadOnly Property IRES_1_3Column() As DataColumn
            Get
                Return Me.dcIRES_1_3
            End Get
        End Property

        Public ReadOnly Property IRES_1_4Column() As DataColumn
            Get
                Return Me.dcIRES_1_4
            End Get
        End Property

        Public ReadOnly Property IRES_1_5Column() As DataColumn
            Get
                Return Me.dcIRES_1_5
            End Get
        End Property

        Public ReadOnly Property IRES_1_6Column() As DataColumn
            Get
                Return Me.dcIRES_1_6
            End Get
        End Property

        ''' <summary>
        ''' CalcAliIrap is followed by the same pattern, Ali_2_1 to Ali_2_6 and then Ali_1_1 to
        ''' Ali_1_6. The order of these accessors says nothing about column ordinals, which depend
        ''' only on the order the columns were added to the Columns collection.
        ''' </summary>
        Public ReadOnly Property CalcAliIrapColumn() As DataColumn
            Get
                Return Me.dcCalcAliIrap
            End Get
        End Property

        Public ReadOnly Property Ali_2_1Column() As DataColumn
            Get
                Return Me.dcAli_2_1
            End Get
        End Property

        Public ReadOnly Property Ali_2_2Column() As DataColumn
            Get
                Return Me.dcAli_2_2
            End Get
        End Property

        Public ReadOnly Property Ali_2_3Column() As DataColumn
            Get
                Return Me.dcAli_2_3
            End Get
        End Property

        Public ReadOnly Property Ali_2_4Column() As DataColumn
            Get
                Return Me.dcAli_2_4
            End Get
        End Property

        Public ReadOnly Property Ali_2_5Column() As DataColumn
            Get
                Return Me.dcAli_2_5
            End Get
        End Property

        Public ReadOnly Property Ali_2_6Column() As DataColumn
            Get
                Return Me.dcAli_2_6
            End Get
        End Property

        Public ReadOnly Property Ali_1_1Column() As DataColumn
            Get
                Return Me.dcAli_1_1
            End Get
        End Property

        Public ReadOnly Property Ali_1_2Column() As DataColumn
            Get
                Return Me.dcAli_1_2
            End Get
        End Property

        Public ReadOnly Property Ali_1_3Column() As DataColumn
            Get
                Return Me.dcAli_1_3
            End Get
        End Property

        Public ReadOnly Property Ali_1_4Column() As DataColumn
            Get
                Return Me.dcAli_1_4
            End Get
        End Property

        Public ReadOnly Property Ali_1_5Column() As DataColumn
            Get
                Return Me.dcAli_1_5
            End Get
        End Property

        Public ReadOnly Property Ali_1_6Column() As DataColumn
            Get
                Return Me.dcAli_1_6
            End Get
        End Property

        Public ReadOnly Property LiqFallColumn() As DataColumn
            Get
                Return Me.dcLiqFall
            End Get
        End Property

        Public ReadOnly Property CodifColumn() As DataColumn
            Get
                Return Me.dcCodif
            End Get
        End Property

        Public ReadOnly Property DesAtColumn() As DataColumn
            Get
                Return Me.dcDesAt
            End Get
        End Property

        Public ReadOnly Property TassazioneColumn() As DataColumn
            Get
                Return Me.dcTassazione
            End Get
        End Property

        Public ReadOnly Property TrasparenzaColumn() As DataColumn
            Get
                Return Me.dcTrasparenza
            End Get
        End Property

        Public ReadOnly Property GeneraScContColumn() As DataColumn
            Get
                Return Me.dcGeneraScCont
            End Get
        End Property

        Public ReadOnly Property TassConsColumn() As DataColumn
            Get
                Return Me.dcTassCons
            End Get
        End Property

        Public ReadOnly Property TrustColumn() As DataColumn
            Get
                Return Me.dcTrust
            End Get
        End Property

        Public ReadOnly Property RegimeSIIQColumn() As DataColumn
            Get
                Return Me.dcRegimeSIIQ
            End Get
        End Property

        Public ReadOnly Property FlagIAnnoFiscColumn() As DataColumn
            Get
                Return Me.dcFlagIAnnoFisc
            End Get
        End Property

        Public ReadOnly Property FlagIAnnoDedColumn() As DataColumn
            Get
                Return Me.dcFlagIAnnoDed
            End Get
        End Property

        Public ReadOnly Property RicStoricoColumn() As DataColumn
            Get
                Return Me.dcRicStorico
            End Get
        End Property

        Public ReadOnly Property CalcIresColumn() As DataColumn
            Get
                Return Me.dcCalcIres
            End Get
        End Property

        Public ReadOnly Property CalcIrapColumn() As DataColumn
            Get
                Return Me.dcCalcIrap
            End Get
        End Property

        Public ReadOnly Property EMailColumn() As DataColumn
            Get
                Return Me.dcEMail
            End Get
        End Property

        Public ReadOnly Property NonInviareMailColumn() As DataColumn
            Get
                Return Me.dcNonInviareMail
            End Get
        End Property

        Public ReadOnly Property MailInviataColumn() As DataColumn
            Get
                Return Me.dcMailInviata
            End Get
        End Property

        Public ReadOnly Property AttCessColumn() As DataColumn
            Get
                Return Me.dcAttCess
            End Get
        End Property

        Public ReadOnly Property CodRegColumn() As DataColumn
            Get
                Return Me.dcCodReg
            End Get
        End Property

        Public ReadOnly Property CodAttColumn() As DataColumn
            Get
                Return Me.dcCodAtt
            End Get
        End Property

        Public ReadOnly Property DesAttColumn() As DataColumn
            Get
                Return Me.dcDesAtt
            End Get
        End Property

        Public ReadOnly Property TipoContColumn() As DataColumn
            Get
                Return Me.dcTipoCont
            End Get
        End Property

        Public ReadOnly Property ImpConColumn() As DataColumn
            Get
                Return Me.dcImpCon
            End Get
        End Property

        Public ReadOnly Property StatoDivColumn() As DataColumn
            Get
                Return Me.dcStatoDiv
            End Get
        End Property

        Public ReadOnly Property StatoPFColumn() As DataColumn
            Get
                Return Me.dcStatoPF
            End Get
        End Property

        Public ReadOnly Property RegioneColumn() As DataColumn
            Get
                Return Me.dcRegione
            End Get
        End Property

        Public ReadOnly Property CalcDispIrapColumn() As DataColumn
            Get
                Return Me.dcCalcDispIrap
            End Get
        End Property

        Public ReadOnly Property CodSogColumn() As DataColumn
            Get
                Return Me.dcCodSog
            End Get
        End Property

        Public ReadOnly Property DispIrapColumn() As DataColumn
            Get
                Return Me.dcDispIrap
            End Get
        End Property

        Public ReadOnly Property SituazColumn() As DataColumn
            Get
                Return Me.dcSituaz
            End Get
        End Property

        Public ReadOnly Property NaturaColumn() As DataColumn
            Get
                Return Me.dcNatura
            End Get
        End Property

        ''' <summary>
        ''' CodRegOld through DispIrapOld sit beside CodReg, Regione, ImpCon, CodAtt, DesAtt,
        ''' CalcDispIrap, CodSog and DispIrap as separate DataColumns. Nothing in this class copies
        ''' a value from one column into its counterpart; each pair is read and written
        ''' independently.
        ''' </summary>
        Public ReadOnly Property CodRegOldColumn() As DataColumn
            Get
                Return Me.dcCodRegOld
            End Get
        End Property

        Public ReadOnly Property RegioneOldColumn() As DataColumn
            Get
                Return Me.dcRegioneOld
            End Get
        End Property

        Public ReadOnly Property ImpConOldColumn() As DataColumn
            Get
                Return Me.dcImpConOld
            End Get
        End Property

        Public ReadOnly Property CodAttOldColumn() As DataColumn
            Get
                Return Me.dcCodAttOld
            End Get
        End Property

        Public ReadOnly Property DesAttOldColumn() As DataColumn
            Get
                Return Me.dcDesAttOld
            End Get
        End Property

        Public ReadOnly Property CalcDispIrapOldColumn() As DataColumn
            Get
                Return Me.dcCalcDispIrapOld
            End Get
        End Property

        Public ReadOnly Property CodSogOldColumn() As DataColumn
            Get
                Return Me.dcCodSogOld
            End Get
        End Property

        Public ReadOnly Property DispIrapOldColumn() As DataColumn
            Get
                Return Me.dcDispIrapOld
            End Get
        End Property

        Public ReadOnly Property EditCampiColColumn() As DataColumn
            Get
                Return Me.dcEditCampiCol
            End Get
        End Property

        Public ReadOnly Property VariazioneCodFisColumn() As DataColumn
            Get
                Return Me.dcVariazioneCodFis
            End Get
        End Property

        Public ReadOnly Property StatoDivPostColumn() As DataColumn
            Get
                Return Me.dcStatoDivPost
            End Get
        End Property

        Public ReadOnly Property SocInCorsoColumn() As DataColumn
            Get
                Return Me.dcSocInCorso
            End Get
        End Property

        Public ReadOnly Property MaggiorazioneIresColumn() As DataColumn
            Get
                Return Me.dcMaggiorazioneIres
            End Get
        End Property

        Public ReadOnly Property MaggiIresAnnoPrecColumn() As DataColumn
            Get
                Return Me.dcMaggiIresAnnoPrec
            End Get
        End Property

        Public ReadOnly Property CollImmobiliDisColumn() As DataColumn
            Get
                Return Me.dcCollImmobiliDis
            End Get
        End Property

        Public ReadOnly Property MailInviataRiepColumn() As DataColumn
            Get
                Return Me.dcMailInviataRiep
            End Get
        End Property

        Public ReadOnly Property NonResidenteColumn() As DataColumn
            Get
                Return Me.dcNonResidente
            End Get
        End Property

        Public ReadOnly Property StabOrgColumn() As DataColumn
            Get
                Return Me.dcStabOrg
            End Get
        End Property

        Public ReadOnly Property ImpresaSocialeColumn() As DataColumn
            Get
                Return Me.dcImpresaSociale
            End Get
        End Property

        Public ReadOnly Property CodCafCassFiscColumn() As DataColumn
            Get
                Return Me.dcCodCafCassFisc
            End Get
        End Property

        Public ReadOnly Property AddIRESColumn() As DataColumn
            Get
                Return Me.dcAddIRES
            End Get
        End Property

        Public ReadOnly Property ContMaggColumn() As DataColumn
            Get
                Return Me.dcContMagg
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the second value FindByKey passes to Rows.Find. That search only works if
        ''' this column is in the table's primary key, placed after KeyDic.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' Sys_Identity is not part of the FindByKey key: rows are located by KeyDic and Sys_NumArc
        ''' alone, whatever this column holds.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' AddIRESNew is a column separate from AddIRES, with its own accessor; neither is derived
        ''' from the other in this class.
        ''' </summary>
        Public ReadOnly Property AddIRESNewColumn() As DataColumn
            Get
                Return Me.dcAddIRESNew
            End Get
        End Property

        ''' <summary>
        ''' Count is Rows.Count at the moment of the call. It includes rows marked Deleted but not
        ''' yet accepted, because the collection keeps them until AcceptChanges. It excludes
        ''' detached rows made by New_IMP_001Row that have not been added yet.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The default property lets callers write table(i). An index below 0, or at or above
        ''' Count, makes the Rows indexer throw IndexOutOfRangeException; with 3 rows, table(2) is
        ''' the last row and table(3) throws. The cast succeeds because every row here is built by
        ''' NewRowFromBuilder.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IMP_001Row
            Get
                Return CType(Me.Rows(index), _IMP_001Row)
            End Get
        End Property

        ''' <summary>
        ''' Clone copies the table's schema, meaning its columns and constraints, but not its rows,
        ''' as DataTable.Clone does.
        ''' </summary>
        Public Overrides Function Clone() As system.Data.DataTable
            ' The cast relies on the base Clone creating an instance of this same class; any other
            ' DataTable type would make CType throw InvalidCastException here.
            Dim cln As _IMP_001DataTable = CType(MyBase.Clone, _IMP_001DataTable)
            ' InitVars runs on the copy, not on this table, so whatever per-instance state it sets
            ' up belongs to the clone and is ready before the caller uses its column properties.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow builds a detached row filled with the columns' default values, going through
        ''' NewRowFromBuilder, which is why the cast to _IMP_001Row holds. The row is not in Rows,
        ''' not counted by Count and not found by FindByKey until Add_IMP_001Row is called.
        ''' </summary>
        Public Function New_IMP_001Row() As _IMP_001Row
            Return CType(Me.NewRow, _IMP_001Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
        ''' so no change record is left for code that later saves changes by RowState. row.Delete is
        ''' the call that keeps a Deleted row for that purpose.
        ''' </summary>
        Public Sub Remove_IMP_001Row(ByVal row As _IMP_001Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' This is the step that attaches a row obtained from New_IMP_001Row. Afterwards the row
        ''' has RowState Added, is counted by Count and can be found by FindByKey.
        ''' </summary>
        Public Sub Add_IMP_001Row(ByVal row As _IMP_001Row)
            ' Rows.Add throws if the row already belongs to this or another table. It also throws
            ' a ConstraintException if bridator KeyDic and Sys_NumArc pair duplicates an existing row
            ' under the primary key.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumeration yields the DataRow objects in Rows typed as Object, so For Each can bind
        ''' them to _IMP_001Row. Adding or removing rows of this table during the loop makes the
        ''' enumerator throw InvalidOperationException on its next step.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The DataTable calls this for every row it creates, including NewRow, loads and imports.
        ''' That makes each row in this table an _IMP_001Row, so the casts in Item, New_IMP_001Row,
        ''' FindByKey and enumeration hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As system.Data.DataRow
            Return New _IMP_001Row(builder)
        End Function

        ''' <summary>
        ''' GetRowType tells the DataTable which type to use when it allocates row arrays, such as
        ''' the results of Select or GetErrors, so those arrays hold _IMP_001Row elements.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IMP_001Row)
        End Function

        ''' <summary>
        ''' FindByKey searches the primary-key index rather than scanning rows, and the two values
        ''' must be given in key order, KeyDic first. For example, FindByKey("X", "1") returns the
        ''' row whose KeyDic is "X" and Sys_NumArc is "1", or Nothing when no row matches, since
        ''' CType of Nothing stays Nothing.
        ''' </summary>
        Public Function FindByKey(ByVal KeyDic As System.String, ByVal Sys_NumArc As System.String) As _IMP_001Row
            ' Rows.Find throws MissingPrimaryKeyException if the table has no primary key, and
            ' ArgumentException if the key does not have exactly two columns. Rows already marked
            ' Deleted are not returned.
            Return CType(Me.Rows.Find(New Object() {KeyDic, Sys_NumArc}), _IMP_001Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _IMP_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Friend keeps construction inside this assembly; rows reach callers only through the
        ''' table's NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is cast once and kept in dtIMP_001, so every property below reaches its
            ' column object through a typed field. The cast holds because the builder comes from
            ' an _IMP_001DataTable, and the field keeps that reference even after the row is
            ' removed from the table.
            Me.dtIMP_001 = CType(Me.Table, _IMP_001DataTable)
        End Sub

        ''' <summary>
        ''' FLAG, like every string property of this row, delegates to GetFieldString with the
        ''' column's current value and its name. How DBNull or empty values are turned into a string
        ''' is therefore decided by that base helper, in the same way for all string fields here.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                ' Each row property reads and writes through bridator column object, not by name
                ' lookup. The column name is passed to the base helper alongside it.
                Return MyBase.GetFieldString(Me(Me.dtIMP_001.FLAGColumn), Me.dtIMP_001.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                ' The setter hands SetField the current value, the new value and the column name.
                ' This class adds no check of its own for FLAG, so whatever SetField accepts is
                ' stored.
                MyBase.SetField(Me(Me.dtIMP_001.FLAGColumn), Value, Me.dtIMP_001.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVar and OraVar are held as strings, and nothing in this class parses them or checks
        ''' their format before SetField receives them.
        ''' </summary>
        Public Property DatVar() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIMP_001.DatVarColumn), Me.dtIMP_001.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dtIMP_001.DatVarColumn), Value, Me.dtIMP_001.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIMP_001.OraVarColumn), Me.dtIMP_001.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dtIMP_001.OraVarColumn), Value, Me.dtIMP_001.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIMP_001.FlagEditColumn), Me.dtIMP_001.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dtIMP_001.FlagEditColumn), Value, Me.dtIMP_001.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' KeyDic is the first value of the FindByKey key. After this setter changes it on an
        ''' attached row, FindByKey must be called with the new value to locate that row.
        ''' </summary>
        Public Property KeyDic() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIMP_001.KeyDicColumn), Me.dtIMP_001.KeyDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dtIMP_001.KeyDicColumn), Value, Me.dtIMP_001.KeyDicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' KeyRagSoc and KeyCodFis are ordinary string columns as far as this class goes: FindByKey
        ''' does not use them, because only KeyDic and Sys_NumArc form its key.
        ''' </summary>
        Public Property KeyRagSoc() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIMP_001.KeyRagSocColumn), Me.dtIMP_001.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dtIMP_001.KeyRagSocColumn), Value, Me.dtIMP_001.KeyRagSocColumn.ColumnName)
            End Set
        End Property

        Public Property KeyCodFis() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIMP_001.KeyCodFisColumn), Me.dtIMP_001.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dtIMP_001.KeyCodFisColumn), Value, Me.dtIMP_001.KeyCodFisColumn.ColumnName)
            End Set
        End Property

        Public Property SubIns() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIMP_001.SubInsColumn), Me.dtIMP_001.SubInsColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dtIMP_001.SubInsColumn), Value, Me.dtIMP_001.SubInsColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnag() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIMP_001.CodAnagColumn), Me.dtIMP_001.CodAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dtIMP_001.CodAnagColumn), Value, Me.dtIMP_001.CodAnagColumn.ColumnName)
            End Set
        End Property

        Public Property TipoDich() As Short
            Get
                ' TipoDich is stored as a Short, and only bridator setter restricts the range. Values
                ' already in the row, for example loaded from a database, are returned as they
                ' are, even outside 0 to 5.
                Return MyBase.GetFieldShort(Me(Me.dtIMP_001.TipoDichColumn), Me.dtIMP_001.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check compares text, not numbers: Value.ToString must appear inside
                ' "0|1|2|3|4|5". A Short's text never contains "|", so only the single digits 0 to
                ' 5 match. For example, 3 gives "3" and passes; 7 gives "7" and fails; 12 gives
                ' "12", which is not a substring because 1 and 2 are separated; and -1 gives "-1",
                ' which also fails.
                If ("0|1|2|3|4|5").Contains(Value.ToString) = False Then
                    ' A rejected value only opens a modal message box naming the value. No
                    ' exception is raised and nothing is written, so the column keeps bridator previous
                    ' content and the caller is not told the set was refused. The box also blocks
                    ' the calling thread until the user closes it.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoDich della tabella IMP_001", Value.ToString))
                Else
                    ' Reaching SetField means Value is one of 0 to 5. Callers that need to know
                    ' whether the write happened have to read TipoDich back and compare it with
                    ' what they assigned.
                    MyBase.SetField(Me(Me.dtIMP_001.TipoDichColumn), Value, Me.dtIMP_001.TipoDichColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' PrgTipoDichRed, ReddIrap, PrgTipoDichIrap and TipoDichSemp770 use GetFieldShort and
        ''' SetField with no range check, unlike TipoDich. Any Short from -32768 to 32767 is passed
        ''' straight to SetField.
        ''' </summary>
        Public Property PrgTipoDichRed() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtIMP_001.PrgTipoDichRedColumn), Me.dtIMP_001.PrgTipoDichRedColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(Me.dtIMP_001.PrgTipoDichRedColumn), Value, Me.dtIMP_001.PrgTipoDichRedColumn.ColumnName)
            End Set
        End Property

        Public Property ReddIrap() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtIMP_001.ReddIrapColumn), Me.dtIMP_001.ReddIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(Me.dtIMP_001.ReddIrapColumn), Value, Me.dtIMP_001.ReddIrapColumn.ColumnName)
            End Set
        End Property

        Public Property PrgTipoDichIrap() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtIMP_001.PrgTipoDichIrapColumn), Me.dtIMP_001.PrgTipoDichIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(Me.dtIMP_001.PrgTipoDichIrapColumn), Value, Me.dtIMP_001.PrgTipoDichIrapColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value is typed Short, so a wider value never reaches SetField. With Option Strict Off,
        ''' assigning an Integer such as 40000 narrows it implicitly at the call site and throws
        ''' OverflowException there, before this setter runs.
        ''' </summary>
        Public Property TipoDichSemp770() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtIMP_001.TipoDichSemp770Column), Me.dtIMP_001.TipoDichSemp770Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(Me.dtIMP_001.TipoDichSemp770Column), Value, Me.dtIMP_001.TipoDichSemp770Column.ColumnName)
            End Set
        End Property

    End Class


End Class
