' Exposes the 760_072 table of a typed dataset as a strongly typed table and a typed row class.
' Rows enter the table through NewRow, which calls NewRowFromBuilder; the row constructor then
' stores its owning table in dt760_072. Each row property uses that stored table to pick its
' column, and passes the cell value and the column name to base helpers to read or write. Two
' Short properties check the value against a fixed list before writing. FindByKey searches for a
' row by three values. Option Strict Off allows implicit narrowing conversions and late binding,
' so a type mismatch in these calls fails at run time rather than at compile time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_072
    Inherits DataSetBase

    Partial Public Class _760_072DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each column property from here through Sys_NumDicColumn returns the matching dc field as
        ''' it is, with no lookup by name. The row properties index cells by column objects like
        ''' these and use their ColumnName, so a null field would make those accessors fail.
        ''' </summary>
        Public ReadOnly Property OnFiscContrColumn() As DataColumn
            Get
                OnFiscContrColumn = dcOnFiscContr
            End Get
        End Property

        Public ReadOnly Property OnUtSocColumn() As DataColumn
            Get
                OnUtSocColumn = dcOnUtSoc
            End Get
        End Property

        Public ReadOnly Property SpeseUltPerColumn() As DataColumn
            Get
                SpeseUltPerColumn = dcSpeseUltPer
            End Get
        End Property

        Public ReadOnly Property VarRimColumn() As DataColumn
            Get
                VarRimColumn = dcVarRim
            End Get
        End Property

        Public ReadOnly Property SpeManColumn() As DataColumn
            Get
                SpeManColumn = dcSpeMan
            End Get
        End Property

        Public ReadOnly Property SvalAccMinColumn() As DataColumn
            Get
                SvalAccMinColumn = dcSvalAccMin
            End Get
        End Property

        Public ReadOnly Property RegForfSocAgrColumn() As DataColumn
            Get
                RegForfSocAgrColumn = dcRegForfSocAgr
            End Get
        End Property

        Public ReadOnly Property SpeseMezziTraspColumn() As DataColumn
            Get
                SpeseMezziTraspColumn = dcSpeseMezziTrasp
            End Get
        End Property

        Public ReadOnly Property SpeCompNegQuoDedColumn() As DataColumn
            Get
                SpeCompNegQuoDedColumn = dcSpeCompNegQuoDed
            End Get
        End Property

        Public ReadOnly Property SpeCompNegLimColumn() As DataColumn
            Get
                SpeCompNegLimColumn = dcSpeCompNegLim
            End Get
        End Property

        Public ReadOnly Property RegForfAutotraspColumn() As DataColumn
            Get
                RegForfAutotraspColumn = dcRegForfAutotrasp
            End Get
        End Property

        Public ReadOnly Property NolOccNaviTraspColumn() As DataColumn
            Get
                NolOccNaviTraspColumn = dcNolOccNaviTrasp
            End Get
        End Property

        Public ReadOnly Property RegForfAttProdColumn() As DataColumn
            Get
                RegForfAttProdColumn = dcRegForfAttProd
            End Get
        End Property

        Public ReadOnly Property ImpMarTonnageColumn() As DataColumn
            Get
                ImpMarTonnageColumn = dcImpMarTonnage
            End Get
        End Property

        Public ReadOnly Property PlusvCessAzColumn() As DataColumn
            Get
                PlusvCessAzColumn = dcPlusvCessAz
            End Get
        End Property

        Public ReadOnly Property AltriProvNoCompReddColumn() As DataColumn
            Get
                AltriProvNoCompReddColumn = dcAltriProvNoCompRedd
            End Get
        End Property

        Public ReadOnly Property DedForfImpCarbColumn() As DataColumn
            Get
                DedForfImpCarbColumn = dcDedForfImpCarb
            End Get
        End Property

        ''' <summary>
        ''' Like its neighbours, this returns the cached column object and adds no logic. The table
        ''' holds one such field per exposed column.
        ''' </summary>
        Public ReadOnly Property ContrViadottoGenovaColumn() As DataColumn
            Get
                ContrViadottoGenovaColumn = dcContrViadottoGenova
            End Get
        End Property

        Public ReadOnly Property ContrAltriCompNegColumn() As DataColumn
            Get
                ContrAltriCompNegColumn = dcContrAltriCompNeg
            End Get
        End Property

        Public ReadOnly Property AltreRettFiscColumn() As DataColumn
            Get
                AltreRettFiscColumn = dcAltreRettFisc
            End Get
        End Property

        Public ReadOnly Property DivSocEstContColumn() As DataColumn
            Get
                DivSocEstContColumn = dcDivSocEstCont
            End Get
        End Property

        Public ReadOnly Property TrasfAzColumn() As DataColumn
            Get
                TrasfAzColumn = dcTrasfAz
            End Get
        End Property

        Public ReadOnly Property RettFiscColumn() As DataColumn
            Get
                RettFiscColumn = dcRettFisc
            End Get
        End Property

        Public ReadOnly Property SpesePiuEserciziColumn() As DataColumn
            Get
                SpesePiuEserciziColumn = dcSpesePiuEsercizi
            End Get
        End Property

        Public ReadOnly Property SpeseStudiRicColumn() As DataColumn
            Get
                SpeseStudiRicColumn = dcSpeseStudiRic
            End Get
        End Property

        Public ReadOnly Property SpeseManutenzioneColumn() As DataColumn
            Get
                SpeseManutenzioneColumn = dcSpeseManutenzione
            End Get
        End Property

        Public ReadOnly Property CompensiNonCorrColumn() As DataColumn
            Get
                CompensiNonCorrColumn = dcCompensiNonCorr
            End Get
        End Property

        Public ReadOnly Property PlusvalenzePatrimColumn() As DataColumn
            Get
                PlusvalenzePatrimColumn = dcPlusvalenzePatrim
            End Get
        End Property

        Public ReadOnly Property SopprAttiveColumn() As DataColumn
            Get
                SopprAttiveColumn = dcSopprAttive
            End Get
        End Property

        Public ReadOnly Property ContrLibColumn() As DataColumn
            Get
                ContrLibColumn = dcContrLib
            End Get
        End Property

        Public ReadOnly Property CompensiCorrColumn() As DataColumn
            Get
                CompensiCorrColumn = dcCompensiCorr
            End Get
        End Property

        Public ReadOnly Property TotaleProspRolColumn() As DataColumn
            Get
                TotaleProspRolColumn = dcTotaleProspRol
            End Get
        End Property

        ''' <summary>
        ''' From here on, several columns carry Flag in their name. Their properties are still plain
        ''' DataColumn getters, and the values these columns hold are not checked here.
        ''' </summary>
        Public ReadOnly Property SpeNewCostDedFlagColumn() As DataColumn
            Get
                SpeNewCostDedFlagColumn = dcSpeNewCostDedFlag
            End Get
        End Property

        Public ReadOnly Property Int17062016_FlagCorrColumn() As DataColumn
            Get
                Int17062016_FlagCorrColumn = dcInt17062016_FlagCorr
            End Get
        End Property

        Public ReadOnly Property Int17062016_CorrColumn() As DataColumn
            Get
                Int17062016_CorrColumn = dcInt17062016_Corr
            End Get
        End Property

        Public ReadOnly Property VarDimVal13_FlagColumn() As DataColumn
            Get
                VarDimVal13_FlagColumn = dcVarDimVal13_Flag
            End Get
        End Property

        Public ReadOnly Property F122_IntPassDed_FlagColumn() As DataColumn
            Get
                F122_IntPassDed_FlagColumn = dcF122_IntPassDed_Flag
            End Get
        End Property

        ''' <summary>
        ''' The VarDimCod and VarDimVal properties come in pairs with the same number (81, 82, 85 to
        ''' 89, and later 91 to 94). Each returns its own cached column independently.
        ''' </summary>
        Public ReadOnly Property VarDimCod81Column() As DataColumn
            Get
                VarDimCod81Column = dcVarDimCod81
            End Get
        End Property

        Public ReadOnly Property VarDimVal81Column() As DataColumn
            Get
                VarDimVal81Column = dcVarDimVal81
            End Get
        End Property

        Public ReadOnly Property VarDimCod82Column() As DataColumn
            Get
                VarDimCod82Column = dcVarDimCod82
            End Get
        End Property

        Public ReadOnly Property VarDimVal82Column() As DataColumn
            Get
                VarDimVal82Column = dcVarDimVal82
            End Get
        End Property

        Public ReadOnly Property VarDimCod85Column() As DataColumn
            Get
                VarDimCod85Column = dcVarDimCod85
            End Get
        End Property

        Public ReadOnly Property VarDimVal85Column() As DataColumn
            Get
                VarDimVal85Column = dcVarDimVal85
            End Get
        End Property

        Public ReadOnly Property VarDimCod86Column() As DataColumn
            Get
                VarDimCod86Column = dcVarDimCod86
            End Get
        End Property

        Public ReadOnly Property VarDimVal86Column() As DataColumn
            Get
                VarDimVal86Column = dcVarDimVal86
            End Get
        End Property

        Public ReadOnly Property VarDimCod87Column() As DataColumn
            Get
                VarDimCod87Column = dcVarDimCod87
            End Get
        End Property

        Public ReadOnly Property VarDimVal87Column() As DataColumn
            Get
                VarDimVal87Column = dcVarDimVal87
            End Get
        End Property

        Public ReadOnly Property VarDimCod88Column() As DataColumn
            Get
                VarDimCod88Column = dcVarDimCod88
            End Get
        End Property

        Public ReadOnly Property VarDimVal88Column() As DataColumn
            Get
                VarDimVal88Column = dcVarDimVal88
            End Get
        End Property

        Public ReadOnly Property VarDimCod89Column() As DataColumn
            Get
                VarDimCod89Column = dcVarDimCod89
            End Get
        End Property

        Public ReadOnly Property VarDimVal89Column() As DataColumn
            Get
                VarDimVal89Column = dcVarDimVal89
            End Get
        End Property

        Public ReadOnly Property SvalCredPrec_BilColumn() As DataColumn
            Get
                SvalCredPrec_BilColumn = dcSvalCredPrec_Bil
            End Get
        End Property

        Public ReadOnly Property SvalCredPrec_FiscColumn() As DataColumn
            Get
                SvalCredPrec_FiscColumn = dcSvalCredPrec_Fisc
            End Get
        End Property

        Public ReadOnly Property SvalCredPrec_DiffColumn() As DataColumn
            Get
                SvalCredPrec_DiffColumn = dcSvalCredPrec_Diff
            End Get
        End Property

        Public ReadOnly Property AccInd_VarCreditiColumn() As DataColumn
            Get
                AccInd_VarCreditiColumn = dcAccInd_VarCrediti
            End Get
        End Property

        Public ReadOnly Property BeniInf516EuroColumn() As DataColumn
            Get
                BeniInf516EuroColumn = dcBeniInf516Euro
            End Get
        End Property

        Public ReadOnly Property PlusvDedCessAzColumn() As DataColumn
            Get
                PlusvDedCessAzColumn = dcPlusvDedCessAz
            End Get
        End Property

        Public ReadOnly Property DecrFondiAccColumn() As DataColumn
            Get
                DecrFondiAccColumn = dcDecrFondiAcc
            End Get
        End Property

        Public ReadOnly Property S113_RecACEInnTotColumn() As DataColumn
            Get
                S113_RecACEInnTotColumn = dcS113_RecACEInnTot
            End Get
        End Property

        Public ReadOnly Property VarDimCod91Column() As DataColumn
            Get
                VarDimCod91Column = dcVarDimCod91
            End Get
        End Property

        Public ReadOnly Property VarDimVal91Column() As DataColumn
            Get
                VarDimVal91Column = dcVarDimVal91
            End Get
        End Property

        Public ReadOnly Property VarDimCod92Column() As DataColumn
            Get
                VarDimCod92Column = dcVarDimCod92
            End Get
        End Property

        Public ReadOnly Property VarDimVal92Column() As DataColumn
            Get
                VarDimVal92Column = dcVarDimVal92
            End Get
        End Property

        Public ReadOnly Property VarDimCod93Column() As DataColumn
            Get
                VarDimCod93Column = dcVarDimCod93
            End Get
        End Property

        Public ReadOnly Property VarDimVal93Column() As DataColumn
            Get
                VarDimVal93Column = dcVarDimVal93
            End Get
        End Property

        Public ReadOnly Property VarDimCod94Column() As DataColumn
            Get
                VarDimCod94Column = dcVarDimCod94
            End Get
        End Property

        Public ReadOnly Property VarDimVal94Column() As DataColumn
            Get
                VarDimVal94Column = dcVarDimVal94
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the third value FindByKey passes to Rows.Find, after ChiavePadre and
        ''' ChiaveCustom.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Sys_NumArcColumn = dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Sys_IdentityColumn = dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Sys_NumDicColumn = dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Reads Rows.Count live. DataRowCollection counts rows marked Deleted until AcceptChanges
        ''' runs, so this number can be larger than the number of rows still in use.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default property, so table(i) works. The index is zero-based, and an index out of range
        ''' throws from the row collection. The cast succeeds because NewRowFromBuilder builds every
        ''' row as a _760_072Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_072Row
            Get
                Return CType(Rows(index), _760_072Row)
            End Get
        End Property

        ''' <summary>
        ''' Overrides Clone so that callers get the typed table back instead of a plain DataTable.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone creates a new instance of this table type and copies the schema but not
            ' the rows, so the cast to _760_072DataTable holds.
            Dim _760_072Table As _760_072DataTable = CType(MyBase.Clone, _760_072DataTable)
            ' InitVars runs on the copy before it is returned, so per-instance setup is rebuilt
            ' for the new table and not left as it was at construction.
            _760_072Table.InitVars()
            Return _760_072Table
        End Function

        ''' <summary>
        ''' NewRow returns a detached row that has the column defaults and is built through
        ''' NewRowFromBuilder. It is not in Rows until it is passed to Add_760_072Row, so Count and
        ''' FindByKey do not see it yet.
        ''' </summary>
        Public Function New_760_072Row() As _760_072Row
            Return CType(NewRow, _760_072Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once. It does not leave a row marked
        ''' Deleted the way DataRow.Delete does, so no deletion stays recorded in the table's change
        ''' tracking.
        ''' </summary>
        Public Sub Remove_760_072Row(ByVal row As _760_072Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add throws ArgumentException if the row belongs to another table or is already in
        ''' this one. It throws ConstraintException if the row breaks a constraint, such as a
        ''' duplicate primary key.
        ''' </summary>
        Public Sub Add_760_072Row(ByVal row As _760_072Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Implements IEnumerable so that For Each can walk the table directly. The items are the
        ''' row objects themselves, typed as Object, and each one is a _760_072Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it needs a new row, for NewRow and while loading data.
        ''' Returning the typed row here is what makes the CType casts elsewhere in this table
        ''' succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_072Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row type to use when it allocates row arrays, so arrays it builds
        ''' internally hold _760_072Row.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_072Row)
        End Function

        ''' <summary>
        ''' The three values must follow the order of the table's primary key columns. Rows.Find
        ''' throws MissingPrimaryKeyException when no primary key is set, and ArgumentException when
        ''' the number of values differs from the key's column count. When no row matches it returns
        ''' Nothing, and the CType passes Nothing through.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_072Row
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_072Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> Partial Public Class _760_072Row
        Inherits DataRowBase

        ''' <summary>
        ''' Only rows created through NewRowFromBuilder reach this constructor, because it is Friend
        ''' and needs a DataRowBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table, cast to the typed table, so that every property below can
            ' reach its column objects. The assignment comes right after MyBase.New because
            ' Me.Table is only available once the base row is built.
            dt760_072 = CType(Me.Table, _760_072DataTable)
        End Sub

        ''' <summary>
        ''' Every property in this class follows the same pattern. It reads the cell through Me.Item
        ''' with the column object from dt760_072, and passes the column's name along, so the base
        ''' helpers receive both the raw value and the name.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' GetFieldString receives the raw cell value, which may be DBNull, and builds the
                ' String returned to the caller.
                Return GetFieldString(Me.Item(dt760_072.FLAGColumn), dt760_072.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the new value, the cell as it is now, and the column name. The
                ' write itself happens inside that helper.
                SetField(Me.Item(dt760_072.FLAGColumn), Value, dt760_072.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVar and OraVar are stored as String columns, so any date or time format they follow
        ''' is not checked in this class.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me.Item(dt760_072.DatVarColumn), dt760_072.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_072.DatVarColumn), Value, dt760_072.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me.Item(dt760_072.OraVarColumn), dt760_072.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_072.OraVarColumn), Value, dt760_072.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me.Item(dt760_072.FlagEditColumn), dt760_072.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_072.FlagEditColumn), Value, dt760_072.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Together with ChiaveCustom and Sys_NumArc, this is one of the values FindByKey searches
        ''' on. After a change here, the row is found only by its new value.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me.Item(dt760_072.ChiavePadreColumn), dt760_072.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_072.ChiavePadreColumn), Value, dt760_072.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me.Item(dt760_072.ChiaveCustomColumn), dt760_072.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_072.ChiaveCustomColumn), Value, dt760_072.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short values go through GetFieldShort. Unlike Calc_F and CausaEsclStudi, this setter
        ''' writes any Short without checking it against a list.
        ''' </summary>
        Public Property Provenienza() As Short
            Get
                Return GetFieldShort(Me.Item(dt760_072.ProvenienzaColumn), dt760_072.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me.Item(dt760_072.ProvenienzaColumn), Value, dt760_072.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property ForzaQuadro() As String
            Get
                Return GetFieldString(Me.Item(dt760_072.ForzaQuadroColumn), dt760_072.ForzaQuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_072.ForzaQuadroColumn), Value, dt760_072.ForzaQuadroColumn.ColumnName)
            End Set
        End Property

        Public Property QuadroChiuso() As String
            Get
                Return GetFieldString(Me.Item(dt760_072.QuadroChiusoColumn), dt760_072.QuadroChiusoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_072.QuadroChiusoColumn), Value, dt760_072.QuadroChiusoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter returns whatever is stored. Only the setter restricts values, so data loaded
        ''' straight into the table can still hold values the setter would reject.
        ''' </summary>
        Public Property Calc_F() As Short
            Get
                Return GetFieldShort(Me.Item(dt760_072.Calc_FColumn), dt760_072.Calc_FColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is done on the text of the value: it is accepted when bridator digits occur
                ' in "0|1". For example, 0 and 1 are stored, while 2 or -1 shows the message.
                If Not "0|1".Contains(Value.ToString()) Then
                    ' A rejected value is not written, so the field keeps bridator previous value. The
                    ' setter shows a modal message box and returns normally. It raises no
                    ' exception, so calling code cannot tell that the value was dropped. In code
                    ' without a UI, the message box still appears and waits.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_F della tabella 760_072", Value.ToString()))
                Else
                    SetField(Me.Item(dt760_072.Calc_FColumn), Value, dt760_072.Calc_FColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property F1Codif() As String
            Get
                Return GetFieldString(Me.Item(dt760_072.F1CodifColumn), dt760_072.F1CodifColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_072.F1CodifColumn), Value, dt760_072.F1CodifColumn.ColumnName)
            End Set
        End Property

        Public Property F1DesAt() As String
            Get
                Return GetFieldString(Me.Item(dt760_072.F1DesAtColumn), dt760_072.F1DesAtColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_072.F1DesAtColumn), Value, dt760_072.F1DesAtColumn.ColumnName)
            End Set
        End Property

        Public Property CausaEsclStudi() As Short
            Get
                Return GetFieldShort(Me.Item(dt760_072.CausaEsclStudiColumn), dt760_072.CausaEsclStudiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring test on the text form, as in Calc_F. Every digit
                ' fragment of the listed numbers is itself listed, so the accepted set is exactly
                ' the list. For example, 10 through 15 are stored, while 8, 9, 16 and any negative
                ' value, which has a "-" that never appears in the list, are rejected.
                If Not "0|1|2|3|4|5|6|7|10|11|12|13|14|15".Contains(Value.ToString()) Then
                    ' As in Calc_F, nothing is written and no exception is raised. The caller
                    ' continues after the modal message box closes, and the field keeps its old
                    ' value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CausaEsclStudi della tabella 760_072", Value.ToString()))
                Else
                    ' Reached only for the fourteen listed values, and writes through the same
                    ' SetField path as the other properties.
                    SetField(Me.Item(dt760_072.CausaEsclStudiColumn), Value, dt760_072.CausaEsclStudiColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property IndAt() As String
            Get
                Return GetFieldString(Me.Item(dt760_072.IndAtColumn), dt760_072.IndAtColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_072.IndAtColumn), Value, dt760_072.IndAtColumn.ColumnName)
            End Set
        End Property

        Public Property CodCom() As String
            Get
                Return GetFieldString(Me.Item(dt760_072.CodComColumn), dt760_072.CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_072.CodComColumn), Value, dt760_072.CodComColumn.ColumnName)
            End Set
        End Property

        Public Property ComAt() As String
            Get
                Return GetFieldString(Me.Item(dt760_072.ComAtColumn), dt760_072.ComAtColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_072.ComAtColumn), Value, dt760_072.ComAtColumn.ColumnName)
            End Set
        End Property

        Public Property CapAt() As String
            Get
                Return GetFieldString(Me.Item(dt760_072.CapAtColumn), dt760_072.CapAtColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_072.CapAtColumn), Value, dt760_072.CapAtColumn.ColumnName)
            End Set
        End Property

        Public Property ProAt() As String
            Get
                Return GetFieldString(Me.Item(dt760_072.ProAtColumn), dt760_072.ProAtColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_072.ProAtColumn), Value, dt760_072.ProAtColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' SocAgricola is kept as free String text, and this setter does not restrict its values.
        ''' </summary>
        Public Property SocAgricola() As String
            Get
                Return GetFieldString(Me.Item(dt760_072.SocAgricolaColumn), dt760_072.SocAgricolaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_072.SocAgricolaColumn), Value, dt760_072.SocAgricolaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The only Long property in this class. Reads go through GetFieldlong, which also takes a
        ''' third argument, False, that the String and Short getters do not pass.
        ''' </summary>
        Public Property ImpScritCont() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_072.ImpScritContColumn), dt760_072.ImpScritContColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long value goes to SetField unchanged, with no range check in this setter.
                SetField(Me.Item(dt760_072.ImpScritContColumn), Value, dt760_072.ImpScritContColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
