' Exposes the fields of a single 760_072 row as typed properties that read through the helpers
' GetFieldShort or GetFieldlong and write through SetField. Each accessor gets its column object
' from dt760_072, reads the raw cell with the row's default indexer, and passes the helper both
' that raw value and the column's ColumnName. Short columns have one read-write property. Long
' columns also get a read-only overload that takes bolNegative and forwards it as the third helper
' argument, while the plain getter always passes False.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_072
    Inherits DataSetBase

#Region "Nested Row class"
    
    Partial Public Class _760_072Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' A Short column with no bolNegative variant. GetFieldShort takes only two arguments, the
        ''' raw cell and the column name, so there is nothing to forward.
        ''' </summary>
        Public Property NumModAccCeduto As Short
            Get
                ' Me(column) returns the stored cell before any conversion, so GetFieldShort alone
                ' decides how that value, including an empty cell, becomes a Short.
                Return Me.GetFieldShort(Me(Me.dt760_072.NumModAccCedutoColumn), Me.dt760_072.NumModAccCedutoColumn.ColumnName)
            End Get
            Set
                ' SetField receives three arguments in this order: the cell's current contents,
                ' the new value and the column name. Every setter in the class keeps this order.
                Me.SetField(Me(Me.dt760_072.NumModAccCedutoColumn), value, Me.dt760_072.NumModAccCedutoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Overloads is needed because a parameterized property of the same name follows. In Visual
        ''' Basic, once one declaration of a name uses Overloads, every same-named declaration in
        ''' the class must use it too.
        ''' </summary>
        Public Overloads Property TotAccontoCeduto As Long
            Get
                ' The literal False makes this getter behave exactly like TotAccontoCeduto(False).
                ' Only the parameterized form can pass True to GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_072.TotAccontoCedutoColumn), Me.dt760_072.TotAccontoCedutoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.TotAccontoCedutoColumn), value, Me.dt760_072.TotAccontoCedutoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Has no setter, so every write goes through the parameterless property above. A call such
        ''' as TotAccontoCeduto(True) sends True to GetFieldlong and reads the same column.
        ''' </summary>
        Public Overloads ReadOnly Property TotAccontoCeduto(bolNegative as Boolean) As Long
            Get
                ' Apart from the forwarded flag, this is identical to the plain getter. The column
                ' lookup must stay in step with it, or the two forms would read different cells.
                Return Me.GetFieldlong(Me(Me.dt760_072.TotAccontoCedutoColumn), Me.dt760_072.TotAccontoCedutoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Another Short column, written and read without a sign flag, like NumModAccCeduto.
        ''' </summary>
        Public Property NumModSocColl As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_072.NumModSocCollColumn), Me.dt760_072.NumModSocCollColumn.ColumnName)
            End Get
            Set
                ' Under Option Strict Off, value is passed without an explicit conversion, so a
                ' type mismatch with the column surfaces inside SetField, not here.
                Me.SetField(Me(Me.dt760_072.NumModSocCollColumn), value, Me.dt760_072.NumModSocCollColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' S76Col1Tot and S76Col2Tot use the same Long pair pattern. Moving a column to another
        ''' type means replacing the helper in both getters and removing or retyping the overload.
        ''' </summary>
        Public Overloads Property S76Col1Tot As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.S76Col1TotColumn), Me.dt760_072.S76Col1TotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.S76Col1TotColumn), value, Me.dt760_072.S76Col1TotColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S76Col1Tot(bolNegative as Boolean) As Long
            Get
                ' The caller's bolNegative goes through unchanged. For example, S76Col1Tot(False)
                ' returns the same result as S76Col1Tot.
                Return Me.GetFieldlong(Me(Me.dt760_072.S76Col1TotColumn), Me.dt760_072.S76Col1TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S76Col2Tot As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.S76Col2TotColumn), Me.dt760_072.S76Col2TotColumn.ColumnName, False)
            End Get
            Set
                ' Writes use the same SetField call as the Short columns, so Long and Short
                ' setters differ only in the declared property type.
                Me.SetField(Me(Me.dt760_072.S76Col2TotColumn), value, Me.dt760_072.S76Col2TotColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S76Col2Tot(bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.S76Col2TotColumn), Me.dt760_072.S76Col2TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The SpNewCost group of four Long columns (EsPrec, EsCorr, ImpDed, Residuo) repeats the
        ''' pair pattern. Each member touches only its own column, and none reads another.
        ''' </summary>
        Public Overloads Property SpNewCostEsPrec As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.SpNewCostEsPrecColumn), Me.dt760_072.SpNewCostEsPrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.SpNewCostEsPrecColumn), value, Me.dt760_072.SpNewCostEsPrecColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property SpNewCostEsPrec(bolNegative as Boolean) As Long
            Get
                ' Reads SpNewCostEsPrecColumn just as the plain getter does. Only the third
                ' argument differs.
                Return Me.GetFieldlong(Me(Me.dt760_072.SpNewCostEsPrecColumn), Me.dt760_072.SpNewCostEsPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property SpNewCostEsCorr As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.SpNewCostEsCorrColumn), Me.dt760_072.SpNewCostEsCorrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.SpNewCostEsCorrColumn), value, Me.dt760_072.SpNewCostEsCorrColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property SpNewCostEsCorr(bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.SpNewCostEsCorrColumn), Me.dt760_072.SpNewCostEsCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' SpNewCostImpDed has no link in code to the neighbouring SpNewCost columns. Any
        ''' relationship between their values is not enforced in this row.
        ''' </summary>
        Public Overloads Property SpNewCostImpDed As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.SpNewCostImpDedColumn), Me.dt760_072.SpNewCostImpDedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.SpNewCostImpDedColumn), value, Me.dt760_072.SpNewCostImpDedColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property SpNewCostImpDed(bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.SpNewCostImpDedColumn), Me.dt760_072.SpNewCostImpDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' SpNewCostResiduo is stored, not computed here. Setting it does not change the other
        ''' SpNewCost fields.
        ''' </summary>
        Public Overloads Property SpNewCostResiduo As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.SpNewCostResiduoColumn), Me.dt760_072.SpNewCostResiduoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.SpNewCostResiduoColumn), value, Me.dt760_072.SpNewCostResiduoColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property SpNewCostResiduo(bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.SpNewCostResiduoColumn), Me.dt760_072.SpNewCostResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' CR_AmmCompC1 and CR_AmmCompC2 are independent Long columns, each with its own column
        ''' object on dt760_072.
        ''' </summary>
        Public Overloads Property CR_AmmCompC1 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.CR_AmmCompC1Column), Me.dt760_072.CR_AmmCompC1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.CR_AmmCompC1Column), value, Me.dt760_072.CR_AmmCompC1Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CR_AmmCompC1(bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.CR_AmmCompC1Column), Me.dt760_072.CR_AmmCompC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property CR_AmmCompC2 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.CR_AmmCompC2Column), Me.dt760_072.CR_AmmCompC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.CR_AmmCompC2Column), value, Me.dt760_072.CR_AmmCompC2Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CR_AmmCompC2(bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.CR_AmmCompC2Column), Me.dt760_072.CR_AmmCompC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This Short flag column sits beside the Long CR_PerditeC1 column. The two are separate
        ''' cells, and neither accessor reads or writes the other.
        ''' </summary>
        Public Property CR_PerditeC1_Flag As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_072.CR_PerditeC1_FlagColumn), Me.dt760_072.CR_PerditeC1_FlagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.CR_PerditeC1_FlagColumn), value, Me.dt760_072.CR_PerditeC1_FlagColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Reading CR_PerditeC1 never consults CR_PerditeC1_Flag. Any rule linking them lives
        ''' outside these accessors.
        ''' </summary>
        Public Overloads Property CR_PerditeC1 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.CR_PerditeC1Column), Me.dt760_072.CR_PerditeC1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.CR_PerditeC1Column), value, Me.dt760_072.CR_PerditeC1Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CR_PerditeC1(bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.CR_PerditeC1Column), Me.dt760_072.CR_PerditeC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same arrangement as the C1 pair: the Short flag CR_PerditeC2_Flag and the Long
        ''' CR_PerditeC2 are stored and read separately.
        ''' </summary>
        Public Property CR_PerditeC2_Flag As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_072.CR_PerditeC2_FlagColumn), Me.dt760_072.CR_PerditeC2_FlagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.CR_PerditeC2_FlagColumn), value, Me.dt760_072.CR_PerditeC2_FlagColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property CR_PerditeC2 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.CR_PerditeC2Column), Me.dt760_072.CR_PerditeC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.CR_PerditeC2Column), value, Me.dt760_072.CR_PerditeC2Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CR_PerditeC2(bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.CR_PerditeC2Column), Me.dt760_072.CR_PerditeC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' CR_DifferC2 has no C1 counterpart in this class, but it follows the same Long pair
        ''' pattern.
        ''' </summary>
        Public Overloads Property CR_DifferC2 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.CR_DifferC2Column), Me.dt760_072.CR_DifferC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.CR_DifferC2Column), value, Me.dt760_072.CR_DifferC2Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CR_DifferC2(bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.CR_DifferC2Column), Me.dt760_072.CR_DifferC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property CR_SvalC1 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.CR_SvalC1Column), Me.dt760_072.CR_SvalC1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.CR_SvalC1Column), value, Me.dt760_072.CR_SvalC1Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CR_SvalC1(bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.CR_SvalC1Column), Me.dt760_072.CR_SvalC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' CR_RivCreC1 uses the standard pair: a read-write property that passes False, and a
        ''' read-only form that forwards the caller's flag.
        ''' </summary>
        Public Overloads Property CR_RivCreC1 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.CR_RivCreC1Column), Me.dt760_072.CR_RivCreC1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.CR_RivCreC1Column), value, Me.dt760_072.CR_RivCreC1Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CR_RivCreC1(bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.CR_RivCreC1Column), Me.dt760_072.CR_RivCreC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The lower-case flag suffix is part of the column property name on dt760_072 and must
        ''' match it exactly. Renaming either side breaks the lookup.
        ''' </summary>
        Public Property CR_SvalC2_flag As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_072.CR_SvalC2_flagColumn), Me.dt760_072.CR_SvalC2_flagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.CR_SvalC2_flagColumn), value, Me.dt760_072.CR_SvalC2_flagColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' CR_SvalC2 is the Long value beside CR_SvalC2_flag. Like the CR_Perdite pairs, neither
        ''' accessor reads the other's column.
        ''' </summary>
        Public Overloads Property CR_SvalC2 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.CR_SvalC2Column), Me.dt760_072.CR_SvalC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.CR_SvalC2Column), value, Me.dt760_072.CR_SvalC2Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CR_SvalC2(bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.CR_SvalC2Column), Me.dt760_072.CR_SvalC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This property always reads with the flag False. Its read-only overload that takes
        ''' bolNegative is in another piece of this row, so both are declared Overloads.
        ''' </summary>
        Public Overloads Property CR_RisFinC1 As Long
            Get
                ' As in every plain Long getter here, the hard-coded False is the only difference
                ' from the parameterized read.
                Return Me.GetFieldlong(Me(Me.dt760_072.CR_RisFinC1Column), Me.dt760_072.CR_RisFinC1Column.ColumnName, False)
            End Get
            Set
                ' Writes go straight to CR_RisFinC1Column through SetField, the same path as every
                ' other column in this row.
                Me.SetField(Me(Me.dt760_072.CR_RisFinC1Column), value, Me.dt760_072.CR_RisFinC1Column.ColumnName)
            End Set
        End Property
        
    End Class
    
#End Region
    
End Class
