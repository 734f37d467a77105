' Defines the typed table and typed row for the _IVA_011 table of the dsTraIva_Dichiarazione
' dataset, on top of the DataTableBase and DataRowBase helpers. The table exposes each of its
' columns through a read-only property backed by a dc field. It wraps its Rows collection with
' typed members to index, count, add, remove, enumerate and look up rows by key. Rows are made
' only through the table: NewRow goes through NewRowFromBuilder, so every row is an _IVA_011Row,
' and each row caches its typed table when it is built. Each row property finds its column through
' that cached table, reads the raw value with the row indexer, and passes it with the column name
' to a base helper that converts it on read or stores the new value on write.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase
        
        Partial Public Class _IVA_011DataTable
            Inherits DataTableBase
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Each XxxColumn property returns the DataColumn stored in bridator dc field. The row
            ''' accessors use these properties to locate a value and to pass bridator ColumnName.
            ''' </summary>
            Public ReadOnly Property Ac1_ImmColumn() As DataColumn
                Get
                    ' The column properties come in groups that share suffixes. Ac2 and Ac3 each
                    ' have GG, Beni, ImmA10, ImmAb, Imm, Altre, Ricavi, IncRim, Prov and Comuni.
                    ' Ac1 starts at Imm, and Med has all of them except GG. A new column needs its
                    ' dc field, a property here and a row accessor, or the row code cannot reach
                    ' it.
                    Return Me.dcAc1_Imm
                End Get
            End Property
            
            Public ReadOnly Property Ac1_AltreColumn() As DataColumn
                Get
                    Return Me.dcAc1_Altre
                End Get
            End Property
            
            Public ReadOnly Property Ac1_RicaviColumn() As DataColumn
                Get
                    Return Me.dcAc1_Ricavi
                End Get
            End Property
            
            Public ReadOnly Property Ac1_IncRimColumn() As DataColumn
                Get
                    Return Me.dcAc1_IncRim
                End Get
            End Property
            
            Public ReadOnly Property Ac1_ProvColumn() As DataColumn
                Get
                    Return Me.dcAc1_Prov
                End Get
            End Property
            
            Public ReadOnly Property Ac1_ComuniColumn() As DataColumn
                Get
                    Return Me.dcAc1_Comuni
                End Get
            End Property
            
            ''' <summary>
            ''' Ac2 is the first group with a GG column. Ac1 has none, so code that loops over the
            ''' Ac groups by suffix cannot expect the same set in each one.
            ''' </summary>
            Public ReadOnly Property Ac2_GGColumn() As DataColumn
                Get
                    Return Me.dcAc2_GG
                End Get
            End Property
            
            Public ReadOnly Property Ac2_BeniColumn() As DataColumn
                Get
                    Return Me.dcAc2_Beni
                End Get
            End Property
            
            Public ReadOnly Property Ac2_ImmA10Column() As DataColumn
                Get
                    Return Me.dcAc2_ImmA10
                End Get
            End Property
            
            Public ReadOnly Property Ac2_ImmAbColumn() As DataColumn
                Get
                    Return Me.dcAc2_ImmAb
                End Get
            End Property
            
            Public ReadOnly Property Ac2_ImmColumn() As DataColumn
                Get
                    Return Me.dcAc2_Imm
                End Get
            End Property
            
            Public ReadOnly Property Ac2_AltreColumn() As DataColumn
                Get
                    Return Me.dcAc2_Altre
                End Get
            End Property
            
            Public ReadOnly Property Ac2_RicaviColumn() As DataColumn
                Get
                    Return Me.dcAc2_Ricavi
                End Get
            End Property
            
            Public ReadOnly Property Ac2_IncRimColumn() As DataColumn
                Get
                    Return Me.dcAc2_IncRim
                End Get
            End Property
            
            Public ReadOnly Property Ac2_ProvColumn() As DataColumn
                Get
                    Return Me.dcAc2_Prov
                End Get
            End Property
            
            Public ReadOnly Property Ac2_ComuniColumn() As DataColumn
                Get
                    Return Me.dcAc2_Comuni
                End Get
            End Property
            
            Public ReadOnly Property Ac3_GGColumn() As DataColumn
                Get
                    Return Me.dcAc3_GG
                End Get
            End Property
            
            Public ReadOnly Property Ac3_BeniColumn() As DataColumn
                Get
                    Return Me.dcAc3_Beni
                End Get
            End Property
            
            Public ReadOnly Property Ac3_ImmA10Column() As DataColumn
                Get
                    Return Me.dcAc3_ImmA10
                End Get
            End Property
            
            Public ReadOnly Property Ac3_ImmAbColumn() As DataColumn
                Get
                    Return Me.dcAc3_ImmAb
                End Get
            End Property
            
            Public ReadOnly Property Ac3_ImmColumn() As DataColumn
                Get
                    Return Me.dcAc3_Imm
                End Get
            End Property
            
            Public ReadOnly Property Ac3_AltreColumn() As DataColumn
                Get
                    Return Me.dcAc3_Altre
                End Get
            End Property
            
            Public ReadOnly Property Ac3_RicaviColumn() As DataColumn
                Get
                    Return Me.dcAc3_Ricavi
                End Get
            End Property
            
            Public ReadOnly Property Ac3_IncRimColumn() As DataColumn
                Get
                    Return Me.dcAc3_IncRim
                End Get
            End Property
            
            Public ReadOnly Property Ac3_ProvColumn() As DataColumn
                Get
                    Return Me.dcAc3_Prov
                End Get
            End Property
            
            Public ReadOnly Property Ac3_ComuniColumn() As DataColumn
                Get
                    Return Me.dcAc3_Comuni
                End Get
            End Property
            
            ''' <summary>
            ''' The Med group mirrors the Ac2 and Ac3 suffixes without GG. A change to a shared
            ''' suffix has to be repeated here if these columns are meant to stay parallel.
            ''' </summary>
            Public ReadOnly Property Med_BeniColumn() As DataColumn
                Get
                    Return Me.dcMed_Beni
                End Get
            End Property
            
            Public ReadOnly Property Med_ImmA10Column() As DataColumn
                Get
                    Return Me.dcMed_ImmA10
                End Get
            End Property
            
            Public ReadOnly Property Med_ImmAbColumn() As DataColumn
                Get
                    Return Me.dcMed_ImmAb
                End Get
            End Property
            
            Public ReadOnly Property Med_ImmColumn() As DataColumn
                Get
                    Return Me.dcMed_Imm
                End Get
            End Property
            
            Public ReadOnly Property Med_AltreColumn() As DataColumn
                Get
                    Return Me.dcMed_Altre
                End Get
            End Property
            
            Public ReadOnly Property Med_RicaviColumn() As DataColumn
                Get
                    Return Me.dcMed_Ricavi
                End Get
            End Property
            
            Public ReadOnly Property Med_IncRimColumn() As DataColumn
                Get
                    Return Me.dcMed_IncRim
                End Get
            End Property
            
            Public ReadOnly Property Med_ProvColumn() As DataColumn
                Get
                    Return Me.dcMed_Prov
                End Get
            End Property
            
            Public ReadOnly Property Med_ComuniColumn() As DataColumn
                Get
                    Return Me.dcMed_Comuni
                End Get
            End Property
            
            ''' <summary>
            ''' S1 through S6 each have only a c1 column, while S7 has c2 and c3 but no c1. A loop
            ''' that builds names such as S7_c1 finds no matching property.
            ''' </summary>
            Public ReadOnly Property S1_c1Column() As DataColumn
                Get
                    Return Me.dcS1_c1
                End Get
            End Property
            
            Public ReadOnly Property S2_c1Column() As DataColumn
                Get
                    Return Me.dcS2_c1
                End Get
            End Property
            
            Public ReadOnly Property S3_c1Column() As DataColumn
                Get
                    Return Me.dcS3_c1
                End Get
            End Property
            
            Public ReadOnly Property S4_c1Column() As DataColumn
                Get
                    Return Me.dcS4_c1
                End Get
            End Property
            
            Public ReadOnly Property S5_c1Column() As DataColumn
                Get
                    Return Me.dcS5_c1
                End Get
            End Property
            
            Public ReadOnly Property S6_c1Column() As DataColumn
                Get
                    Return Me.dcS6_c1
                End Get
            End Property
            
            Public ReadOnly Property S7_c2Column() As DataColumn
                Get
                    Return Me.dcS7_c2
                End Get
            End Property
            
            Public ReadOnly Property S7_c3Column() As DataColumn
                Get
                    Return Me.dcS7_c3
                End Get
            End Property
            
            ''' <summary>
            ''' RicPres, NoAdeg and VolAff each have an IPerPrec and an IIPerPrec column. NoAdeg
            ''' also has a plain column and VolAff a PerCorr column, but RicPres has neither in this
            ''' table.
            ''' </summary>
            Public ReadOnly Property RicPresIPerPrecColumn() As DataColumn
                Get
                    Return Me.dcRicPresIPerPrec
                End Get
            End Property
            
            Public ReadOnly Property RicPresIIPerPrecColumn() As DataColumn
                Get
                    Return Me.dcRicPresIIPerPrec
                End Get
            End Property
            
            Public ReadOnly Property NoAdegColumn() As DataColumn
                Get
                    Return Me.dcNoAdeg
                End Get
            End Property
            
            Public ReadOnly Property NoAdegIPerPrecColumn() As DataColumn
                Get
                    Return Me.dcNoAdegIPerPrec
                End Get
            End Property
            
            Public ReadOnly Property NoAdegIIPerPrecColumn() As DataColumn
                Get
                    Return Me.dcNoAdegIIPerPrec
                End Get
            End Property
            
            Public ReadOnly Property VolAffPerCorrColumn() As DataColumn
                Get
                    Return Me.dcVolAffPerCorr
                End Get
            End Property
            
            Public ReadOnly Property VolAffIPerPrecColumn() As DataColumn
                Get
                    Return Me.dcVolAffIPerPrec
                End Get
            End Property
            
            Public ReadOnly Property VolAffIIPerPrecColumn() As DataColumn
                Get
                    Return Me.dcVolAffIIPerPrec
                End Get
            End Property
            
            Public ReadOnly Property RipSezVerColumn() As DataColumn
                Get
                    Return Me.dcRipSezVer
                End Get
            End Property
            
            ''' <summary>
            ''' Flag_VolAffPerCorr is a separate column from VolAffPerCorr. Setting one does not
            ''' change the other, so code that needs both in step must write both.
            ''' </summary>
            Public ReadOnly Property Flag_VolAffPerCorrColumn() As DataColumn
                Get
                    Return Me.dcFlag_VolAffPerCorr
                End Get
            End Property
            
            Public ReadOnly Property TotVersCovid19Column() As DataColumn
                Get
                    Return Me.dcTotVersCovid19
                End Get
            End Property
            
            Public ReadOnly Property F24_StudiColumn() As DataColumn
                Get
                    Return Me.dcF24_Studi
                End Get
            End Property
            
            ''' <summary>
            ''' F25_Studi is split into c1, c2 and c3, while F24, F26 and F27 each have a single
            ''' column.
            ''' </summary>
            Public ReadOnly Property F25_Studi_c1Column() As DataColumn
                Get
                    Return Me.dcF25_Studi_c1
                End Get
            End Property
            
            Public ReadOnly Property F25_Studi_c2Column() As DataColumn
                Get
                    Return Me.dcF25_Studi_c2
                End Get
            End Property
            
            Public ReadOnly Property F25_Studi_c3Column() As DataColumn
                Get
                    Return Me.dcF25_Studi_c3
                End Get
            End Property
            
            Public ReadOnly Property F26_StudiColumn() As DataColumn
                Get
                    Return Me.dcF26_Studi
                End Get
            End Property
            
            Public ReadOnly Property F27_StudiColumn() As DataColumn
                Get
                    Return Me.dcF27_Studi
                End Get
            End Property
            
            Public ReadOnly Property A16c1Column() As DataColumn
                Get
                    ' A16 is stored as six columns, c1 to c6, with no combined column in this
                    ' table.
                    Return Me.dcA16c1
                End Get
            End Property
            
            Public ReadOnly Property A16c2Column() As DataColumn
                Get
                    Return Me.dcA16c2
                End Get
            End Property
            
            Public ReadOnly Property A16c3Column() As DataColumn
                Get
                    Return Me.dcA16c3
                End Get
            End Property
            
            Public ReadOnly Property A16c4Column() As DataColumn
                Get
                    Return Me.dcA16c4
                End Get
            End Property
            
            Public ReadOnly Property A16c5Column() As DataColumn
                Get
                    Return Me.dcA16c5
                End Get
            End Property
            
            Public ReadOnly Property A16c6Column() As DataColumn
                Get
                    Return Me.dcA16c6
                End Get
            End Property
            
            Public ReadOnly Property Sys_NumArcColumn() As DataColumn
                Get
                    ' Sys_NumArc is the third value FindByKey passes to Rows.Find, after
                    ' ChiavePadre and ChiaveCustom.
                    Return Me.dcSys_NumArc
                End Get
            End Property
            
            Public ReadOnly Property Sys_IdentityColumn() As DataColumn
                Get
                    ' Sys_Identity and Sys_NumDic are not part of the values FindByKey searches
                    ' on, so a duplicate in them is not found by a key lookup.
                    Return Me.dcSys_Identity
                End Get
            End Property
            
            Public ReadOnly Property Sys_NumDicColumn() As DataColumn
                Get
                    Return Me.dcSys_NumDic
                End Get
            End Property
            
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also counts rows marked Deleted until AcceptChanges runs. A loop
                    ' from 0 to Count - 1 can therefore reach rows whose field accessors throw
                    ' DeletedRowInaccessibleException.
                    Return Me.Rows.Count
                End Get
            End Property
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_011Row
                Get
                    ' The cast always succeeds for rows in this table, because NewRowFromBuilder
                    ' makes each of them an _IVA_011Row. An index below 0 or at least Count throws
                    ' from the Rows collection, not from the cast.
                    Return CType(Me.Rows(index),_IVA_011Row)
                End Get
            End Property
            
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone copies the schema but no rows. The result is typed as the derived
                ' class, so the cast gives access to its column properties.
                Dim cln As _IVA_011DataTable = CType(MyBase.Clone,_IVA_011DataTable)
                ' The column properties return the dc fields of the instance they are called on.
                ' InitVars runs on the copy before it is returned, so the copy's own setup is
                ' applied before any caller reads its columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The new row is detached: it holds column defaults but is neither in Rows nor found
            ''' by FindByKey until it is passed to Add_IVA_011Row. Bridator three key fields have to be
            ''' set before it is added.
            ''' </summary>
            Public Function New_IVA_011Row() As _IVA_011Row
                ' NewRow calls NewRowFromBuilder below, so the object is already an _IVA_011Row
                ' and the CType only changes its static type.
                Return CType(Me.NewRow,_IVA_011Row)
            End Function
            
            Public Sub Remove_IVA_011Row(ByVal row As _IVA_011Row)
                ' Rows.Remove takes the row out of the table at once, together with its pending
                ' change. A row removed this way is not reported to an update as a delete, unlike
                ' calling Delete on the row.
                Me.Rows.Remove(row)
            End Sub
            
            Public Sub Add_IVA_011Row(ByVal row As _IVA_011Row)
                ' Rows.Add throws if the row already belongs to this or another table, if a key
                ' value breaks a constraint (ConstraintException), or if a column that forbids
                ' nulls is empty. After a successful add, FindByKey can return the row.
                Me.Rows.Add(row)
            End Sub
            
            Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                ' The enumerator returns rows as Object. For Each with an _IVA_011Row loop
                ' variable works because every row is of that type. Adding or removing rows while
                ' the loop runs invalidates the enumerator.
                Return Me.Rows.GetEnumerator
            End Function
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable calls this for every new row, both from NewRow and when rows are
                ' loaded or imported. It is what makes each row an _IVA_011Row whose constructor
                ' caches the typed table.
                Return New _IVA_011Row(builder)
            End Function
            
            Protected Overrides Function GetRowType() As System.Type
                ' DataTable uses this type when it builds row arrays, for example the result of
                ' Select. Those arrays can then be cast to _IVA_011Row().
                Return GetType(_IVA_011Row)
            End Function
            
            Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_011Row
                ' The values must be in the same order as the table's primary key columns:
                ' ChiavePadre, ChiaveCustom, Sys_NumArc. Rows.Find returns Nothing when no row
                ' matches, and CType passes Nothing through. If the table has no primary key, Find
                ' throws MissingPrimaryKeyException.
                Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_IVA_011Row)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.Diagnostics.DebuggerStepThrough()>  _
        Partial Public Class _IVA_011Row
            Inherits DataRowBase

            ''' <summary>
            ''' The constructor is Friend so that rows are made only by the table through a
            ''' DataRowBuilder. The typed table is cached once, since a DataRow belongs to the same
            ''' table for bridator whole life.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The builder links the row to its table, so Me.Table is already set when the next
                ' line reads it.
                MyBase.New(rb)
                ' Every accessor below goes through dtIVA_011, so this cast must succeed. It does,
                ' because only _IVA_011DataTable creates these rows through NewRowFromBuilder.
                Me.dtIVA_011 = CType(Me.Table,_IVA_011DataTable)
            End Sub
            
            Public Property FLAG() As String
                Get
                    ' Each getter follows the same steps. It looks up the DataColumn on the cached
                    ' table, reads the current value with Me(column), and passes that value with
                    ' the column name to the base conversion helper. On a row marked Deleted,
                    ' Me(column) throws before the helper is reached.
                    Return Me.GetFieldString(Me(Me.dtIVA_011.FLAGColumn), Me.dtIVA_011.FLAGColumn.ColumnName)
                End Get
                Set
                    ' Each setter follows the same steps. It passes SetField the column's current
                    ' value, the new value and the column name, in that order. For example,
                    ' setting FLAG to "X" while it holds "Y" gives SetField ("Y", "X", "FLAG"),
                    ' and the write itself happens inside SetField.
                    Me.SetField(Me(Me.dtIVA_011.FLAGColumn), value, Me.dtIVA_011.FLAGColumn.ColumnName)
                End Set
            End Property
            
            Public Property DatVar() As String
                Get
                    ' DatVar and OraVar are handled as String through GetFieldString like the
                    ' other text columns. Any date or time format is whatever the caller stores.
                    Return Me.GetFieldString(Me(Me.dtIVA_011.DatVarColumn), Me.dtIVA_011.DatVarColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dtIVA_011.DatVarColumn), value, Me.dtIVA_011.DatVarColumn.ColumnName)
                End Set
            End Property
            
            Public Property OraVar() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtIVA_011.OraVarColumn), Me.dtIVA_011.OraVarColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dtIVA_011.OraVarColumn), value, Me.dtIVA_011.OraVarColumn.ColumnName)
                End Set
            End Property
            
            Public Property FlagEdit() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtIVA_011.FlagEditColumn), Me.dtIVA_011.FlagEditColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dtIVA_011.FlagEditColumn), value, Me.dtIVA_011.FlagEditColumn.ColumnName)
                End Set
            End Property
            
            ''' <summary>
            ''' ChiavePadre, ChiaveCustom and Sys_NumArc together form the key that FindByKey
            ''' searches on. Changing this value on a row already in the table changes bridator key, and
            ''' throws ConstraintException if the new key repeats another row's key.
            ''' </summary>
            Public Property ChiavePadre() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtIVA_011.ChiavePadreColumn), Me.dtIVA_011.ChiavePadreColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dtIVA_011.ChiavePadreColumn), value, Me.dtIVA_011.ChiavePadreColumn.ColumnName)
                End Set
            End Property
            
            Public Property ChiaveCustom() As String
                Get
                    ' ChiaveCustom is the second key value. The rule in the ChiavePadre comment
                    ' applies here too: a change that repeats another row's key is rejected by the
                    ' table.
                    Return Me.GetFieldString(Me(Me.dtIVA_011.ChiaveCustomColumn), Me.dtIVA_011.ChiaveCustomColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dtIVA_011.ChiaveCustomColumn), value, Me.dtIVA_011.ChiaveCustomColumn.ColumnName)
                End Set
            End Property
            
            Public Property ForzaDati() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtIVA_011.ForzaDatiColumn), Me.dtIVA_011.ForzaDatiColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dtIVA_011.ForzaDatiColumn), value, Me.dtIVA_011.ForzaDatiColumn.ColumnName)
                End Set
            End Property
            
            Public Property CalcA() As Short
                Get
                    ' CalcA is read through GetFieldShort and written as a Short. Its setter
                    ' passes a Short to the same SetField used for the String columns.
                    Return Me.GetFieldShort(Me(Me.dtIVA_011.CalcAColumn), Me.dtIVA_011.CalcAColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dtIVA_011.CalcAColumn), value, Me.dtIVA_011.CalcAColumn.ColumnName)
                End Set
            End Property
            
            Public Property A1ParIva() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtIVA_011.A1ParIvaColumn), Me.dtIVA_011.A1ParIvaColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dtIVA_011.A1ParIvaColumn), value, Me.dtIVA_011.A1ParIvaColumn.ColumnName)
                End Set
            End Property
            
            Public Property DataFus() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtIVA_011.DataFusColumn), Me.dtIVA_011.DataFusColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dtIVA_011.DataFusColumn), value, Me.dtIVA_011.DataFusColumn.ColumnName)
                End Set
            End Property
            
            Public Property A1Bar() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtIVA_011.A1BarColumn), Me.dtIVA_011.A1BarColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dtIVA_011.A1BarColumn), value, Me.dtIVA_011.A1BarColumn.ColumnName)
                End Set
            End Property
            
            Public Property A1Bar2() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtIVA_011.A1Bar2Column), Me.dtIVA_011.A1Bar2Column.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dtIVA_011.A1Bar2Column), value, Me.dtIVA_011.A1Bar2Column.ColumnName)
                End Set
            End Property
            
            Public Property A1ParIva2() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtIVA_011.A1ParIva2Column), Me.dtIVA_011.A1ParIva2Column.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dtIVA_011.A1ParIva2Column), value, Me.dtIVA_011.A1ParIva2Column.ColumnName)
                End Set
            End Property
            
            Public Overloads Property A1Cred() As Long
                Get
                    ' The parameterless A1Cred always passes False as the last argument, so
                    ' reading it gives the same result as A1Cred(False). Overloads is needed
                    ' because the name is shared with the parameterized read-only version below.
                    Return Me.GetFieldlong(Me(Me.dtIVA_011.A1CredColumn), Me.dtIVA_011.A1CredColumn.ColumnName, False)
                End Get
                Set
                    Me.SetField(Me(Me.dtIVA_011.A1CredColumn), value, Me.dtIVA_011.A1CredColumn.ColumnName)
                End Set
            End Property
            
            Public Overloads ReadOnly Property A1Cred(ByVal bolNegative As Boolean) As Long
                Get
                    ' This form gives no setter and passes the caller's bolNegative flag straight
                    ' to GetFieldlong. Writes to A1Cred must go through the parameterless
                    ' property.
                    Return Me.GetFieldlong(Me(Me.dtIVA_011.A1CredColumn), Me.dtIVA_011.A1CredColumn.ColumnName, bolNegative)
                End Get
            End Property
            
            Public Property A2Codifica() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtIVA_011.A2CodificaColumn), Me.dtIVA_011.A2CodificaColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dtIVA_011.A2CodificaColumn), value, Me.dtIVA_011.A2CodificaColumn.ColumnName)
                End Set
            End Property
            
            Public Property A2DesAtt() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtIVA_011.A2DesAttColumn), Me.dtIVA_011.A2DesAttColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dtIVA_011.A2DesAttColumn), value, Me.dtIVA_011.A2DesAttColumn.ColumnName)
                End Set
            End Property
            
            Public Property A3() As String
                Get
                    ' A3 and A4c1 use the same read and write steps as the other String columns,
                    ' through GetFieldString and SetField with their own column names.
                    Return Me.GetFieldString(Me(Me.dtIVA_011.A3Column), Me.dtIVA_011.A3Column.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dtIVA_011.A3Column), value, Me.dtIVA_011.A3Column.ColumnName)
                End Set
            End Property
            
            Public Property A4c1() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtIVA_011.A4c1Column), Me.dtIVA_011.A4c1Column.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dtIVA_011.A4c1Column), value, Me.dtIVA_011.A4c1Column.ColumnName)
                End Set
            End Property
            
        End Class
        
End Class
