' Gives typed access to one table of the ds760_087 dataset: the table class exposes each of its
' DataColumns through a read-only property backed by a cached field, and the row class wraps cells
' in typed properties. Rows come only from the table, because NewRow calls NewRowFromBuilder,
' which builds a _760_087Row whose constructor caches its owning table so every property can reach
' the column objects. Row getters and setters hand the cell and its column name to the GetField
' and SetField helpers, which do the conversion and storage. FindByKey looks rows up by the
' three-part key ChiavePadre, ChiaveCustom, Sys_NumArc, and it needs the table's primary key set
' to those columns in that order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_087
    Inherits DataSetBase

#Region "DataTable"

    Partial Public Class _760_087DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Properties"

        ''' <summary>
        ''' Every column accessor in this region returns its cached field directly, with no lookup
        ''' by column name, so it is only as right as that field's binding; a clone gets its own
        ''' binding through InitVars, as the comment in Clone explains.
        ''' </summary>
        Public ReadOnly Property A_ImpQuoInvioDicIrapColumn() As DataColumn
            Get
                Return dcA_ImpQuoInvioDicIrap
            End Get
        End Property

        ''' <summary>
        ''' The B_ group holds B_ReddEuro followed by Perc, Minimo, Massimo, CalTotale and Totale,
        ''' the same five suffixes that the E_ group repeats after E_TotCompPos.
        ''' </summary>
        Public ReadOnly Property B_ReddEuroColumn() As DataColumn
            Get
                Return dcB_ReddEuro
            End Get
        End Property

        Public ReadOnly Property B_PercColumn() As DataColumn
            Get
                Return dcB_Perc
            End Get
        End Property

        Public ReadOnly Property B_MinimoColumn() As DataColumn
            Get
                Return dcB_Minimo
            End Get
        End Property

        Public ReadOnly Property B_MassimoColumn() As DataColumn
            Get
                Return dcB_Massimo
            End Get
        End Property

        Public ReadOnly Property B_CalTotaleColumn() As DataColumn
            Get
                Return dcB_CalTotale
            End Get
        End Property

        Public ReadOnly Property B_TotaleColumn() As DataColumn
            Get
                Return dcB_Totale
            End Get
        End Property

        ''' <summary>
        ''' C_ columns are grouped by the two-letter suffixes RA, RB, RH, RL, RM, RO and RW, with a
        ''' C_Num column and a value column for each suffix; C_Totale sits between the RB and RH
        ''' pairs.
        ''' </summary>
        Public ReadOnly Property C_NumRAColumn() As DataColumn
            Get
                Return dcC_NumRA
            End Get
        End Property

        Public ReadOnly Property C_RAColumn() As DataColumn
            Get
                Return dcC_RA
            End Get
        End Property

        Public ReadOnly Property C_NumRBColumn() As DataColumn
            Get
                Return dcC_NumRB
            End Get
        End Property

        Public ReadOnly Property C_RBColumn() As DataColumn
            Get
                Return dcC_RB
            End Get
        End Property

        Public ReadOnly Property C_TotaleColumn() As DataColumn
            Get
                Return dcC_Totale
            End Get
        End Property

        Public ReadOnly Property C_NumRHColumn() As DataColumn
            Get
                Return dcC_NumRH
            End Get
        End Property

        Public ReadOnly Property C_RHColumn() As DataColumn
            Get
                Return dcC_RH
            End Get
        End Property

        Public ReadOnly Property C_NumRLColumn() As DataColumn
            Get
                Return dcC_NumRL
            End Get
        End Property

        Public ReadOnly Property C_RLColumn() As DataColumn
            Get
                Return dcC_RL
            End Get
        End Property

        Public ReadOnly Property C_NumRMColumn() As DataColumn
            Get
                Return dcC_NumRM
            End Get
        End Property

        Public ReadOnly Property C_RMColumn() As DataColumn
            Get
                Return dcC_RM
            End Get
        End Property

        Public ReadOnly Property C_NumROColumn() As DataColumn
            Get
                Return dcC_NumRO
            End Get
        End Property

        Public ReadOnly Property C_ROColumn() As DataColumn
            Get
                Return dcC_RO
            End Get
        End Property

        Public ReadOnly Property C_NumRWColumn() As DataColumn
            Get
                Return dcC_NumRW
            End Get
        End Property

        Public ReadOnly Property C_RWColumn() As DataColumn
            Get
                Return dcC_RW
            End Get
        End Property

        ''' <summary>
        ''' The C_Fra accessors cover the same seven suffixes in the same order as the C_Num and
        ''' value pairs above, so the three groups stay in one-to-one match.
        ''' </summary>
        Public ReadOnly Property C_FraRAColumn() As DataColumn
            Get
                Return dcC_FraRA
            End Get
        End Property

        Public ReadOnly Property C_FraRBColumn() As DataColumn
            Get
                Return dcC_FraRB
            End Get
        End Property

        Public ReadOnly Property C_FraRHColumn() As DataColumn
            Get
                Return dcC_FraRH
            End Get
        End Property

        Public ReadOnly Property C_FraRLColumn() As DataColumn
            Get
                Return dcC_FraRL
            End Get
        End Property

        Public ReadOnly Property C_FraRMColumn() As DataColumn
            Get
                Return dcC_FraRM
            End Get
        End Property

        Public ReadOnly Property C_FraROColumn() As DataColumn
            Get
                Return dcC_FraRO
            End Get
        End Property

        Public ReadOnly Property C_FraRWColumn() As DataColumn
            Get
                Return dcC_FraRW
            End Get
        End Property

        ''' <summary>
        ''' Each D_ value column from D_IE through D_Studi has a D_NumMod counterpart further down;
        ''' D_Totale is the only D_ value column without one.
        ''' </summary>
        Public ReadOnly Property D_IEColumn() As DataColumn
            Get
                Return dcD_IE
            End Get
        End Property

        Public ReadOnly Property D_IKColumn() As DataColumn
            Get
                Return dcD_IK
            End Get
        End Property

        Public ReadOnly Property D_RAColumn() As DataColumn
            Get
                Return dcD_RA
            End Get
        End Property

        Public ReadOnly Property D_RBColumn() As DataColumn
            Get
                Return dcD_RB
            End Get
        End Property

        Public ReadOnly Property D_CEColumn() As DataColumn
            Get
                Return dcD_CE
            End Get
        End Property

        Public ReadOnly Property D_TRColumn() As DataColumn
            Get
                Return dcD_TR
            End Get
        End Property

        Public ReadOnly Property D_RCColumn() As DataColumn
            Get
                Return dcD_RC
            End Get
        End Property

        Public ReadOnly Property D_RDColumn() As DataColumn
            Get
                Return dcD_RD
            End Get
        End Property

        Public ReadOnly Property D_REColumn() As DataColumn
            Get
                Return dcD_RE
            End Get
        End Property

        Public ReadOnly Property D_RFColumn() As DataColumn
            Get
                Return dcD_RF
            End Get
        End Property

        Public ReadOnly Property D_RGColumn() As DataColumn
            Get
                Return dcD_RG
            End Get
        End Property

        Public ReadOnly Property D_RSColumn() As DataColumn
            Get
                Return dcD_RS
            End Get
        End Property

        Public ReadOnly Property D_RHColumn() As DataColumn
            Get
                Return dcD_RH
            End Get
        End Property

        Public ReadOnly Property D_RIColumn() As DataColumn
            Get
                Return dcD_RI
            End Get
        End Property

        Public ReadOnly Property D_RKColumn() As DataColumn
            Get
                Return dcD_RK
            End Get
        End Property

        Public ReadOnly Property D_RLColumn() As DataColumn
            Get
                Return dcD_RL
            End Get
        End Property

        Public ReadOnly Property D_RMColumn() As DataColumn
            Get
                Return dcD_RM
            End Get
        End Property

        Public ReadOnly Property D_PNColumn() As DataColumn
            Get
                Return dcD_PN
            End Get
        End Property

        Public ReadOnly Property D_ROColumn() As DataColumn
            Get
                Return dcD_RO
            End Get
        End Property

        Public ReadOnly Property D_RQColumn() As DataColumn
            Get
                Return dcD_RQ
            End Get
        End Property

        Public ReadOnly Property D_RTColumn() As DataColumn
            Get
                Return dcD_RT
            End Get
        End Property

        Public ReadOnly Property D_RUColumn() As DataColumn
            Get
                Return dcD_RU
            End Get
        End Property

        Public ReadOnly Property D_RXColumn() As DataColumn
            Get
                Return dcD_RX
            End Get
        End Property

        Public ReadOnly Property D_RWColumn() As DataColumn
            Get
                Return dcD_RW
            End Get
        End Property

        Public ReadOnly Property D_RZColumn() As DataColumn
            Get
                Return dcD_RZ
            End Get
        End Property

        Public ReadOnly Property D_FCColumn() As DataColumn
            Get
                Return dcD_FC
            End Get
        End Property

        Public ReadOnly Property D_ACColumn() As DataColumn
            Get
                Return dcD_AC
            End Get
        End Property

        Public ReadOnly Property D_DIColumn() As DataColumn
            Get
                Return dcD_DI
            End Get
        End Property

        Public ReadOnly Property D_VOColumn() As DataColumn
            Get
                Return dcD_VO
            End Get
        End Property

        Public ReadOnly Property D_ISColumn() As DataColumn
            Get
                Return dcD_IS
            End Get
        End Property

        Public ReadOnly Property D_IRColumn() As DataColumn
            Get
                Return dcD_IR
            End Get
        End Property

        Public ReadOnly Property D_RNColumn() As DataColumn
            Get
                Return dcD_RN
            End Get
        End Property

        Public ReadOnly Property D_OPColumn() As DataColumn
            Get
                Return dcD_OP
            End Get
        End Property

        Public ReadOnly Property D_StudiColumn() As DataColumn
            Get
                Return dcD_Studi
            End Get
        End Property

        Public ReadOnly Property D_TotaleColumn() As DataColumn
            Get
                Return dcD_Totale
            End Get
        End Property

        ''' <summary>
        ''' The D_NumMod accessors mirror the D_ value columns one for one and in the same order,
        ''' except that D_NumModDI and D_NumModVO come after D_NumModRN instead of after D_NumModAC.
        ''' </summary>
        Public ReadOnly Property D_NumModIEColumn() As DataColumn
            Get
                Return dcD_NumModIE
            End Get
        End Property

        Public ReadOnly Property D_NumModIKColumn() As DataColumn
            Get
                Return dcD_NumModIK
            End Get
        End Property

        Public ReadOnly Property D_NumModRAColumn() As DataColumn
            Get
                Return dcD_NumModRA
            End Get
        End Property

        Public ReadOnly Property D_NumModRBColumn() As DataColumn
            Get
                Return dcD_NumModRB
            End Get
        End Property

        Public ReadOnly Property D_NumModCEColumn() As DataColumn
            Get
                Return dcD_NumModCE
            End Get
        End Property

        Public ReadOnly Property D_NumModTRColumn() As DataColumn
            Get
                Return dcD_NumModTR
            End Get
        End Property

        Public ReadOnly Property D_NumModRCColumn() As DataColumn
            Get
                Return dcD_NumModRC
            End Get
        End Property

        Public ReadOnly Property D_NumModRDColumn() As DataColumn
            Get
                Return dcD_NumModRD
            End Get
        End Property

        Public ReadOnly Property D_NumModREColumn() As DataColumn
            Get
                Return dcD_NumModRE
            End Get
        End Property

        Public ReadOnly Property D_NumModRFColumn() As DataColumn
            Get
                Return dcD_NumModRF
            End Get
        End Property

        Public ReadOnly Property D_NumModRGColumn() As DataColumn
            Get
                Return dcD_NumModRG
            End Get
        End Property

        Public ReadOnly Property D_NumModRSColumn() As DataColumn
            Get
                Return dcD_NumModRS
            End Get
        End Property

        Public ReadOnly Property D_NumModRHColumn() As DataColumn
            Get
                Return dcD_NumModRH
            End Get
        End Property

        Public ReadOnly Property D_NumModRIColumn() As DataColumn
            Get
                Return dcD_NumModRI
            End Get
        End Property

        Public ReadOnly Property D_NumModRKColumn() As DataColumn
            Get
                Return dcD_NumModRK
            End Get
        End Property

        Public ReadOnly Property D_NumModRLColumn() As DataColumn
            Get
                Return dcD_NumModRL
            End Get
        End Property

        Public ReadOnly Property D_NumModRMColumn() As DataColumn
            Get
                Return dcD_NumModRM
            End Get
        End Property

        Public ReadOnly Property D_NumModPNColumn() As DataColumn
            Get
                Return dcD_NumModPN
            End Get
        End Property

        Public ReadOnly Property D_NumModROColumn() As DataColumn
            Get
                Return dcD_NumModRO
            End Get
        End Property

        Public ReadOnly Property D_NumModRQColumn() As DataColumn
            Get
                Return dcD_NumModRQ
            End Get
        End Property

        Public ReadOnly Property D_NumModRTColumn() As DataColumn
            Get
                Return dcD_NumModRT
            End Get
        End Property

        Public ReadOnly Property D_NumModRUColumn() As DataColumn
            Get
                Return dcD_NumModRU
            End Get
        End Property

        Public ReadOnly Property D_NumModRXColumn() As DataColumn
            Get
                Return dcD_NumModRX
            End Get
        End Property

        Public ReadOnly Property D_NumModRWColumn() As DataColumn
            Get
                Return dcD_NumModRW
            End Get
        End Property

        Public ReadOnly Property D_NumModRZColumn() As DataColumn
            Get
                Return dcD_NumModRZ
            End Get
        End Property

        Public ReadOnly Property D_NumModFCColumn() As DataColumn
            Get
                Return dcD_NumModFC
            End Get
        End Property

        Public ReadOnly Property D_NumModACColumn() As DataColumn
            Get
                Return dcD_NumModAC
            End Get
        End Property

        Public ReadOnly Property D_NumModISColumn() As DataColumn
            Get
                Return dcD_NumModIS
            End Get
        End Property

        Public ReadOnly Property D_NumModIRColumn() As DataColumn
            Get
                Return dcD_NumModIR
            End Get
        End Property

        Public ReadOnly Property D_NumModRNColumn() As DataColumn
            Get
                Return dcD_NumModRN
            End Get
        End Property

        Public ReadOnly Property D_NumModDIColumn() As DataColumn
            Get
                Return dcD_NumModDI
            End Get
        End Property

        Public ReadOnly Property D_NumModVOColumn() As DataColumn
            Get
                Return dcD_NumModVO
            End Get
        End Property

        Public ReadOnly Property D_NumModOPColumn() As DataColumn
            Get
                Return dcD_NumModOP
            End Get
        End Property

        Public ReadOnly Property D_NumModStudiColumn() As DataColumn
            Get
                Return dcD_NumModStudi
            End Get
        End Property

        ''' <summary>
        ''' E_TotCompPos opens the E_ group, followed by the same Perc, Minimo, Massimo, CalTotale
        ''' and Totale sequence that the B_ group uses.
        ''' </summary>
        Public ReadOnly Property E_TotCompPosColumn() As DataColumn
            Get
                Return dcE_TotCompPos
            End Get
        End Property

        Public ReadOnly Property E_PercColumn() As DataColumn
            Get
                Return dcE_Perc
            End Get
        End Property

        Public ReadOnly Property E_MinimoColumn() As DataColumn
            Get
                Return dcE_Minimo
            End Get
        End Property

        Public ReadOnly Property E_MassimoColumn() As DataColumn
            Get
                Return dcE_Massimo
            End Get
        End Property

        Public ReadOnly Property E_CalTotaleColumn() As DataColumn
            Get
                Return dcE_CalTotale
            End Get
        End Property

        Public ReadOnly Property E_TotaleColumn() As DataColumn
            Get
                Return dcE_Totale
            End Get
        End Property

        ''' <summary>
        ''' CalcTot, MaxComp and Compenso stand outside the lettered groups, while Comp_A to Comp_E
        ''' reuse the section letters A to E of the column prefixes above.
        ''' </summary>
        Public ReadOnly Property CalcTotColumn() As DataColumn
            Get
                Return dcCalcTot
            End Get
        End Property

        Public ReadOnly Property MaxCompColumn() As DataColumn
            Get
                Return dcMaxComp
            End Get
        End Property

        Public ReadOnly Property CompensoColumn() As DataColumn
            Get
                Return dcCompenso
            End Get
        End Property

        Public ReadOnly Property Comp_AColumn() As DataColumn
            Get
                Return dcComp_A
            End Get
        End Property

        Public ReadOnly Property Comp_BColumn() As DataColumn
            Get
                Return dcComp_B
            End Get
        End Property

        Public ReadOnly Property Comp_CColumn() As DataColumn
            Get
                Return dcComp_C
            End Get
        End Property

        Public ReadOnly Property Comp_DColumn() As DataColumn
            Get
                Return dcComp_D
            End Get
        End Property

        Public ReadOnly Property Comp_EColumn() As DataColumn
            Get
                Return dcComp_E
            End Get
        End Property

        Public ReadOnly Property PagatoColumn() As DataColumn
            Get
                Return dcPagato
            End Get
        End Property

        ''' <summary>
        ''' These four A_ accessors come after all the other groups instead of next to
        ''' A_ImpQuoInvioDicIrap, so accessor order here does not follow prefix order.
        ''' </summary>
        Public ReadOnly Property A_IVAFEIAccColumn() As DataColumn
            Get
                Return dcA_IVAFEIAcc
            End Get
        End Property

        Public ReadOnly Property A_IVAFEIIAccColumn() As DataColumn
            Get
                Return dcA_IVAFEIIAcc
            End Get
        End Property

        Public ReadOnly Property A_IVIEIAccColumn() As DataColumn
            Get
                Return dcA_IVIEIAcc
            End Get
        End Property

        Public ReadOnly Property A_IVIEIIAccColumn() As DataColumn
            Get
                Return dcA_IVIEIIAcc
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the third part of the key that FindByKey searches on, after ChiavePadre
        ''' and ChiaveCustom.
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

        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count is read on every call and includes rows marked Deleted that are not
                ' yet accepted, because they stay in the collection until AcceptChanges.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is the position in Rows, not a key, and an out-of-range index throws. Use
        ''' FindByKey to look up a row by bridator key.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_087Row
            Get
                ' The cast holds because every row in this table is built by NewRowFromBuilder as
                ' a _760_087Row.
                Return CType(Me.Rows(index), _760_087Row)
            End Get
        End Property

#End Region

#Region "Control"

        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone copies the schema without any rows and creates an instance of this
            ' derived type, which is why the CType to _760_087DataTable succeeds.
            Dim cln As _760_087DataTable = CType(MyBase.Clone(), _760_087DataTable)
            ' InitVars runs on the clone so bridator column fields belong to the clone's own columns.
            ' Without it, the typed column properties on the clone would not be set up for bridator
            ' columns.
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_087Row() As _760_087Row
            ' NewRow returns a detached row that already has the table's columns and defaults; it
            ' is not in Rows until Add_760_087Row is called, and the cast works because NewRow
            ' goes through NewRowFromBuilder.
            Return CType(Me.NewRow(), _760_087Row)
        End Function

        Public Sub Remove_760_087Row(ByVal row As _760_087Row)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' Deleted the way DataRow.Delete does, so no pending deletion is left for a later
            ' update to send.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_087Row(ByVal row As _760_087Row)
            ' Rows.Add throws if the row belongs to another table or is already in this one, and
            ' it enforces the table's constraints, so a duplicate primary key raises a
            ' ConstraintException here.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumeration yields the rows as Object, and each one can be cast to _760_087Row for
            ' the same reason the indexer's cast holds.
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this from NewRow and when it loads rows, which is how every row in
            ' the table becomes a _760_087Row and how the Friend constructor is reached.
            Return New _760_087Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' DataTable uses this type when it builds row arrays, so the arrays that calls such as
            ' Select return can be cast to _760_087Row arrays.
            Return GetType(_760_087Row)
        End Function

#End Region

#Region "FindByKey"

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_087Row
            ' Rows.Find matches the three values in order against the table's primary key columns
            ' and returns Nothing when no row matches; it throws MissingPrimaryKeyException if no
            ' key is set, and it throws ArgumentException if the key does not have exactly three
            ' columns.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_087Row)
        End Function
#End Region

    End Class
#End Region

#Region "DataRow"

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_087Row
        Inherits DataRowBase

        ''' <summary>
        ''' This is Friend so that rows are only created through the table's row builder, which ties
        ''' each row to bridator table.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor binds the row to the builder's table, so Me.Table is already
            ' set when the next line reads it, even though the row is not yet in Rows.
            MyBase.New(rb)
            ' The typed table is cached once so that each property below can reach its column
            ' object without a cast or a lookup; every later property access goes through this
            ' field.
            dt760_087 = CType(Me.Table, _760_087DataTable)
        End Sub

#Region "Properties"

        ''' <summary>
        ''' Each string property reads its cell through GetFieldString with the column name, and it
        ''' writes by passing the current cell, the new value and the column name to SetField, so
        ''' conversion and null handling happen in those helpers rather than here.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' Me(column) indexes the row by DataColumn and reads the current version of the
                ' cell, so reading a row marked Deleted this way throws
                ' DeletedRowInaccessibleException.
                Return GetFieldString(Me(dt760_087.FLAGColumn), dt760_087.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter does no checking of its own, so any string, Nothing included, goes
                ' straight to SetField.
                SetField(Me(dt760_087.FLAGColumn), Value, dt760_087.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_087.DatVarColumn), dt760_087.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_087.DatVarColumn), Value, dt760_087.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_087.OraVarColumn), dt760_087.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_087.OraVarColumn), Value, dt760_087.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_087.FlagEditColumn), dt760_087.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_087.FlagEditColumn), Value, dt760_087.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre and ChiaveCustom are the first two parts of the key that FindByKey searches
        ''' on; changing them on a row already in the table changes which key finds it, and once the
        ''' primary key is set, a clash with another row raises a ConstraintException.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_087.ChiavePadreColumn), dt760_087.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_087.ChiavePadreColumn), Value, dt760_087.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_087.ChiaveCustomColumn), dt760_087.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_087.ChiaveCustomColumn), Value, dt760_087.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodComp() As String
            Get
                Return GetFieldString(Me(dt760_087.CodCompColumn), dt760_087.CodCompColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_087.CodCompColumn), Value, dt760_087.CodCompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each Decimal column with an overload has two properties: the parameterless one can be
        ''' read and written and passes False for bolNegative to GetFieldDec, while the ReadOnly
        ''' overload passes the caller's flag through unchanged.
        ''' </summary>
        Public Property CompUnicoPrec() As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.CompUnicoPrecColumn), dt760_087.CompUnicoPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_087.CompUnicoPrecColumn), Value, dt760_087.CompUnicoPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic picks this overload by its argument, so row.CompUnicoPrec(True) reaches
        ''' this getter and plain row.CompUnicoPrec reaches the read/write property above.
        ''' </summary>
        Public ReadOnly Property CompUnicoPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.CompUnicoPrecColumn), dt760_087.CompUnicoPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Scaricato() As String
            Get
                Return GetFieldString(Me(dt760_087.ScaricatoColumn), dt760_087.ScaricatoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_087.ScaricatoColumn), Value, dt760_087.ScaricatoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' GetFieldShort reads the cell with the column name, the same pattern as the string and
        ''' Decimal getters; only the setter below adds a check.
        ''' </summary>
        Public Property Calcolo() As Short
            Get
                Return GetFieldShort(Me(dt760_087.CalcoloColumn), dt760_087.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value.ToString is searched as a substring of "0|1|2", and the separators let
                ' only single digits match: 1 gives "1", which is found; 12 gives "12", which is
                ' not found because a bar splits the digits; -1 gives "-1", which is not found
                ' either.
                If Not "0|1|2".Contains(Value.ToString()) Then
                    ' A rejected value opens a modal message box that names the value and the
                    ' Calcolo column of table 760_087, and no exception is raised, so the caller
                    ' gets no signal from the call itself that nothing was stored.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_087", Value.ToString))
                    ' Exit Property leaves the cell at its previous value, so SetField is reached
                    ' only for 0, 1 or 2.
                    Exit Property
                End If
                SetField(Me(dt760_087.CalcoloColumn), Value, dt760_087.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property A_Base() As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.A_BaseColumn), dt760_087.A_BaseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_087.A_BaseColumn), Value, dt760_087.A_BaseColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with CompUnicoPrec, A_Base(flag) is read-only and forwards the flag, while plain
        ''' A_Base always passes False.
        ''' </summary>
        Public ReadOnly Property A_Base(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.A_BaseColumn), dt760_087.A_BaseColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A_Totale() As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.A_TotaleColumn), dt760_087.A_TotaleColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_087.A_TotaleColumn), Value, dt760_087.A_TotaleColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reading A_Totale(True) or A_Totale(False) through this overload never writes the cell;
        ''' writes go only through the parameterless property above.
        ''' </summary>
        Public ReadOnly Property A_Totale(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.A_TotaleColumn), dt760_087.A_TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A_NumTotQuaComp() As Short
            Get
                Return GetFieldShort(Me(dt760_087.A_NumTotQuaCompColumn), dt760_087.A_NumTotQuaCompColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' A_NumTotQuaComp is a Short with no range check in bridator setter, unlike Calcolo.
                SetField(Me(dt760_087.A_NumTotQuaCompColumn), Value, dt760_087.A_NumTotQuaCompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A_Tariffa follows the Decimal pattern but has no bolNegative overload, unlike
        ''' CompUnicoPrec, A_Base and A_Totale, so callers always get the False path of GetFieldDec.
        ''' </summary>
        Public Property A_Tariffa() As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.A_TariffaColumn), dt760_087.A_TariffaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_087.A_TariffaColumn), Value, dt760_087.A_TariffaColumn.ColumnName)
            End Set
        End Property

#End Region


    End Class

#End Region

End Class
