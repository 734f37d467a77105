' Extends the row type of the ds760_005 dataset with typed accessors for the columns of table
' 760_005. Every property reads the raw cell through the row's indexer, using the column object
' exposed by dt760_005. It then passes that value and the column name to helpers inherited from
' DataRowBase: GetFieldlong, GetFieldShort and SetField. Long columns come in pairs: a read/write
' property that fixes the bolNegative flag to False, and a read-only overload that lets the caller
' choose it. Of the three Short columns here, two accept only a fixed set of codes and show a
' message box instead of writing; the third writes any value.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data

Partial Public Class ds760_005
    Inherits DataSetBase
    
    Partial Public Class _760_005Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' S295Periodo is the first Long pair; reading row.S295Periodo gives the same result as
        ''' row.S295Periodo(False), because the getter hard-codes that flag.
        ''' </summary>
        Public Property S295Periodo() As Long
            Get
                ' The indexer with a DataColumn yields the raw cell value, which can be DBNull for
                ' an empty cell; converting it to Long is left entirely to GetFieldlong, which
                ' also receives the column name.
                Return Me.GetFieldlong(Me(Me.dt760_005.S295PeriodoColumn), Me.dt760_005.S295PeriodoColumn.ColumnName,False)
            End Get
            Set
                ' Every setter in this class passes the current cell value first, the new value
                ' second and the column name last; a new column accessor should keep the same
                ' argument order.
                Me.SetField(Of Long)(Me(Me.dt760_005.S295PeriodoColumn), value, Me.dt760_005.S295PeriodoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload has no setter, so all writes to the column go through the parameterless
        ''' property; the flag only changes how the stored value is read back.
        ''' </summary>
        Public ReadOnly Property S295Periodo(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag is forwarded unchanged; nothing in this class interprets it.
                Return Me.GetFieldlong(Me(Me.dt760_005.S295PeriodoColumn), Me.dt760_005.S295PeriodoColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Short columns are read with GetFieldShort, which takes no bolNegative flag, so none of
        ''' them has a second overload.
        ''' </summary>
        Public Property Calc_ZFU() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_005.Calc_ZFUColumn), Me.dt760_005.Calc_ZFUColumn.ColumnName)
            End Get
            Set
                ' The check is a substring match of the value's decimal text against "0|1", and
                ' for a Short only 0 and 1 pass. For example, 10 becomes "10" and -1 becomes "-1",
                ' and neither text occurs in "0|1", so both are rejected. The separator can never
                ' match, because a number's text never contains "|".
                If Not("0|1".Contains(value.ToString)) Then
                    ' On a rejected code the user sees a modal message naming the value, column
                    ' and table. The cell keeps bridator previous value and no exception reaches the
                    ' caller, so callers cannot tell from the setter that the write was dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_ZFU della tabella 760_005",value.ToString))
                Else
                    ' Reached only for 0 or 1, so the column never receives another code through
                    ' this property.
                    Me.SetField(Of Short)(Me(Me.dt760_005.Calc_ZFUColumn), value, Me.dt760_005.Calc_ZFUColumn.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' PerdLimOrd_Prov follows the same getter/overload pattern as S295Periodo, and so does
        ''' each Long column down to S291c2.
        ''' </summary>
        Public Property PerdLimOrd_Prov() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimOrd_ProvColumn), Me.dt760_005.PerdLimOrd_ProvColumn.ColumnName,False)
            End Get
            Set
                ' The setter writes only its own column, so no other field of the row is
                ' recalculated or cleared here.
                Me.SetField(Of Long)(Me(Me.dt760_005.PerdLimOrd_ProvColumn), value, Me.dt760_005.PerdLimOrd_ProvColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The read-only twin differs from the getter above only in passing the caller's flag
        ''' instead of False.
        ''' </summary>
        Public ReadOnly Property PerdLimOrd_Prov(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimOrd_ProvColumn), Me.dt760_005.PerdLimOrd_ProvColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property PerdLimOrd_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimOrd_AccColumn), Me.dt760_005.PerdLimOrd_AccColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_005.PerdLimOrd_AccColumn), value, Me.dt760_005.PerdLimOrd_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdLimOrd_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimOrd_AccColumn), Me.dt760_005.PerdLimOrd_AccColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property PerdPiena_Prov() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPiena_ProvColumn), Me.dt760_005.PerdPiena_ProvColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_005.PerdPiena_ProvColumn), value, Me.dt760_005.PerdPiena_ProvColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPiena_Prov(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPiena_ProvColumn), Me.dt760_005.PerdPiena_ProvColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property PerdPiena_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPiena_c3Column), Me.dt760_005.PerdPiena_c3Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_005.PerdPiena_c3Column), value, Me.dt760_005.PerdPiena_c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPiena_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPiena_c3Column), Me.dt760_005.PerdPiena_c3Column.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The _IRES columns are separate cells from their counterparts without the suffix: writing
        ''' PerdLimOrd_Prov_IRES leaves PerdLimOrd_Prov untouched, and the reverse also holds.
        ''' </summary>
        Public Property PerdLimOrd_Prov_IRES() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimOrd_Prov_IRESColumn), Me.dt760_005.PerdLimOrd_Prov_IRESColumn.ColumnName,False)
            End Get
            Set
                ' No range or sign check is made before writing; any Long, including a negative
                ' one, reaches SetField.
                Me.SetField(Of Long)(Me(Me.dt760_005.PerdLimOrd_Prov_IRESColumn), value, Me.dt760_005.PerdLimOrd_Prov_IRESColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdLimOrd_Prov_IRES(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimOrd_Prov_IRESColumn), Me.dt760_005.PerdLimOrd_Prov_IRESColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same pair pattern, over the PerdLimOrd_Acc_IRES column.
        ''' </summary>
        Public Property PerdLimOrd_Acc_IRES() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimOrd_Acc_IRESColumn), Me.dt760_005.PerdLimOrd_Acc_IRESColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_005.PerdLimOrd_Acc_IRESColumn), value, Me.dt760_005.PerdLimOrd_Acc_IRESColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdLimOrd_Acc_IRES(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimOrd_Acc_IRESColumn), Me.dt760_005.PerdLimOrd_Acc_IRESColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property PerdPiena_Prov_IRES() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPiena_Prov_IRESColumn), Me.dt760_005.PerdPiena_Prov_IRESColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_005.PerdPiena_Prov_IRESColumn), value, Me.dt760_005.PerdPiena_Prov_IRESColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPiena_Prov_IRES(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPiena_Prov_IRESColumn), Me.dt760_005.PerdPiena_Prov_IRESColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The last IRES pair in this block; the flag and setter behave exactly as for
        ''' PerdPiena_c3.
        ''' </summary>
        Public Property PerdPiena_c3_IRES() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPiena_c3_IRESColumn), Me.dt760_005.PerdPiena_c3_IRESColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_005.PerdPiena_c3_IRESColumn), value, Me.dt760_005.PerdPiena_c3_IRESColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPiena_c3_IRES(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPiena_c3_IRESColumn), Me.dt760_005.PerdPiena_c3_IRESColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' UtPerdite is the second validated Short column and allows three codes instead of two.
        ''' </summary>
        Public Property UtPerdite() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_005.UtPerditeColumn), Me.dt760_005.UtPerditeColumn.ColumnName)
            End Get
            Set
                ' Only 0, 1 and 2 pass this substring test. For example, 12 gives "12", which is
                ' absent because the digits in "0|1|2" are always separated by "|"; and a piece
                ' such as "1|2" is never the text of a Short.
                If Not("0|1|2".Contains(value.ToString)) Then
                    ' The message includes the rejected value. Execution then falls out of the
                    ' setter with the cell unchanged, as with Calc_ZFU.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna UtPerdite della tabella 760_005",value.ToString))
                Else
                    Me.SetField(Of Short)(Me(Me.dt760_005.UtPerditeColumn), value, Me.dt760_005.UtPerditeColumn.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' PerdPrec_01 and PerdPrec_02 are two independent Long columns with the usual read/write
        ''' property plus flag overload.
        ''' </summary>
        Public Property PerdPrec_01() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPrec_01Column), Me.dt760_005.PerdPrec_01Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_005.PerdPrec_01Column), value, Me.dt760_005.PerdPrec_01Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPrec_01(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPrec_01Column), Me.dt760_005.PerdPrec_01Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property PerdPrec_02() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPrec_02Column), Me.dt760_005.PerdPrec_02Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_005.PerdPrec_02Column), value, Me.dt760_005.PerdPrec_02Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPrec_02(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPrec_02Column), Me.dt760_005.PerdPrec_02Column.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' G_1DaRG and G_1DaRG_Ires form a pair of separate cells in the same way as the _IRES
        ''' columns above.
        ''' </summary>
        Public Property G_1DaRG() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_1DaRGColumn), Me.dt760_005.G_1DaRGColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_005.G_1DaRGColumn), value, Me.dt760_005.G_1DaRGColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G_1DaRG(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_1DaRGColumn), Me.dt760_005.G_1DaRGColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property G_1DaRG_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_1DaRG_IresColumn), Me.dt760_005.G_1DaRG_IresColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_005.G_1DaRG_IresColumn), value, Me.dt760_005.G_1DaRG_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G_1DaRG_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_1DaRG_IresColumn), Me.dt760_005.G_1DaRG_IresColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' H_1DaRHSempl and its _Ires counterpart repeat the same read/write property and read-only
        ''' overload shape.
        ''' </summary>
        Public Property H_1DaRHSempl() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_1DaRHSemplColumn), Me.dt760_005.H_1DaRHSemplColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_005.H_1DaRHSemplColumn), value, Me.dt760_005.H_1DaRHSemplColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property H_1DaRHSempl(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_1DaRHSemplColumn), Me.dt760_005.H_1DaRHSemplColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property H_1DaRHSempl_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_1DaRHSempl_IresColumn), Me.dt760_005.H_1DaRHSempl_IresColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_005.H_1DaRHSempl_IresColumn), value, Me.dt760_005.H_1DaRHSempl_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property H_1DaRHSempl_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_1DaRHSempl_IresColumn), Me.dt760_005.H_1DaRHSempl_IresColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S291c2 is the last Long column in this class that has both accessors.
        ''' </summary>
        Public Property S291c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S291c2Column), Me.dt760_005.S291c2Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_005.S291c2Column), value, Me.dt760_005.S291c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S291c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S291c2Column), Me.dt760_005.S291c2Column.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PerdPrec_V58_Flag is a Short column like Calc_ZFU, but neither its getter nor its setter
        ''' restricts the value.
        ''' </summary>
        Public Property PerdPrec_V58_Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_005.PerdPrec_V58_FlagColumn), Me.dt760_005.PerdPrec_V58_FlagColumn.ColumnName)
            End Get
            Set
                ' Unlike Calc_ZFU and UtPerdite, there is no code check and no message box, so any
                ' Short, including a negative one, is written directly.
                Me.SetField(Of Short)(Me(Me.dt760_005.PerdPrec_V58_FlagColumn), value, Me.dt760_005.PerdPrec_V58_FlagColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
