' Exposes the columns of the dt760_357 table as typed properties on one row, so callers read and
' write fields by name instead of indexing cells. Every getter sends the cell and its column's
' name to a base helper: GetFieldString for code columns and GetFieldlong for amount columns.
' Every setter sends the same pair, plus the new value, to SetField. Each amount column has a
' read/write property and a read-only overload that takes bolNegative and passes it straight to
' GetFieldlong. No property computes a value from another, so every total here is stored, not
' derived. With Option Strict Off, implicit narrowing conversions between these Long values and
' the helpers' types are checked only at run time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_357
    Inherits DataSetBase


    Partial Public Class _760_357Row
        Inherits DataRowBase

        ''' <summary>
        ''' Code slot 66 is a string column. Whatever this property returns for an empty or DBNull
        ''' cell is decided by GetFieldString, not by this accessor, because the raw cell object is
        ''' passed through unchanged.
        ''' </summary>
        Public Property F31_VarAumCod66() As String
            Get
                ' The cell and bridator ColumnName both come from the same column object. When copying
                ' an accessor for a new field, change both together, or the value of one column
                ' will be handled under another column's name.
                Return GetFieldString(Me(Me.dt760_357.F31_VarAumCod66Column), Me.dt760_357.F31_VarAumCod66Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The write goes through SetField rather than assigning Me(column) directly.
                ' Whatever SetField does with the current cell, the new value and the column name
                ' therefore applies to this field exactly as it does to every other field in the
                ' row.
                SetField(Me(Me.dt760_357.F31_VarAumCod66Column), value, Me.dt760_357.F31_VarAumCod66Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter behaves like the overload called with False: F31_VarAumVal66
        ''' and F31_VarAumVal66(False) make the same GetFieldlong call with identical arguments.
        ''' </summary>
        Public Property F31_VarAumVal66() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F31_VarAumVal66Column), Me.dt760_357.F31_VarAumVal66Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F31_VarAumVal66Column), Value, Me.dt760_357.F31_VarAumVal66Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is read-only, so there is no setter that takes bolNegative. Writes always
        ''' go through the parameterless property. Passing True changes only the flag handed to
        ''' GetFieldlong; reading never modifies the stored cell.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal66(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F31_VarAumVal66Column), Me.dt760_357.F31_VarAumVal66Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Slot 67 reads and writes only its own code column. Pasting slot 66's column into this
        ''' accessor would make both properties share one cell.
        ''' </summary>
        Public Property F31_VarAumCod67() As String
            Get
                Return GetFieldString(Me(Me.dt760_357.F31_VarAumCod67Column), Me.dt760_357.F31_VarAumCod67Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_357.F31_VarAumCod67Column), value, Me.dt760_357.F31_VarAumCod67Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The amount for slot 67 is a Long. Through GetFieldlong it reads the same way as every
        ''' other amount column in this row.
        ''' </summary>
        Public Property F31_VarAumVal67() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F31_VarAumVal67Column), Me.dt760_357.F31_VarAumVal67Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F31_VarAumVal67Column), Value, Me.dt760_357.F31_VarAumVal67Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks between this overload and the parameterless one by argument count. Writing
        ''' F31_VarAumVal67(True) always selects this read-only form.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal67(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F31_VarAumVal67Column), Me.dt760_357.F31_VarAumVal67Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod68() As String
            Get
                ' Slot 68's code getter differs from slot 67's only in the column object it uses.
                ' Both the cell index and the name come from F31_VarAumCod68Column.
                Return GetFieldString(Me(Me.dt760_357.F31_VarAumCod68Column), Me.dt760_357.F31_VarAumCod68Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_357.F31_VarAumCod68Column), value, Me.dt760_357.F31_VarAumCod68Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal68() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F31_VarAumVal68Column), Me.dt760_357.F31_VarAumVal68Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Setting slot 68's amount stores the value as given. Nothing here checks its sign
                ' or range, or whether a matching code has been filled in.
                SetField(Me(Me.dt760_357.F31_VarAumVal68Column), Value, Me.dt760_357.F31_VarAumVal68Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal68(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F31_VarAumVal68Column), Me.dt760_357.F31_VarAumVal68Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Code 99 follows the same pattern as 66 to 68. Bridator code and value are independent
        ''' columns, so setting one never clears or fills the other.
        ''' </summary>
        Public Property F31_VarAumCod99() As String
            Get
                Return GetFieldString(Me(Me.dt760_357.F31_VarAumCod99Column), Me.dt760_357.F31_VarAumCod99Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_357.F31_VarAumCod99Column), value, Me.dt760_357.F31_VarAumCod99Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal99() As Long
            Get
                ' Slot 99's amount getter sends False, the same flag every parameterless amount
                ' getter in this row sends.
                Return GetFieldlong(Me(Me.dt760_357.F31_VarAumVal99Column), Me.dt760_357.F31_VarAumVal99Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F31_VarAumVal99Column), Value, Me.dt760_357.F31_VarAumVal99Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal99(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F31_VarAumVal99Column), Me.dt760_357.F31_VarAumVal99Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This total is stored in bridator own column. Nothing in these accessors sums the coded
        ''' amounts above into it. After changing any of them, the caller must set the total again
        ''' or it keeps bridator old value.
        ''' </summary>
        Public Property F31_AltreVarAumTOT() As Long
            Get
                ' Reading the total returns whatever was last stored in its column. Until the
                ' caller assigns it, the value reflects nothing written to slots 66 to 99 through
                ' these properties.
                Return GetFieldlong(Me(Me.dt760_357.F31_AltreVarAumTOTColumn), Me.dt760_357.F31_AltreVarAumTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F31_AltreVarAumTOTColumn), Value, Me.dt760_357.F31_AltreVarAumTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_AltreVarAumTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F31_AltreVarAumTOTColumn), Me.dt760_357.F31_AltreVarAumTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This total also has its own stored column. No accessor here fills it from the F31
        ''' fields, so any agreement between them is kept only by the code that sets both.
        ''' </summary>
        Public Property F32_VarAumTOT() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F32_VarAumTOTColumn), Me.dt760_357.F32_VarAumTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F32_VarAumTOTColumn), Value, Me.dt760_357.F32_VarAumTOTColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The read-only overload shares the name F32_VarAumTOT. Assigning to F32_VarAumTOT(True)
        ''' does not compile, because only the parameterless form has a Set.
        ''' </summary>
        Public ReadOnly Property F32_VarAumTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F32_VarAumTOTColumn), Me.dt760_357.F32_VarAumTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F34_PlusvDim_c1 and F34_PlusvDim are separate columns. Writing one leaves the other
        ''' unchanged, and neither getter adds or compares them.
        ''' </summary>
        Public Property F34_PlusvDim_c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F34_PlusvDim_c1Column), Me.dt760_357.F34_PlusvDim_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F34_PlusvDim_c1Column), Value, Me.dt760_357.F34_PlusvDim_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F34_PlusvDim_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F34_PlusvDim_c1Column), Me.dt760_357.F34_PlusvDim_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F34_PlusvDim() As Long
            Get
                ' The parameterless getter always sends False. Callers who need the bolNegative
                ' behaviour must use the overload below.
                Return GetFieldlong(Me(Me.dt760_357.F34_PlusvDimColumn), Me.dt760_357.F34_PlusvDimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F34_PlusvDimColumn), Value, Me.dt760_357.F34_PlusvDimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F34_PlusvDim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F34_PlusvDimColumn), Me.dt760_357.F34_PlusvDimColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F35_ContrDim() As Long
            Get
                ' F35_ContrDim follows the same pair-of-accessors pattern: a read/write property
                ' and a read-only overload, both reading one column through GetFieldlong.
                Return GetFieldlong(Me(Me.dt760_357.F35_ContrDimColumn), Me.dt760_357.F35_ContrDimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F35_ContrDimColumn), Value, Me.dt760_357.F35_ContrDimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F35_ContrDim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F35_ContrDimColumn), Me.dt760_357.F35_ContrDimColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F36_UtiPar() As Long
            Get
                ' F36_UtiPar reads its own cell only. No other property here feeds into it or
                ' reads from it.
                Return GetFieldlong(Me(Me.dt760_357.F36_UtiParColumn), Me.dt760_357.F36_UtiParColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F36_UtiParColumn), Value, Me.dt760_357.F36_UtiParColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property F36_UtiPar(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F36_UtiParColumn), Me.dt760_357.F36_UtiParColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F39_ProvImmNoStrum() As Long
            Get
                ' F39_ProvImmNoStrum is stored and read as is, with no derivation from other
                ' fields in this row.
                Return GetFieldlong(Me(Me.dt760_357.F39_ProvImmNoStrumColumn), Me.dt760_357.F39_ProvImmNoStrumColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F39_ProvImmNoStrumColumn), Value, Me.dt760_357.F39_ProvImmNoStrumColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F39_ProvImmNoStrum(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F39_ProvImmNoStrumColumn), Me.dt760_357.F39_ProvImmNoStrumColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F40_UtiCompTOT() As Long
            Get
                ' Like the other TOT columns, F40_UtiCompTOT is a stored figure. Changing the
                ' component fields through this class does not update it.
                Return GetFieldlong(Me(Me.dt760_357.F40_UtiCompTOTColumn), Me.dt760_357.F40_UtiCompTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F40_UtiCompTOTColumn), Value, Me.dt760_357.F40_UtiCompTOTColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F40_UtiCompTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F40_UtiCompTOTColumn), Me.dt760_357.F40_UtiCompTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F43_SpRapprDedC1() As Long
            Get
                ' F43_SpRapprDedC1 is one of three F43 columns with accessors here: C1, C2 and C4.
                ' Each has its own column object.
                Return GetFieldlong(Me(Me.dt760_357.F43_SpRapprDedC1Column), Me.dt760_357.F43_SpRapprDedC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F43_SpRapprDedC1Column), Value, Me.dt760_357.F43_SpRapprDedC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F43_SpRapprDedC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F43_SpRapprDedC1Column), Me.dt760_357.F43_SpRapprDedC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F43_SpRapprDedC2() As Long
            Get
                ' C2's getter and setter both use F43_SpRapprDedC2Column for the cell and the
                ' name. Mixing in C1's or C4's column would put values in the wrong cell under a
                ' matching name.
                Return GetFieldlong(Me(Me.dt760_357.F43_SpRapprDedC2Column), Me.dt760_357.F43_SpRapprDedC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F43_SpRapprDedC2Column), Value, Me.dt760_357.F43_SpRapprDedC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F43_SpRapprDedC2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F43_SpRapprDedC2Column), Me.dt760_357.F43_SpRapprDedC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F43_SpRapprDedC4() As Long
            Get
                ' The C4 amount is read through GetFieldlong with False. Its overload below passes
                ' the caller's flag instead.
                Return GetFieldlong(Me(Me.dt760_357.F43_SpRapprDedC4Column), Me.dt760_357.F43_SpRapprDedC4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F43_SpRapprDedC4Column), Value, Me.dt760_357.F43_SpRapprDedC4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F43_SpRapprDedC4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F43_SpRapprDedC4Column), Me.dt760_357.F43_SpRapprDedC4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F44_ProvNoCompUnico() As Long
            Get
                ' F44_ProvNoCompUnico follows the same column-object pattern as every amount
                ' above: one column supplies both the cell and the name.
                Return GetFieldlong(Me(Me.dt760_357.F44_ProvNoCompUnicoColumn), Me.dt760_357.F44_ProvNoCompUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F44_ProvNoCompUnicoColumn), Value, Me.dt760_357.F44_ProvNoCompUnicoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The read-only overload for F44 passes bolNegative through unchanged. Like every such
        ''' overload here, it stores nothing and has no setter.
        ''' </summary>
        Public ReadOnly Property F44_ProvNoCompUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F44_ProvNoCompUnicoColumn), Me.dt760_357.F44_ProvNoCompUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
